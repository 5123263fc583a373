<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFORC_Create
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents sPrev As System.Windows.Forms.TextBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Label : Me.lblInfo = New Label : Me.Label1 = New Label : Me.Label2 = New Label
        Me.sRef = New TextBox : Me.sPrev = New TextBox : Me.btnCreate = New Button : Me.btnCancel = New Button
        Me.SuspendLayout()
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8) : Me.lblTitle.Size = New System.Drawing.Size(400, 32)
        Me.lblInfo.Location = New System.Drawing.Point(8, 48) : Me.lblInfo.Size = New System.Drawing.Size(400, 54)
        Me.Label1.Location = New System.Drawing.Point(8, 112) : Me.Label1.Size = New System.Drawing.Size(130, 18) : Me.Label1.Text = "Client's order ref."
        Me.sRef.Location = New System.Drawing.Point(144, 110) : Me.sRef.Size = New System.Drawing.Size(150, 21) : Me.sRef.MaxLength = 15
        Me.Label2.Location = New System.Drawing.Point(8, 140) : Me.Label2.Size = New System.Drawing.Size(130, 18) : Me.Label2.Text = "Delivery date"
        Me.sPrev.Location = New System.Drawing.Point(144, 138) : Me.sPrev.Size = New System.Drawing.Size(90, 21)
        Me.btnCreate.Location = New System.Drawing.Point(200, 176) : Me.btnCreate.Size = New System.Drawing.Size(100, 32) : Me.btnCreate.Text = "Create order"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(308, 176) : Me.btnCancel.Size = New System.Drawing.Size(100, 32) : Me.btnCancel.Text = "Cancel"
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 218)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitle, Me.lblInfo, Me.Label1, Me.sRef, Me.Label2, Me.sPrev, Me.btnCreate, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PCFORC_Create"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Order from Quotation"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
