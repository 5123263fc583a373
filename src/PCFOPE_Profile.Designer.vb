<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFOPE_Profile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOper = New System.Windows.Forms.Label
        Me.sOper = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.sName = New System.Windows.Forms.TextBox
        Me.lblStart = New System.Windows.Forms.Label
        Me.sStart = New System.Windows.Forms.ComboBox
        Me.grpMail = New System.Windows.Forms.GroupBox
        Me.lblMlAddr = New System.Windows.Forms.Label
        Me.sMlAddr = New System.Windows.Forms.TextBox
        Me.lblMlSmtp = New System.Windows.Forms.Label
        Me.sMlSmtp = New System.Windows.Forms.TextBox
        Me.lblMlUser = New System.Windows.Forms.Label
        Me.sMlUser = New System.Windows.Forms.TextBox
        Me.lblMlPass = New System.Windows.Forms.Label
        Me.sMlPass = New System.Windows.Forms.TextBox
        Me.grpPass = New System.Windows.Forms.GroupBox
        Me.lblOldPass = New System.Windows.Forms.Label
        Me.sOldPass = New System.Windows.Forms.TextBox
        Me.lblPass = New System.Windows.Forms.Label
        Me.sPass = New System.Windows.Forms.TextBox
        Me.lblPass2 = New System.Windows.Forms.Label
        Me.sPass2 = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnReturn = New System.Windows.Forms.Button
        Me.btnNewOper = New System.Windows.Forms.Button
        Me.btnOpers = New System.Windows.Forms.Button
        Me.grpMail.SuspendLayout()
        Me.grpPass.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblOper
        '
        Me.lblOper.AutoSize = False
        Me.lblOper.Location = New System.Drawing.Point(12, 14)
        Me.lblOper.Size = New System.Drawing.Size(110, 20)
        Me.lblOper.Text = "Operator:"
        Me.lblOper.Name = "lblOper"
        Me.lblOper.TabIndex = 0
        '
        'sOper
        '
        Me.sOper.Location = New System.Drawing.Point(126, 12)
        Me.sOper.Size = New System.Drawing.Size(80, 20)
        Me.sOper.ReadOnly = True
        Me.sOper.Name = "sOper"
        Me.sOper.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.AutoSize = False
        Me.lblName.Location = New System.Drawing.Point(12, 40)
        Me.lblName.Size = New System.Drawing.Size(110, 20)
        Me.lblName.Text = "Name:"
        Me.lblName.Name = "lblName"
        Me.lblName.TabIndex = 2
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(126, 38)
        Me.sName.Size = New System.Drawing.Size(330, 20)
        Me.sName.MaxLength = 35
        Me.sName.Name = "sName"
        Me.sName.TabIndex = 3
        '
        'lblStart
        '
        Me.lblStart.AutoSize = False
        Me.lblStart.Location = New System.Drawing.Point(12, 66)
        Me.lblStart.Size = New System.Drawing.Size(110, 20)
        Me.lblStart.Text = "Start module:"
        Me.lblStart.Name = "lblStart"
        Me.lblStart.TabIndex = 4
        '
        'sStart
        '
        Me.sStart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sStart.Location = New System.Drawing.Point(126, 64)
        Me.sStart.Size = New System.Drawing.Size(330, 21)
        Me.sStart.Name = "sStart"
        Me.sStart.TabIndex = 5
        '
        'grpMail
        '
        Me.grpMail.Controls.Add(Me.lblMlAddr)
        Me.grpMail.Controls.Add(Me.sMlAddr)
        Me.grpMail.Controls.Add(Me.lblMlSmtp)
        Me.grpMail.Controls.Add(Me.sMlSmtp)
        Me.grpMail.Controls.Add(Me.lblMlUser)
        Me.grpMail.Controls.Add(Me.sMlUser)
        Me.grpMail.Controls.Add(Me.lblMlPass)
        Me.grpMail.Controls.Add(Me.sMlPass)
        Me.grpMail.Location = New System.Drawing.Point(12, 96)
        Me.grpMail.Size = New System.Drawing.Size(444, 128)
        Me.grpMail.Text = "E-mail"
        Me.grpMail.Name = "grpMail"
        Me.grpMail.TabIndex = 6
        '
        'lblMlAddr
        '
        Me.lblMlAddr.AutoSize = False
        Me.lblMlAddr.Location = New System.Drawing.Point(10, 22)
        Me.lblMlAddr.Size = New System.Drawing.Size(102, 20)
        Me.lblMlAddr.Text = "Address:"
        Me.lblMlAddr.Name = "lblMlAddr"
        Me.lblMlAddr.TabIndex = 7
        '
        'sMlAddr
        '
        Me.sMlAddr.Location = New System.Drawing.Point(114, 20)
        Me.sMlAddr.Size = New System.Drawing.Size(318, 20)
        Me.sMlAddr.MaxLength = 60
        Me.sMlAddr.Name = "sMlAddr"
        Me.sMlAddr.TabIndex = 8
        '
        'lblMlSmtp
        '
        Me.lblMlSmtp.AutoSize = False
        Me.lblMlSmtp.Location = New System.Drawing.Point(10, 48)
        Me.lblMlSmtp.Size = New System.Drawing.Size(102, 20)
        Me.lblMlSmtp.Text = "SMTP server:"
        Me.lblMlSmtp.Name = "lblMlSmtp"
        Me.lblMlSmtp.TabIndex = 9
        '
        'sMlSmtp
        '
        Me.sMlSmtp.Location = New System.Drawing.Point(114, 46)
        Me.sMlSmtp.Size = New System.Drawing.Size(318, 20)
        Me.sMlSmtp.MaxLength = 40
        Me.sMlSmtp.Name = "sMlSmtp"
        Me.sMlSmtp.TabIndex = 10
        '
        'lblMlUser
        '
        Me.lblMlUser.AutoSize = False
        Me.lblMlUser.Location = New System.Drawing.Point(10, 74)
        Me.lblMlUser.Size = New System.Drawing.Size(102, 20)
        Me.lblMlUser.Text = "SMTP user:"
        Me.lblMlUser.Name = "lblMlUser"
        Me.lblMlUser.TabIndex = 11
        '
        'sMlUser
        '
        Me.sMlUser.Location = New System.Drawing.Point(114, 72)
        Me.sMlUser.Size = New System.Drawing.Size(318, 20)
        Me.sMlUser.MaxLength = 40
        Me.sMlUser.Name = "sMlUser"
        Me.sMlUser.TabIndex = 12
        '
        'lblMlPass
        '
        Me.lblMlPass.AutoSize = False
        Me.lblMlPass.Location = New System.Drawing.Point(10, 100)
        Me.lblMlPass.Size = New System.Drawing.Size(102, 20)
        Me.lblMlPass.Text = "SMTP password:"
        Me.lblMlPass.Name = "lblMlPass"
        Me.lblMlPass.TabIndex = 13
        '
        'sMlPass
        '
        Me.sMlPass.Location = New System.Drawing.Point(114, 98)
        Me.sMlPass.Size = New System.Drawing.Size(318, 20)
        Me.sMlPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sMlPass.MaxLength = 20
        Me.sMlPass.Name = "sMlPass"
        Me.sMlPass.TabIndex = 14
        '
        'grpPass
        '
        Me.grpPass.Controls.Add(Me.lblOldPass)
        Me.grpPass.Controls.Add(Me.sOldPass)
        Me.grpPass.Controls.Add(Me.lblPass)
        Me.grpPass.Controls.Add(Me.sPass)
        Me.grpPass.Controls.Add(Me.lblPass2)
        Me.grpPass.Controls.Add(Me.sPass2)
        Me.grpPass.Location = New System.Drawing.Point(12, 232)
        Me.grpPass.Size = New System.Drawing.Size(444, 102)
        Me.grpPass.Text = "Change password (leave blank to keep it)"
        Me.grpPass.Name = "grpPass"
        Me.grpPass.TabIndex = 15
        '
        'lblOldPass
        '
        Me.lblOldPass.AutoSize = False
        Me.lblOldPass.Location = New System.Drawing.Point(10, 22)
        Me.lblOldPass.Size = New System.Drawing.Size(102, 20)
        Me.lblOldPass.Text = "Current password:"
        Me.lblOldPass.Name = "lblOldPass"
        Me.lblOldPass.TabIndex = 16
        '
        'sOldPass
        '
        Me.sOldPass.Location = New System.Drawing.Point(114, 20)
        Me.sOldPass.Size = New System.Drawing.Size(120, 20)
        Me.sOldPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sOldPass.MaxLength = 8
        Me.sOldPass.Name = "sOldPass"
        Me.sOldPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sOldPass.TabIndex = 17
        '
        'lblPass
        '
        Me.lblPass.AutoSize = False
        Me.lblPass.Location = New System.Drawing.Point(10, 48)
        Me.lblPass.Size = New System.Drawing.Size(102, 20)
        Me.lblPass.Text = "New password:"
        Me.lblPass.Name = "lblPass"
        Me.lblPass.TabIndex = 18
        '
        'sPass
        '
        Me.sPass.Location = New System.Drawing.Point(114, 46)
        Me.sPass.Size = New System.Drawing.Size(120, 20)
        Me.sPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sPass.MaxLength = 8
        Me.sPass.Name = "sPass"
        Me.sPass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass.TabIndex = 19
        '
        'lblPass2
        '
        Me.lblPass2.AutoSize = False
        Me.lblPass2.Location = New System.Drawing.Point(10, 74)
        Me.lblPass2.Size = New System.Drawing.Size(102, 20)
        Me.lblPass2.Text = "Repeat new:"
        Me.lblPass2.Name = "lblPass2"
        Me.lblPass2.TabIndex = 20
        '
        'sPass2
        '
        Me.sPass2.Location = New System.Drawing.Point(114, 72)
        Me.sPass2.Size = New System.Drawing.Size(120, 20)
        Me.sPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sPass2.MaxLength = 8
        Me.sPass2.Name = "sPass2"
        Me.sPass2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sPass2.TabIndex = 21
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(256, 344)
        Me.btnSave.Size = New System.Drawing.Size(96, 30)
        Me.btnSave.Text = "Save"
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 22
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(360, 344)
        Me.btnReturn.Size = New System.Drawing.Size(96, 30)
        Me.btnReturn.Text = "Return"
        Me.btnReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.TabIndex = 23
        '
        'btnNewOper
        '
        Me.btnNewOper.Location = New System.Drawing.Point(12, 344)
        Me.btnNewOper.Size = New System.Drawing.Size(96, 30)
        Me.btnNewOper.Text = "New Operator"
        Me.btnNewOper.Name = "btnNewOper"
        Me.btnNewOper.TabIndex = 24
        '
        'btnOpers
        '
        Me.btnOpers.Location = New System.Drawing.Point(116, 344)
        Me.btnOpers.Size = New System.Drawing.Size(96, 30)
        Me.btnOpers.Text = "Operators"
        Me.btnOpers.Name = "btnOpers"
        Me.btnOpers.TabIndex = 25
        '
        'PCFOPE_Profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 384)
        Me.Controls.Add(Me.lblOper)
        Me.Controls.Add(Me.sOper)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.sName)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.grpMail)
        Me.Controls.Add(Me.grpPass)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNewOper)
        Me.Controls.Add(Me.btnOpers)
        Me.CancelButton = Me.btnReturn
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFOPE_Profile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operator Profile"
        Me.grpMail.ResumeLayout(False)
        Me.grpMail.PerformLayout()
        Me.grpPass.ResumeLayout(False)
        Me.grpPass.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOper As System.Windows.Forms.Label
    Friend WithEvents sOper As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents sName As System.Windows.Forms.TextBox
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents sStart As System.Windows.Forms.ComboBox
    Friend WithEvents grpMail As System.Windows.Forms.GroupBox
    Friend WithEvents lblMlAddr As System.Windows.Forms.Label
    Friend WithEvents sMlAddr As System.Windows.Forms.TextBox
    Friend WithEvents lblMlSmtp As System.Windows.Forms.Label
    Friend WithEvents sMlSmtp As System.Windows.Forms.TextBox
    Friend WithEvents lblMlUser As System.Windows.Forms.Label
    Friend WithEvents sMlUser As System.Windows.Forms.TextBox
    Friend WithEvents lblMlPass As System.Windows.Forms.Label
    Friend WithEvents sMlPass As System.Windows.Forms.TextBox
    Friend WithEvents grpPass As System.Windows.Forms.GroupBox
    Friend WithEvents lblOldPass As System.Windows.Forms.Label
    Friend WithEvents sOldPass As System.Windows.Forms.TextBox
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents sPass As System.Windows.Forms.TextBox
    Friend WithEvents lblPass2 As System.Windows.Forms.Label
    Friend WithEvents sPass2 As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnNewOper As System.Windows.Forms.Button
    Friend WithEvents btnOpers As System.Windows.Forms.Button
End Class
