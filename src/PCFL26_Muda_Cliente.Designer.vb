<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL26_Muda_Cliente
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sOldCli As System.Windows.Forms.Label
    Friend WithEvents sNewCli As System.Windows.Forms.TextBox
    Friend WithEvents sNewName As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sOldCli = New System.Windows.Forms.Label
        Me.sNewCli = New System.Windows.Forms.TextBox
        Me.sNewName = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Size = New System.Drawing.Size(400, 32)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.Size = New System.Drawing.Size(96, 20)
        Me.Label1.Text = "Current client"
        Me.sOldCli.Location = New System.Drawing.Point(112, 56)
        Me.sOldCli.Size = New System.Drawing.Size(296, 20)
        Me.Label2.Location = New System.Drawing.Point(8, 88)
        Me.Label2.Size = New System.Drawing.Size(96, 20)
        Me.Label2.Text = "New client"
        Me.sNewCli.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sNewCli.Location = New System.Drawing.Point(112, 86)
        Me.sNewCli.MaxLength = 8
        Me.sNewCli.Size = New System.Drawing.Size(80, 21)
        Me.sNewCli.TabIndex = 0
        Me.sNewName.Location = New System.Drawing.Point(200, 88)
        Me.sNewName.Size = New System.Drawing.Size(208, 20)
        Me.btnOK.Location = New System.Drawing.Point(200, 124)
        Me.btnOK.Size = New System.Drawing.Size(96, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(312, 124)
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 166)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitle, Me.Label1, Me.sOldCli, Me.Label2, Me.sNewCli, Me.sNewName, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PCFL26_Muda_Cliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Change Client"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
