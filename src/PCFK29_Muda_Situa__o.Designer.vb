<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK29_Muda_Situação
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
        Me.sOld = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sNew = New System.Windows.Forms.TextBox()
        Me.lMail = New System.Windows.Forms.Label()
        Me.sMail = New System.Windows.Forms.TextBox()
        Me.lDate = New System.Windows.Forms.Label()
        Me.sDate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sObs = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(480, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Change status"
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Quotation"
        Me.sOrcam.Location = New System.Drawing.Point(125, 40)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.Size = New System.Drawing.Size(120, 20)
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
        Me.Label3.Text = "Status now"
        Me.sOld.Location = New System.Drawing.Point(125, 96)
        Me.sOld.Name = "sOld"
        Me.sOld.Size = New System.Drawing.Size(250, 20)
        Me.sOld.TabIndex = 6
        Me.sOld.ReadOnly = True
        Me.Label4.Location = New System.Drawing.Point(12, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "New status"
        Me.sNew.Location = New System.Drawing.Point(125, 124)
        Me.sNew.Name = "sNew"
        Me.sNew.Size = New System.Drawing.Size(250, 20)
        Me.sNew.TabIndex = 8
        Me.sNew.ReadOnly = True
        Me.lMail.Location = New System.Drawing.Point(12, 155)
        Me.lMail.Name = "lMail"
        Me.lMail.Size = New System.Drawing.Size(110, 20)
        Me.lMail.TabIndex = 9
        Me.lMail.Text = "Sent to"
        Me.sMail.Location = New System.Drawing.Point(125, 152)
        Me.sMail.Name = "sMail"
        Me.sMail.Size = New System.Drawing.Size(360, 20)
        Me.sMail.TabIndex = 10
        Me.lDate.Location = New System.Drawing.Point(12, 183)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(110, 20)
        Me.lDate.TabIndex = 11
        Me.lDate.Text = "Sent on"
        Me.sDate.Location = New System.Drawing.Point(125, 180)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(120, 20)
        Me.sDate.TabIndex = 12
        Me.Label5.Location = New System.Drawing.Point(12, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Remarks"
        Me.sObs.Location = New System.Drawing.Point(125, 208)
        Me.sObs.Name = "sObs"
        Me.sObs.Size = New System.Drawing.Size(360, 20)
        Me.sObs.TabIndex = 14
        Me.btnOK.Location = New System.Drawing.Point(290, 245)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 28)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(390, 245)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 28)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'PCFK29_Muda_Situação
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(500, 285)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Label1, Me.sOrcam, Me.Label2, Me.sClient, Me.Label3, Me.sOld, Me.Label4, Me.sNew, Me.lMail, Me.sMail, Me.lDate, Me.sDate, Me.Label5, Me.sObs, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.Name = "PCFK29_Muda_Situação"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Status"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sOrcam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sOld As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sNew As System.Windows.Forms.TextBox
    Friend WithEvents lMail As System.Windows.Forms.Label
    Friend WithEvents sMail As System.Windows.Forms.TextBox
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents sDate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sObs As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
