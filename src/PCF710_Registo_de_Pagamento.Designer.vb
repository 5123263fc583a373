<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF710_Registo_de_Pagamento
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblMethod = New System.Windows.Forms.Label
        Me.cboMethod = New System.Windows.Forms.ComboBox
        Me.lblBank = New System.Windows.Forms.Label
        Me.cboBank = New System.Windows.Forms.ComboBox
        Me.lblRef = New System.Windows.Forms.Label
        Me.txtRef = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.gridOpen = New System.Windows.Forms.DataGridView
        Me.btnAll = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.gridOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 17)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.TabIndex = 0
        '
        'cboSupplier
        '
        Me.cboSupplier.Location = New System.Drawing.Point(130, 14)
        Me.cboSupplier.Size = New System.Drawing.Size(320, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 45)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 2
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 42)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 3
        '
        'lblMethod
        '
        Me.lblMethod.Location = New System.Drawing.Point(12, 73)
        Me.lblMethod.Size = New System.Drawing.Size(115, 17)
        Me.lblMethod.Text = "Method"
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.TabIndex = 4
        '
        'cboMethod
        '
        Me.cboMethod.Location = New System.Drawing.Point(130, 70)
        Me.cboMethod.Size = New System.Drawing.Size(220, 22)
        Me.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.TabIndex = 5
        '
        'lblBank
        '
        Me.lblBank.Location = New System.Drawing.Point(12, 101)
        Me.lblBank.Size = New System.Drawing.Size(115, 17)
        Me.lblBank.Text = "Bank"
        Me.lblBank.Name = "lblBank"
        Me.lblBank.TabIndex = 6
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 98)
        Me.cboBank.Size = New System.Drawing.Size(220, 22)
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Name = "cboBank"
        Me.cboBank.TabIndex = 7
        '
        'lblRef
        '
        Me.lblRef.Location = New System.Drawing.Point(12, 129)
        Me.lblRef.Size = New System.Drawing.Size(115, 17)
        Me.lblRef.Text = "Reference"
        Me.lblRef.Name = "lblRef"
        Me.lblRef.TabIndex = 8
        '
        'txtRef
        '
        Me.txtRef.Location = New System.Drawing.Point(130, 126)
        Me.txtRef.Size = New System.Drawing.Size(150, 22)
        Me.txtRef.Name = "txtRef"
        Me.txtRef.TabIndex = 9
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 157)
        Me.lblTotal.Size = New System.Drawing.Size(115, 17)
        Me.lblTotal.Text = "Total paid"
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 10
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(130, 154)
        Me.txtTotal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 11
        '
        'gridOpen
        '
        Me.gridOpen.Location = New System.Drawing.Point(12, 188)
        Me.gridOpen.Size = New System.Drawing.Size(730, 250)
        Me.gridOpen.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridOpen.AllowUserToAddRows = False
        Me.gridOpen.AllowUserToDeleteRows = False
        Me.gridOpen.RowHeadersVisible = False
        Me.gridOpen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridOpen.Name = "gridOpen"
        Me.gridOpen.TabIndex = 12
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(459, 490)
        Me.btnAll.Size = New System.Drawing.Size(88, 28)
        Me.btnAll.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnAll.Text = "Pay all"
        Me.btnAll.Name = "btnAll"
        Me.btnAll.TabIndex = 13
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(554, 490)
        Me.btnSave.Size = New System.Drawing.Size(88, 28)
        Me.btnSave.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnSave.Text = "Save"
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 14
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(649, 490)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 15
        '
        'PCF710_Registo_de_Pagamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 530)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.cboSupplier, Me.lblDate, Me.dtpDate, Me.lblMethod, Me.cboMethod, Me.lblBank, Me.cboBank, Me.lblRef, Me.txtRef, Me.lblTotal, Me.txtTotal, Me.gridOpen, Me.btnAll, Me.btnSave, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF710_Registo_de_Pagamento"
        Me.Text = "Payment to Supplier"
        CType(Me.gridOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMethod As System.Windows.Forms.Label
    Friend WithEvents cboMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents txtRef As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents gridOpen As System.Windows.Forms.DataGridView
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
