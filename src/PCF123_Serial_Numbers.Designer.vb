<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF123_Serial_Numbers
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sSerial As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInfo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sSerial = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblInfo.Location = New System.Drawing.Point(12, 8)
        Me.lblInfo.Size = New System.Drawing.Size(600, 36)
        Me.Label1.Location = New System.Drawing.Point(12, 52)
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "Serial Number"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sSerial.Location = New System.Drawing.Point(104, 52)
        Me.sSerial.Size = New System.Drawing.Size(240, 20)
        Me.sSerial.MaxLength = 30
        Me.btnAdd.Location = New System.Drawing.Point(352, 48)
        Me.btnAdd.Size = New System.Drawing.Size(84, 28)
        Me.btnAdd.Text = "Add"
        Me.btnDel.Location = New System.Drawing.Point(442, 48)
        Me.btnDel.Size = New System.Drawing.Size(84, 28)
        Me.btnDel.Text = "Delete"
        Me.Grid1.Location = New System.Drawing.Point(12, 84)
        Me.Grid1.Size = New System.Drawing.Size(600, 300)
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.btnReturn.Location = New System.Drawing.Point(264, 392)
        Me.btnReturn.Size = New System.Drawing.Size(96, 32)
        Me.btnReturn.Text = "Return"
        Me.Label22.Location = New System.Drawing.Point(552, 412)
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.Text = "PCF123"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AcceptButton = Me.btnAdd
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(624, 432)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInfo, Me.Label1, Me.sSerial, Me.btnAdd, Me.btnDel, Me.Grid1, Me.btnReturn, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCF123_Serial_Numbers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Serial Numbers"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
