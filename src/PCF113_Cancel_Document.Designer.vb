<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF113_Cancel_Document
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblDoc As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sMotivo As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDoc = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sMotivo = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.lblDoc.Location = New System.Drawing.Point(16, 12) : Me.lblDoc.Size = New System.Drawing.Size(440, 52)
        Me.Label1.Location = New System.Drawing.Point(16, 72) : Me.Label1.Size = New System.Drawing.Size(440, 20) : Me.Label1.Text = "Reason for the cancellation"
        Me.sMotivo.Location = New System.Drawing.Point(16, 94) : Me.sMotivo.Size = New System.Drawing.Size(440, 20) : Me.sMotivo.MaxLength = 60
        Me.btnOK.Location = New System.Drawing.Point(132, 128) : Me.btnOK.Size = New System.Drawing.Size(100, 34) : Me.btnOK.Text = "Cancel Document"
        Me.btnCancel.Location = New System.Drawing.Point(240, 128) : Me.btnCancel.Size = New System.Drawing.Size(100, 34) : Me.btnCancel.Text = "Return"
        Me.Label22.Location = New System.Drawing.Point(396, 166) : Me.Label22.Size = New System.Drawing.Size(60, 16) : Me.Label22.Text = "PCF113"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 186)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDoc, Me.Label1, Me.sMotivo, Me.btnOK, Me.btnCancel, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCF113_Cancel_Document"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cancel a Document"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
