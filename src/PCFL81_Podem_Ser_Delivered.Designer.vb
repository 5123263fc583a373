<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL81_Podem_Ser_Delivered
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnAction As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Label : Me.Grid1 = New DataGridView : Me.Panel1 = New Panel
        Me.btnAction = New Button : Me.btnReturn = New Button
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Dock = DockStyle.Top : Me.lblTitle.Height = 32
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        PCFL_Pendentes.xGrid(Me.Grid1)
        Me.Panel1.Dock = DockStyle.Bottom : Me.Panel1.Height = 44
        Me.btnAction.Location = New System.Drawing.Point(8, 6) : Me.btnAction.Size = New System.Drawing.Size(180, 32)
        Me.btnReturn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnReturn.Location = New System.Drawing.Point(196, 6) : Me.btnReturn.Size = New System.Drawing.Size(100, 32) : Me.btnReturn.Text = "Return"
        Me.Panel1.Controls.AddRange(New Control() {Me.btnAction, Me.btnReturn})
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(960, 560)
        Me.Controls.AddRange(New Control() {Me.Grid1, Me.Panel1, Me.lblTitle})
        Me.Name = "PCFL81_Podem_Ser_Delivered"
        Me.StartPosition = FormStartPosition.CenterScreen
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
