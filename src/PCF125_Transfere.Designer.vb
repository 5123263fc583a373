<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF125_Transfere
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 14) : Me.Label1.Size = New System.Drawing.Size(660, 20)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Grid1.Location = New System.Drawing.Point(12, 46) : Me.Grid1.Size = New System.Drawing.Size(660, 300)
        Me.Grid1.AllowUserToAddRows = False : Me.Grid1.AllowUserToDeleteRows = False : Me.Grid1.RowHeadersVisible = False
        Me.Grid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.btnOK.Location = New System.Drawing.Point(236, 354) : Me.btnOK.Size = New System.Drawing.Size(96, 34) : Me.btnOK.Text = "Transfer"
        Me.btnCancel.Location = New System.Drawing.Point(340, 354) : Me.btnCancel.Size = New System.Drawing.Size(96, 34) : Me.btnCancel.Text = "Cancel"
        Me.Label22.Location = New System.Drawing.Point(612, 376) : Me.Label22.Size = New System.Drawing.Size(60, 16) : Me.Label22.Text = "PCF125"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(684, 396)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Grid1, Me.btnOK, Me.btnCancel, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCF125_Transfere"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer Pending Order Items"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
