<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF782_Mod_Pagamento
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
        Me.txtSupplier = New System.Windows.Forms.TextBox
        Me.lblDocum = New System.Windows.Forms.Label
        Me.txtDocum = New System.Windows.Forms.TextBox
        Me.lblFact = New System.Windows.Forms.Label
        Me.txtFact = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblMethod = New System.Windows.Forms.Label
        Me.cboMethod = New System.Windows.Forms.ComboBox
        Me.lblBank = New System.Windows.Forms.Label
        Me.cboBank = New System.Windows.Forms.ComboBox
        Me.lblRef = New System.Windows.Forms.Label
        Me.txtRef = New System.Windows.Forms.TextBox
        Me.lblValue = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.lblDesct = New System.Windows.Forms.Label
        Me.txtDesct = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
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
        'txtSupplier
        '
        Me.txtSupplier.Location = New System.Drawing.Point(130, 14)
        Me.txtSupplier.Size = New System.Drawing.Size(310, 22)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.TabIndex = 1
        '
        'lblDocum
        '
        Me.lblDocum.Location = New System.Drawing.Point(12, 45)
        Me.lblDocum.Size = New System.Drawing.Size(115, 17)
        Me.lblDocum.Text = "Payment No."
        Me.lblDocum.Name = "lblDocum"
        Me.lblDocum.TabIndex = 2
        '
        'txtDocum
        '
        Me.txtDocum.Location = New System.Drawing.Point(130, 42)
        Me.txtDocum.Size = New System.Drawing.Size(100, 22)
        Me.txtDocum.Name = "txtDocum"
        Me.txtDocum.TabIndex = 3
        '
        'lblFact
        '
        Me.lblFact.Location = New System.Drawing.Point(12, 73)
        Me.lblFact.Size = New System.Drawing.Size(115, 17)
        Me.lblFact.Text = "Document paid"
        Me.lblFact.Name = "lblFact"
        Me.lblFact.TabIndex = 4
        '
        'txtFact
        '
        Me.txtFact.Location = New System.Drawing.Point(130, 70)
        Me.txtFact.Size = New System.Drawing.Size(100, 22)
        Me.txtFact.Name = "txtFact"
        Me.txtFact.TabIndex = 5
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 101)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 6
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 98)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 7
        '
        'lblMethod
        '
        Me.lblMethod.Location = New System.Drawing.Point(12, 129)
        Me.lblMethod.Size = New System.Drawing.Size(115, 17)
        Me.lblMethod.Text = "Method"
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.TabIndex = 8
        '
        'cboMethod
        '
        Me.cboMethod.Location = New System.Drawing.Point(130, 126)
        Me.cboMethod.Size = New System.Drawing.Size(220, 22)
        Me.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.TabIndex = 9
        '
        'lblBank
        '
        Me.lblBank.Location = New System.Drawing.Point(12, 157)
        Me.lblBank.Size = New System.Drawing.Size(115, 17)
        Me.lblBank.Text = "Bank"
        Me.lblBank.Name = "lblBank"
        Me.lblBank.TabIndex = 10
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 154)
        Me.cboBank.Size = New System.Drawing.Size(220, 22)
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.Name = "cboBank"
        Me.cboBank.TabIndex = 11
        '
        'lblRef
        '
        Me.lblRef.Location = New System.Drawing.Point(12, 185)
        Me.lblRef.Size = New System.Drawing.Size(115, 17)
        Me.lblRef.Text = "Reference"
        Me.lblRef.Name = "lblRef"
        Me.lblRef.TabIndex = 12
        '
        'txtRef
        '
        Me.txtRef.Location = New System.Drawing.Point(130, 182)
        Me.txtRef.Size = New System.Drawing.Size(150, 22)
        Me.txtRef.Name = "txtRef"
        Me.txtRef.TabIndex = 13
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(12, 213)
        Me.lblValue.Size = New System.Drawing.Size(115, 17)
        Me.lblValue.Text = "Amount"
        Me.lblValue.Name = "lblValue"
        Me.lblValue.TabIndex = 14
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(130, 210)
        Me.txtValue.Size = New System.Drawing.Size(120, 22)
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValue.Name = "txtValue"
        Me.txtValue.TabIndex = 15
        '
        'lblDesct
        '
        Me.lblDesct.Location = New System.Drawing.Point(12, 241)
        Me.lblDesct.Size = New System.Drawing.Size(115, 17)
        Me.lblDesct.Text = "Discount"
        Me.lblDesct.Name = "lblDesct"
        Me.lblDesct.TabIndex = 16
        '
        'txtDesct
        '
        Me.txtDesct.Location = New System.Drawing.Point(130, 238)
        Me.txtDesct.Size = New System.Drawing.Size(120, 22)
        Me.txtDesct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDesct.Name = "txtDesct"
        Me.txtDesct.TabIndex = 17
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 290)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Text = "OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 18
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 290)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 19
        '
        'PCF782_Mod_Pagamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 330)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.txtSupplier, Me.lblDocum, Me.txtDocum, Me.lblFact, Me.txtFact, Me.lblDate, Me.dtpDate, Me.lblMethod, Me.cboMethod, Me.lblBank, Me.cboBank, Me.lblRef, Me.txtRef, Me.lblValue, Me.txtValue, Me.lblDesct, Me.txtDesct, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF782_Mod_Pagamento"
        Me.Text = "Payment - Modify"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents txtSupplier As System.Windows.Forms.TextBox
    Friend WithEvents lblDocum As System.Windows.Forms.Label
    Friend WithEvents txtDocum As System.Windows.Forms.TextBox
    Friend WithEvents lblFact As System.Windows.Forms.Label
    Friend WithEvents txtFact As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMethod As System.Windows.Forms.Label
    Friend WithEvents cboMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents txtRef As System.Windows.Forms.TextBox
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents lblDesct As System.Windows.Forms.Label
    Friend WithEvents txtDesct As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
