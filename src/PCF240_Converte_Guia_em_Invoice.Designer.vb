<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF240_Converte_Guia_em_Invoice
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
        Me.lblGuia = New System.Windows.Forms.Label
        Me.txtGuia = New System.Windows.Forms.TextBox
        Me.lblNumber = New System.Windows.Forms.Label
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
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
        'lblGuia
        '
        Me.lblGuia.Location = New System.Drawing.Point(12, 45)
        Me.lblGuia.Size = New System.Drawing.Size(115, 17)
        Me.lblGuia.Text = "Delivery note"
        Me.lblGuia.Name = "lblGuia"
        Me.lblGuia.TabIndex = 2
        '
        'txtGuia
        '
        Me.txtGuia.Location = New System.Drawing.Point(130, 42)
        Me.txtGuia.Size = New System.Drawing.Size(120, 22)
        Me.txtGuia.Name = "txtGuia"
        Me.txtGuia.TabIndex = 3
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(12, 73)
        Me.lblNumber.Size = New System.Drawing.Size(115, 17)
        Me.lblNumber.Text = "Invoice No."
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.TabIndex = 4
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(130, 70)
        Me.txtNumber.Size = New System.Drawing.Size(120, 22)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.TabIndex = 5
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 101)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Invoice date"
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
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 180)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Text = "OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 180)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 9
        '
        'PCF240_Converte_Guia_em_Invoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 220)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.txtSupplier, Me.lblGuia, Me.txtGuia, Me.lblNumber, Me.txtNumber, Me.lblDate, Me.dtpDate, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF240_Converte_Guia_em_Invoice"
        Me.Text = "Convert Delivery Note into Invoice"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents txtSupplier As System.Windows.Forms.TextBox
    Friend WithEvents lblGuia As System.Windows.Forms.Label
    Friend WithEvents txtGuia As System.Windows.Forms.TextBox
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
