<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFUTL_Bonus
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents sTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents sSupplier As System.Windows.Forms.TextBox
    Friend WithEvents sPerc As System.Windows.Forms.TextBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnSetPerc As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sFrom = New System.Windows.Forms.DateTimePicker
        Me.sTo = New System.Windows.Forms.DateTimePicker
        Me.sSupplier = New System.Windows.Forms.TextBox
        Me.sPerc = New System.Windows.Forms.TextBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.btnSetPerc = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.lblTotal = New System.Windows.Forms.Label
        Me.btnReturn = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 14) : Me.Label1.Size = New System.Drawing.Size(40, 20) : Me.Label1.Text = "From"
        Me.sFrom.Location = New System.Drawing.Point(56, 12) : Me.sFrom.Size = New System.Drawing.Size(110, 20)
        Me.sFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label2.Location = New System.Drawing.Point(176, 14) : Me.Label2.Size = New System.Drawing.Size(24, 20) : Me.Label2.Text = "To"
        Me.sTo.Location = New System.Drawing.Point(204, 12) : Me.sTo.Size = New System.Drawing.Size(110, 20)
        Me.sTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.Label3.Location = New System.Drawing.Point(326, 14) : Me.Label3.Size = New System.Drawing.Size(56, 20) : Me.Label3.Text = "Supplier"
        Me.sSupplier.Location = New System.Drawing.Point(386, 12) : Me.sSupplier.Size = New System.Drawing.Size(80, 20) : Me.sSupplier.MaxLength = 8
        Me.btnShow.Location = New System.Drawing.Point(476, 8) : Me.btnShow.Size = New System.Drawing.Size(84, 28) : Me.btnShow.Text = "Show"
        Me.Label4.Location = New System.Drawing.Point(12, 46) : Me.Label4.Size = New System.Drawing.Size(60, 20) : Me.Label4.Text = "Bonus %"
        Me.sPerc.Location = New System.Drawing.Point(76, 44) : Me.sPerc.Size = New System.Drawing.Size(60, 20)
        Me.btnSetPerc.Location = New System.Drawing.Point(144, 40) : Me.btnSetPerc.Size = New System.Drawing.Size(150, 28) : Me.btnSetPerc.Text = "Set % on lines listed"
        Me.btnCalc.Location = New System.Drawing.Point(300, 40) : Me.btnCalc.Size = New System.Drawing.Size(150, 28) : Me.btnCalc.Text = "Calculate bonus"
        Me.Grid1.Location = New System.Drawing.Point(12, 76) : Me.Grid1.Size = New System.Drawing.Size(760, 360)
        Me.Grid1.AllowUserToAddRows = False : Me.Grid1.AllowUserToDeleteRows = False : Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.lblTotal.Location = New System.Drawing.Point(12, 442) : Me.lblTotal.Size = New System.Drawing.Size(560, 22)
        Me.btnReturn.Location = New System.Drawing.Point(600, 442) : Me.btnReturn.Size = New System.Drawing.Size(96, 32) : Me.btnReturn.Text = "Return"
        Me.Label22.Location = New System.Drawing.Point(712, 460) : Me.Label22.Size = New System.Drawing.Size(60, 16) : Me.Label22.Text = "PCFUTL"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(784, 480)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.sFrom, Me.Label2, Me.sTo, Me.Label3, Me.sSupplier, Me.btnShow,
            Me.Label4, Me.sPerc, Me.btnSetPerc, Me.btnCalc, Me.Grid1, Me.lblTotal, Me.btnReturn, Me.Label22})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFUTL_Bonus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bonus Management"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
