<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK32_Autoriza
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
        Me.sClient = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sPedido = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sAut = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sTotLiq = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sTotIva = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sCusto = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sMargem = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sObs = New System.Windows.Forms.TextBox()
        Me.btnAutoriza = New System.Windows.Forms.Button()
        Me.btnRecusa = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(480, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Authorization"
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Quotation"
        Me.sOrcam.Location = New System.Drawing.Point(125, 40)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.Size = New System.Drawing.Size(160, 20)
        Me.sOrcam.TabIndex = 2
        Me.sOrcam.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(12, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Client"
        Me.sClient.Location = New System.Drawing.Point(125, 68)
        Me.sClient.Name = "sClient"
        Me.sClient.Size = New System.Drawing.Size(360, 20)
        Me.sClient.TabIndex = 4
        Me.sClient.ReadOnly = True
        Me.Label3.Location = New System.Drawing.Point(12, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Date"
        Me.sDate.Location = New System.Drawing.Point(125, 96)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(160, 20)
        Me.sDate.TabIndex = 6
        Me.sDate.ReadOnly = True
        Me.Label4.Location = New System.Drawing.Point(12, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Requested by"
        Me.sPedido.Location = New System.Drawing.Point(125, 124)
        Me.sPedido.Name = "sPedido"
        Me.sPedido.Size = New System.Drawing.Size(160, 20)
        Me.sPedido.TabIndex = 8
        Me.sPedido.ReadOnly = True
        Me.Label5.Location = New System.Drawing.Point(12, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Authorization"
        Me.sAut.Location = New System.Drawing.Point(125, 152)
        Me.sAut.Name = "sAut"
        Me.sAut.Size = New System.Drawing.Size(160, 20)
        Me.sAut.TabIndex = 10
        Me.sAut.ReadOnly = True
        Me.Label6.Location = New System.Drawing.Point(12, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Net"
        Me.sTotLiq.Location = New System.Drawing.Point(125, 180)
        Me.sTotLiq.Name = "sTotLiq"
        Me.sTotLiq.Size = New System.Drawing.Size(160, 20)
        Me.sTotLiq.TabIndex = 12
        Me.sTotLiq.ReadOnly = True
        Me.Label7.Location = New System.Drawing.Point(12, 211)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "VAT"
        Me.sTotIva.Location = New System.Drawing.Point(125, 208)
        Me.sTotIva.Name = "sTotIva"
        Me.sTotIva.Size = New System.Drawing.Size(160, 20)
        Me.sTotIva.TabIndex = 14
        Me.sTotIva.ReadOnly = True
        Me.Label8.Location = New System.Drawing.Point(12, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Total"
        Me.sTotal.Location = New System.Drawing.Point(125, 236)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(160, 20)
        Me.sTotal.TabIndex = 16
        Me.sTotal.ReadOnly = True
        Me.Label9.Location = New System.Drawing.Point(12, 267)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Cost"
        Me.sCusto.Location = New System.Drawing.Point(125, 264)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.Size = New System.Drawing.Size(160, 20)
        Me.sCusto.TabIndex = 18
        Me.sCusto.ReadOnly = True
        Me.Label10.Location = New System.Drawing.Point(12, 295)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Margin"
        Me.sMargem.Location = New System.Drawing.Point(125, 292)
        Me.sMargem.Name = "sMargem"
        Me.sMargem.Size = New System.Drawing.Size(160, 20)
        Me.sMargem.TabIndex = 20
        Me.sMargem.ReadOnly = True
        Me.Label11.Location = New System.Drawing.Point(12, 323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Remarks"
        Me.sObs.Location = New System.Drawing.Point(125, 320)
        Me.sObs.Name = "sObs"
        Me.sObs.Size = New System.Drawing.Size(360, 20)
        Me.sObs.TabIndex = 22
        Me.btnAutoriza.Location = New System.Drawing.Point(190, 356)
        Me.btnAutoriza.Name = "btnAutoriza"
        Me.btnAutoriza.Size = New System.Drawing.Size(95, 28)
        Me.btnAutoriza.TabIndex = 23
        Me.btnAutoriza.Text = "Authorize"
        Me.btnRecusa.Location = New System.Drawing.Point(290, 356)
        Me.btnRecusa.Name = "btnRecusa"
        Me.btnRecusa.Size = New System.Drawing.Size(95, 28)
        Me.btnRecusa.TabIndex = 24
        Me.btnRecusa.Text = "Refuse"
        Me.btnReturn.Location = New System.Drawing.Point(390, 356)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 25
        Me.btnReturn.Text = "Return"
        '
        'PCFK32_Autoriza
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(500, 396)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sOrcam, Me.Label2, Me.sClient, Me.Label3, Me.sDate, Me.Label4, Me.sPedido, Me.Label5, Me.sAut, Me.Label6, Me.sTotLiq, Me.Label7, Me.sTotIva, Me.Label8, Me.sTotal, Me.Label9, Me.sCusto, Me.Label10, Me.sMargem, Me.Label11, Me.sObs, Me.btnAutoriza, Me.btnRecusa, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFK32_Autoriza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Authorization"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sOrcam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sPedido As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sAut As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sTotLiq As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sTotIva As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sCusto As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMargem As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sObs As System.Windows.Forms.TextBox
    Friend WithEvents btnAutoriza As System.Windows.Forms.Button
    Friend WithEvents btnRecusa As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
