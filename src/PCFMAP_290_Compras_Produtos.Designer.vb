<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_290_Compras_Produtos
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
        Me.lblFrom = New System.Windows.Forms.Label
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.lblTo = New System.Windows.Forms.Label
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.lblProdFrom = New System.Windows.Forms.Label
        Me.txtProdFrom = New System.Windows.Forms.TextBox
        Me.lblProdTo = New System.Windows.Forms.Label
        Me.txtProdTo = New System.Windows.Forms.TextBox
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(12, 17)
        Me.lblFrom.Size = New System.Drawing.Size(115, 17)
        Me.lblFrom.Text = "From"
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.Location = New System.Drawing.Point(130, 14)
        Me.dtpFrom.Size = New System.Drawing.Size(110, 22)
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.TabIndex = 1
        '
        'lblTo
        '
        Me.lblTo.Location = New System.Drawing.Point(12, 45)
        Me.lblTo.Size = New System.Drawing.Size(115, 17)
        Me.lblTo.Text = "To"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 2
        '
        'dtpTo
        '
        Me.dtpTo.Location = New System.Drawing.Point(130, 42)
        Me.dtpTo.Size = New System.Drawing.Size(110, 22)
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.TabIndex = 3
        '
        'lblProdFrom
        '
        Me.lblProdFrom.Location = New System.Drawing.Point(12, 73)
        Me.lblProdFrom.Size = New System.Drawing.Size(115, 17)
        Me.lblProdFrom.Text = "Product from"
        Me.lblProdFrom.Name = "lblProdFrom"
        Me.lblProdFrom.TabIndex = 4
        '
        'txtProdFrom
        '
        Me.txtProdFrom.Location = New System.Drawing.Point(130, 70)
        Me.txtProdFrom.Size = New System.Drawing.Size(120, 22)
        Me.txtProdFrom.Name = "txtProdFrom"
        Me.txtProdFrom.TabIndex = 5
        '
        'lblProdTo
        '
        Me.lblProdTo.Location = New System.Drawing.Point(12, 101)
        Me.lblProdTo.Size = New System.Drawing.Size(115, 17)
        Me.lblProdTo.Text = "Product to"
        Me.lblProdTo.Name = "lblProdTo"
        Me.lblProdTo.TabIndex = 6
        '
        'txtProdTo
        '
        Me.txtProdTo.Location = New System.Drawing.Point(130, 98)
        Me.txtProdTo.Size = New System.Drawing.Size(120, 22)
        Me.txtProdTo.Name = "txtProdTo"
        Me.txtProdTo.TabIndex = 7
        '
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 129)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.TabIndex = 8
        '
        'cboSupplier
        '
        Me.cboSupplier.Location = New System.Drawing.Point(130, 126)
        Me.cboSupplier.Size = New System.Drawing.Size(310, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 9
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(264, 210)
        Me.btnPrint.Size = New System.Drawing.Size(88, 28)
        Me.btnPrint.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 210)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 11
        '
        'PCFMAP_290_Compras_Produtos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 250)
        Me.AcceptButton = Me.btnPrint
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFrom, Me.dtpFrom, Me.lblTo, Me.dtpTo, Me.lblProdFrom, Me.txtProdFrom, Me.lblProdTo, Me.txtProdTo, Me.lblSupplier, Me.cboSupplier, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFMAP_290_Compras_Produtos"
        Me.Text = "Purchases by Product"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblProdFrom As System.Windows.Forms.Label
    Friend WithEvents txtProdFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblProdTo As System.Windows.Forms.Label
    Friend WithEvents txtProdTo As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
