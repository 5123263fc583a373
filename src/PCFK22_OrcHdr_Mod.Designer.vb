<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK22_OrcHdr_Mod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sOrcam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sOrcDt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sClient = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sStatus = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sVend = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sContact = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sDept = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sPhone = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sFax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sEmail = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sRef = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sPedeDt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.sValid = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sPrazoEnt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sMoeda = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.sCambio = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.sAssunto = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.sAssunto1 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.sComm1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.sComm2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.sComm3 = New System.Windows.Forms.TextBox()
        Me.sTotais = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(700, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Quotation header"
        Me.Label1.Location = New System.Drawing.Point(12, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number"
        Me.sOrcam.Location = New System.Drawing.Point(115, 44)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.Size = New System.Drawing.Size(250, 20)
        Me.sOrcam.TabIndex = 2
        Me.sOrcam.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(390, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Date"
        Me.sOrcDt.Location = New System.Drawing.Point(495, 44)
        Me.sOrcDt.Name = "sOrcDt"
        Me.sOrcDt.Size = New System.Drawing.Size(220, 20)
        Me.sOrcDt.TabIndex = 4
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Client"
        Me.sClient.Location = New System.Drawing.Point(115, 72)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(250, 20)
        Me.sClient.TabIndex = 6
        Me.sClient.ReadOnly = True
        Me.Label4.Location = New System.Drawing.Point(390, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Status"
        Me.sStatus.Location = New System.Drawing.Point(495, 72)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(220, 20)
        Me.sStatus.TabIndex = 8
        Me.sStatus.ReadOnly = True
        Me.Label5.Location = New System.Drawing.Point(12, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Name"
        Me.sName.Location = New System.Drawing.Point(115, 100)
        Me.sName.Name = "sName"
        Me.sName.Size = New System.Drawing.Size(250, 20)
        Me.sName.TabIndex = 10
        Me.Label6.Location = New System.Drawing.Point(390, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Salesperson"
        Me.sVend.Location = New System.Drawing.Point(495, 100)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(220, 20)
        Me.sVend.TabIndex = 12
        Me.sVend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.Label7.Location = New System.Drawing.Point(12, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Contact"
        Me.sContact.Location = New System.Drawing.Point(115, 128)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(250, 20)
        Me.sContact.TabIndex = 14
        Me.Label8.Location = New System.Drawing.Point(390, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Department"
        Me.sDept.Location = New System.Drawing.Point(495, 128)
        Me.sDept.Name = "sDept"
        Me.sDept.Size = New System.Drawing.Size(220, 20)
        Me.sDept.TabIndex = 16
        Me.Label9.Location = New System.Drawing.Point(12, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Phone"
        Me.sPhone.Location = New System.Drawing.Point(115, 156)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(250, 20)
        Me.sPhone.TabIndex = 18
        Me.Label10.Location = New System.Drawing.Point(390, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Fax"
        Me.sFax.Location = New System.Drawing.Point(495, 156)
        Me.sFax.Name = "sFax"
        Me.sFax.Size = New System.Drawing.Size(220, 20)
        Me.sFax.TabIndex = 20
        Me.Label11.Location = New System.Drawing.Point(12, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Email"
        Me.sEmail.Location = New System.Drawing.Point(115, 184)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.Size = New System.Drawing.Size(250, 20)
        Me.sEmail.TabIndex = 22
        Me.Label12.Location = New System.Drawing.Point(390, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Reference"
        Me.sRef.Location = New System.Drawing.Point(495, 184)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(220, 20)
        Me.sRef.TabIndex = 24
        Me.Label13.Location = New System.Drawing.Point(12, 215)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Request date"
        Me.sPedeDt.Location = New System.Drawing.Point(115, 212)
        Me.sPedeDt.Name = "sPedeDt"
        Me.sPedeDt.Size = New System.Drawing.Size(250, 20)
        Me.sPedeDt.TabIndex = 26
        Me.Label14.Location = New System.Drawing.Point(390, 215)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Validity (days)"
        Me.sValid.Location = New System.Drawing.Point(495, 212)
        Me.sValid.Name = "sValid"
        Me.sValid.Size = New System.Drawing.Size(220, 20)
        Me.sValid.TabIndex = 28
        Me.Label15.Location = New System.Drawing.Point(12, 243)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Delivery (days)"
        Me.sPrazoEnt.Location = New System.Drawing.Point(115, 240)
        Me.sPrazoEnt.Name = "sPrazoEnt"
        Me.sPrazoEnt.Size = New System.Drawing.Size(250, 20)
        Me.sPrazoEnt.TabIndex = 30
        Me.Label16.Location = New System.Drawing.Point(390, 243)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Currency"
        Me.sMoeda.Location = New System.Drawing.Point(495, 240)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.Size = New System.Drawing.Size(220, 20)
        Me.sMoeda.TabIndex = 32
        Me.Label18.Location = New System.Drawing.Point(390, 271)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Exchange rate"
        Me.sCambio.Location = New System.Drawing.Point(495, 268)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.Size = New System.Drawing.Size(220, 20)
        Me.sCambio.TabIndex = 34
        Me.Label30.Location = New System.Drawing.Point(12, 299)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 20)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "Subject"
        Me.sAssunto.Location = New System.Drawing.Point(115, 296)
        Me.sAssunto.Name = "sAssunto"
        Me.sAssunto.Size = New System.Drawing.Size(600, 20)
        Me.sAssunto.TabIndex = 36
        Me.Label31.Location = New System.Drawing.Point(12, 327)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = ""
        Me.sAssunto1.Location = New System.Drawing.Point(115, 324)
        Me.sAssunto1.Name = "sAssunto1"
        Me.sAssunto1.Size = New System.Drawing.Size(600, 20)
        Me.sAssunto1.TabIndex = 38
        Me.Label32.Location = New System.Drawing.Point(12, 355)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 20)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "Remarks"
        Me.sComm1.Location = New System.Drawing.Point(115, 352)
        Me.sComm1.Name = "sComm1"
        Me.sComm1.Size = New System.Drawing.Size(600, 20)
        Me.sComm1.TabIndex = 40
        Me.Label33.Location = New System.Drawing.Point(12, 383)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.TabIndex = 41
        Me.Label33.Text = ""
        Me.sComm2.Location = New System.Drawing.Point(115, 380)
        Me.sComm2.Name = "sComm2"
        Me.sComm2.Size = New System.Drawing.Size(600, 20)
        Me.sComm2.TabIndex = 42
        Me.Label34.Location = New System.Drawing.Point(12, 411)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 20)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = ""
        Me.sComm3.Location = New System.Drawing.Point(115, 408)
        Me.sComm3.Name = "sComm3"
        Me.sComm3.Size = New System.Drawing.Size(600, 20)
        Me.sComm3.TabIndex = 44
        Me.sTotais.Location = New System.Drawing.Point(12, 442)
        Me.sTotais.Name = "sTotais"
        Me.sTotais.Size = New System.Drawing.Size(600, 20)
        Me.sTotais.TabIndex = 45
        Me.sTotais.Text = ""
        Me.btnSave.Location = New System.Drawing.Point(520, 472)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(95, 28)
        Me.btnSave.TabIndex = 46
        Me.btnSave.Text = "Save"
        Me.btnReturn.Location = New System.Drawing.Point(620, 472)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 47
        Me.btnReturn.Text = "Return"
        '
        'PCFK22_OrcHdr_Mod
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(730, 512)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sOrcam, Me.Label2, Me.sOrcDt, Me.Label3, Me.sClient, Me.Label4, Me.sStatus, Me.Label5, Me.sName, Me.Label6, Me.sVend, Me.Label7, Me.sContact, Me.Label8, Me.sDept, Me.Label9, Me.sPhone, Me.Label10, Me.sFax, Me.Label11, Me.sEmail, Me.Label12, Me.sRef, Me.Label13, Me.sPedeDt, Me.Label14, Me.sValid, Me.Label15, Me.sPrazoEnt, Me.Label16, Me.sMoeda, Me.Label18, Me.sCambio, Me.Label30, Me.sAssunto, Me.Label31, Me.sAssunto1, Me.Label32, Me.sComm1, Me.Label33, Me.sComm2, Me.Label34, Me.sComm3, Me.sTotais, Me.btnSave, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFK22_OrcHdr_Mod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Header"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sOrcam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sOrcDt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sVend As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sContact As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDept As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sFax As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sPedeDt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sValid As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sPrazoEnt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sMoeda As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sCambio As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents sAssunto As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents sAssunto1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents sComm1 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sComm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents sComm3 As System.Windows.Forms.TextBox
    Friend WithEvents sTotais As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
