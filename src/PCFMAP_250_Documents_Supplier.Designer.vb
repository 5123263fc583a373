<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_250_Documents_Supplier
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
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.lblType = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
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
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 73)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.TabIndex = 4
        '
        'cboSupplier
        '
        Me.cboSupplier.Location = New System.Drawing.Point(130, 70)
        Me.cboSupplier.Size = New System.Drawing.Size(310, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 5
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(12, 101)
        Me.lblType.Size = New System.Drawing.Size(115, 17)
        Me.lblType.Text = "Type"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 6
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(130, 98)
        Me.cboType.Size = New System.Drawing.Size(180, 22)
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Name = "cboType"
        Me.cboType.TabIndex = 7
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(264, 190)
        Me.btnPrint.Size = New System.Drawing.Size(88, 28)
        Me.btnPrint.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 190)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 9
        '
        'PCFMAP_250_Documents_Supplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 230)
        Me.AcceptButton = Me.btnPrint
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFrom, Me.dtpFrom, Me.lblTo, Me.dtpTo, Me.lblSupplier, Me.cboSupplier, Me.lblType, Me.cboType, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFMAP_250_Documents_Supplier"
        Me.Text = "List of Supplier Documents"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
