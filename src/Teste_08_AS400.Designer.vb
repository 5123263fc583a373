<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Teste_08_AS400
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sText1 As System.Windows.Forms.TextBox
    Friend WithEvents sText2 As System.Windows.Forms.TextBox
    Friend WithEvents sOut As System.Windows.Forms.RichTextBox
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnGo2 As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label : Me.Label2 = New Label : Me.sText1 = New TextBox : Me.sText2 = New TextBox
        Me.sOut = New RichTextBox : Me.Pic = New PictureBox : Me.btnGo = New Button : Me.btnGo2 = New Button : Me.btnReturn = New Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(8, 12) : Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.sText1.Location = New System.Drawing.Point(120, 10) : Me.sText1.Size = New System.Drawing.Size(300, 21) : Me.sText1.TabIndex = 0
        Me.Label2.Location = New System.Drawing.Point(8, 40) : Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.sText2.Location = New System.Drawing.Point(120, 38) : Me.sText2.Size = New System.Drawing.Size(300, 21) : Me.sText2.TabIndex = 1
        Me.sOut.Location = New System.Drawing.Point(8, 68) : Me.sOut.Size = New System.Drawing.Size(560, 250)
        Me.sOut.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.sOut.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Pic.Location = New System.Drawing.Point(8, 68) : Me.Pic.Size = New System.Drawing.Size(560, 250) : Me.Pic.Visible = False
        Me.btnGo.Location = New System.Drawing.Point(432, 8) : Me.btnGo.Size = New System.Drawing.Size(136, 26) : Me.btnGo.TabIndex = 2
        Me.btnGo2.Location = New System.Drawing.Point(432, 36) : Me.btnGo2.Size = New System.Drawing.Size(136, 26) : Me.btnGo2.TabIndex = 3
        Me.btnReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel : Me.btnReturn.Text = "Return"
        Me.btnReturn.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.btnReturn.Location = New System.Drawing.Point(468, 326) : Me.btnReturn.Size = New System.Drawing.Size(100, 30)
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(576, 364)
        Me.Controls.AddRange(New Control() {Me.Label1, Me.sText1, Me.Label2, Me.sText2, Me.Pic, Me.sOut, Me.btnGo, Me.btnGo2, Me.btnReturn})
        Me.Name = "Teste_08_AS400"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
