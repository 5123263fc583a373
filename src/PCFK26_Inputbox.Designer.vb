<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK26_Inputbox
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sUnit As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.sUnit = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(330, 36)
        Me.Label1.Text = "This product has no price. Enter the unit price:"
        Me.sUnit.Location = New System.Drawing.Point(120, 60)
        Me.sUnit.Size = New System.Drawing.Size(120, 20)
        Me.sUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sUnit.TabIndex = 0
        Me.btnOK.Location = New System.Drawing.Point(88, 100)
        Me.btnOK.Size = New System.Drawing.Size(90, 32)
        Me.btnOK.Text = "OK"
        Me.btnOK.TabIndex = 1
        Me.btnCancel.Location = New System.Drawing.Point(186, 100)
        Me.btnCancel.Size = New System.Drawing.Size(90, 32)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TabIndex = 2
        Me.Label22.Location = New System.Drawing.Point(290, 124)
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.Text = "PCFK26"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(360, 146)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sUnit, Me.btnOK, Me.btnCancel, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFK26_Inputbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Price"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
