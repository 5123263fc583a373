<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF720_Add_Item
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
        Me.lblType = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.lblDocum = New System.Windows.Forms.Label
        Me.txtDocum = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblVenc = New System.Windows.Forms.Label
        Me.dtpVenc = New System.Windows.Forms.DateTimePicker
        Me.lblSched = New System.Windows.Forms.Label
        Me.dtpSched = New System.Windows.Forms.DateTimePicker
        Me.lblMethod = New System.Windows.Forms.Label
        Me.cboMethod = New System.Windows.Forms.ComboBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.lblPaid = New System.Windows.Forms.Label
        Me.txtPaid = New System.Windows.Forms.TextBox
        Me.lblDiscount = New System.Windows.Forms.Label
        Me.txtDiscount = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(12, 17)
        Me.lblType.Size = New System.Drawing.Size(115, 17)
        Me.lblType.Text = "Type"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 0
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(130, 14)
        Me.cboType.Size = New System.Drawing.Size(200, 22)
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Name = "cboType"
        Me.cboType.TabIndex = 1
        '
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 45)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.TabIndex = 2
        '
        'cboSupplier
        '
        Me.cboSupplier.Location = New System.Drawing.Point(130, 42)
        Me.cboSupplier.Size = New System.Drawing.Size(310, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 3
        '
        'lblDocum
        '
        Me.lblDocum.Location = New System.Drawing.Point(12, 73)
        Me.lblDocum.Size = New System.Drawing.Size(115, 17)
        Me.lblDocum.Text = "Document"
        Me.lblDocum.Name = "lblDocum"
        Me.lblDocum.TabIndex = 4
        '
        'txtDocum
        '
        Me.txtDocum.Location = New System.Drawing.Point(130, 70)
        Me.txtDocum.Size = New System.Drawing.Size(120, 22)
        Me.txtDocum.Name = "txtDocum"
        Me.txtDocum.TabIndex = 5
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
        'lblVenc
        '
        Me.lblVenc.Location = New System.Drawing.Point(12, 129)
        Me.lblVenc.Size = New System.Drawing.Size(115, 17)
        Me.lblVenc.Text = "Due date"
        Me.lblVenc.Name = "lblVenc"
        Me.lblVenc.TabIndex = 8
        '
        'dtpVenc
        '
        Me.dtpVenc.Location = New System.Drawing.Point(130, 126)
        Me.dtpVenc.Size = New System.Drawing.Size(110, 22)
        Me.dtpVenc.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpVenc.Name = "dtpVenc"
        Me.dtpVenc.TabIndex = 9
        '
        'lblSched
        '
        Me.lblSched.Location = New System.Drawing.Point(12, 157)
        Me.lblSched.Size = New System.Drawing.Size(115, 17)
        Me.lblSched.Text = "Scheduled"
        Me.lblSched.Name = "lblSched"
        Me.lblSched.TabIndex = 10
        '
        'dtpSched
        '
        Me.dtpSched.Location = New System.Drawing.Point(130, 154)
        Me.dtpSched.Size = New System.Drawing.Size(110, 22)
        Me.dtpSched.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpSched.Name = "dtpSched"
        Me.dtpSched.TabIndex = 11
        '
        'lblMethod
        '
        Me.lblMethod.Location = New System.Drawing.Point(12, 185)
        Me.lblMethod.Size = New System.Drawing.Size(115, 17)
        Me.lblMethod.Text = "Method"
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.TabIndex = 12
        '
        'cboMethod
        '
        Me.cboMethod.Location = New System.Drawing.Point(130, 182)
        Me.cboMethod.Size = New System.Drawing.Size(220, 22)
        Me.cboMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.TabIndex = 13
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 213)
        Me.lblTotal.Size = New System.Drawing.Size(115, 17)
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 14
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(130, 210)
        Me.txtTotal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 15
        '
        'lblPaid
        '
        Me.lblPaid.Location = New System.Drawing.Point(12, 241)
        Me.lblPaid.Size = New System.Drawing.Size(115, 17)
        Me.lblPaid.Text = "Paid"
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.TabIndex = 16
        '
        'txtPaid
        '
        Me.txtPaid.Location = New System.Drawing.Point(130, 238)
        Me.txtPaid.Size = New System.Drawing.Size(120, 22)
        Me.txtPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPaid.Name = "txtPaid"
        Me.txtPaid.TabIndex = 17
        '
        'lblDiscount
        '
        Me.lblDiscount.Location = New System.Drawing.Point(12, 269)
        Me.lblDiscount.Size = New System.Drawing.Size(115, 17)
        Me.lblDiscount.Text = "Discount"
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.TabIndex = 18
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(130, 266)
        Me.txtDiscount.Size = New System.Drawing.Size(120, 22)
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.TabIndex = 19
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 320)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Text = "OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 20
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 320)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 21
        '
        'PCF720_Add_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 360)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblType, Me.cboType, Me.lblSupplier, Me.cboSupplier, Me.lblDocum, Me.txtDocum, Me.lblDate, Me.dtpDate, Me.lblVenc, Me.dtpVenc, Me.lblSched, Me.dtpSched, Me.lblMethod, Me.cboMethod, Me.lblTotal, Me.txtTotal, Me.lblPaid, Me.txtPaid, Me.lblDiscount, Me.txtDiscount, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF720_Add_Item"
        Me.Text = "Payable"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents lblDocum As System.Windows.Forms.Label
    Friend WithEvents txtDocum As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblVenc As System.Windows.Forms.Label
    Friend WithEvents dtpVenc As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSched As System.Windows.Forms.Label
    Friend WithEvents dtpSched As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMethod As System.Windows.Forms.Label
    Friend WithEvents cboMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblPaid As System.Windows.Forms.Label
    Friend WithEvents txtPaid As System.Windows.Forms.TextBox
    Friend WithEvents lblDiscount As System.Windows.Forms.Label
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
