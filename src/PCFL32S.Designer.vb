<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL32S
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents sTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents sClient As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Label : Me.Label1 = New Label : Me.Label2 = New Label : Me.Label3 = New Label
        Me.sFrom = New DateTimePicker : Me.sTo = New DateTimePicker : Me.sClient = New TextBox
        Me.btnOK = New Button : Me.btnCancel = New Button
        Me.SuspendLayout()
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8) : Me.lblTitle.Size = New System.Drawing.Size(336, 32)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(8, 54) : Me.Label1.Size = New System.Drawing.Size(100, 18) : Me.Label1.Text = "From date"
        Me.sFrom.Format = DateTimePickerFormat.Short : Me.sFrom.Location = New System.Drawing.Point(112, 52) : Me.sFrom.Size = New System.Drawing.Size(110, 21)
        Me.Label2.Location = New System.Drawing.Point(8, 82) : Me.Label2.Size = New System.Drawing.Size(100, 18) : Me.Label2.Text = "To date"
        Me.sTo.Format = DateTimePickerFormat.Short : Me.sTo.Location = New System.Drawing.Point(112, 80) : Me.sTo.Size = New System.Drawing.Size(110, 21)
        Me.Label3.Location = New System.Drawing.Point(8, 110) : Me.Label3.Size = New System.Drawing.Size(100, 18) : Me.Label3.Text = "Client (blank: all)"
        Me.sClient.CharacterCasing = CharacterCasing.Upper : Me.sClient.MaxLength = 8
        Me.sClient.Location = New System.Drawing.Point(112, 108) : Me.sClient.Size = New System.Drawing.Size(90, 21)
        Me.btnOK.Location = New System.Drawing.Point(136, 144) : Me.btnOK.Size = New System.Drawing.Size(100, 32) : Me.btnOK.Text = "Print"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(244, 144) : Me.btnCancel.Size = New System.Drawing.Size(100, 32) : Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnOK : Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(352, 186)
        Me.Controls.AddRange(New Control() {Me.lblTitle, Me.Label1, Me.sFrom, Me.Label2, Me.sTo, Me.Label3, Me.sClient, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PCFL32S"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "RobotNet - List of Orders"
        Me.ResumeLayout(False)
    End Sub
End Class
