<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF229_Totais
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
        Me.lblGross = New System.Windows.Forms.Label
        Me.txtGross = New System.Windows.Forms.TextBox
        Me.lblDesct = New System.Windows.Forms.Label
        Me.txtDesct = New System.Windows.Forms.TextBox
        Me.lblLiq = New System.Windows.Forms.Label
        Me.txtLiq = New System.Windows.Forms.TextBox
        Me.lblIva = New System.Windows.Forms.Label
        Me.txtIva = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.lblCusto = New System.Windows.Forms.Label
        Me.txtCusto = New System.Windows.Forms.TextBox
        Me.gridTaxas = New System.Windows.Forms.DataGridView
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridTaxas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGross
        '
        Me.lblGross.Location = New System.Drawing.Point(12, 17)
        Me.lblGross.Size = New System.Drawing.Size(115, 17)
        Me.lblGross.Text = "Gross"
        Me.lblGross.Name = "lblGross"
        Me.lblGross.TabIndex = 0
        '
        'txtGross
        '
        Me.txtGross.Location = New System.Drawing.Point(130, 14)
        Me.txtGross.Size = New System.Drawing.Size(120, 22)
        Me.txtGross.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGross.Name = "txtGross"
        Me.txtGross.TabIndex = 1
        '
        'lblDesct
        '
        Me.lblDesct.Location = New System.Drawing.Point(12, 45)
        Me.lblDesct.Size = New System.Drawing.Size(115, 17)
        Me.lblDesct.Text = "Discounts"
        Me.lblDesct.Name = "lblDesct"
        Me.lblDesct.TabIndex = 2
        '
        'txtDesct
        '
        Me.txtDesct.Location = New System.Drawing.Point(130, 42)
        Me.txtDesct.Size = New System.Drawing.Size(120, 22)
        Me.txtDesct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDesct.Name = "txtDesct"
        Me.txtDesct.TabIndex = 3
        '
        'lblLiq
        '
        Me.lblLiq.Location = New System.Drawing.Point(12, 73)
        Me.lblLiq.Size = New System.Drawing.Size(115, 17)
        Me.lblLiq.Text = "Net"
        Me.lblLiq.Name = "lblLiq"
        Me.lblLiq.TabIndex = 4
        '
        'txtLiq
        '
        Me.txtLiq.Location = New System.Drawing.Point(130, 70)
        Me.txtLiq.Size = New System.Drawing.Size(120, 22)
        Me.txtLiq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLiq.Name = "txtLiq"
        Me.txtLiq.TabIndex = 5
        '
        'lblIva
        '
        Me.lblIva.Location = New System.Drawing.Point(12, 101)
        Me.lblIva.Size = New System.Drawing.Size(115, 17)
        Me.lblIva.Text = "VAT"
        Me.lblIva.Name = "lblIva"
        Me.lblIva.TabIndex = 6
        '
        'txtIva
        '
        Me.txtIva.Location = New System.Drawing.Point(130, 98)
        Me.txtIva.Size = New System.Drawing.Size(120, 22)
        Me.txtIva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIva.Name = "txtIva"
        Me.txtIva.TabIndex = 7
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 129)
        Me.lblTotal.Size = New System.Drawing.Size(115, 17)
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 8
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(130, 126)
        Me.txtTotal.Size = New System.Drawing.Size(120, 22)
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 9
        '
        'lblCusto
        '
        Me.lblCusto.Location = New System.Drawing.Point(12, 157)
        Me.lblCusto.Size = New System.Drawing.Size(115, 17)
        Me.lblCusto.Text = "Cost"
        Me.lblCusto.Name = "lblCusto"
        Me.lblCusto.TabIndex = 10
        '
        'txtCusto
        '
        Me.txtCusto.Location = New System.Drawing.Point(130, 154)
        Me.txtCusto.Size = New System.Drawing.Size(120, 22)
        Me.txtCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCusto.Name = "txtCusto"
        Me.txtCusto.TabIndex = 11
        '
        'gridTaxas
        '
        Me.gridTaxas.Location = New System.Drawing.Point(12, 188)
        Me.gridTaxas.Size = New System.Drawing.Size(440, 120)
        Me.gridTaxas.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridTaxas.AllowUserToAddRows = False
        Me.gridTaxas.AllowUserToDeleteRows = False
        Me.gridTaxas.RowHeadersVisible = False
        Me.gridTaxas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridTaxas.Name = "gridTaxas"
        Me.gridTaxas.TabIndex = 12
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(359, 380)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 13
        '
        'PCF229_Totais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 420)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGross, Me.txtGross, Me.lblDesct, Me.txtDesct, Me.lblLiq, Me.txtLiq, Me.lblIva, Me.txtIva, Me.lblTotal, Me.txtTotal, Me.lblCusto, Me.txtCusto, Me.gridTaxas, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF229_Totais"
        Me.Text = "Document Totals"
        CType(Me.gridTaxas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents txtGross As System.Windows.Forms.TextBox
    Friend WithEvents lblDesct As System.Windows.Forms.Label
    Friend WithEvents txtDesct As System.Windows.Forms.TextBox
    Friend WithEvents lblLiq As System.Windows.Forms.Label
    Friend WithEvents txtLiq As System.Windows.Forms.TextBox
    Friend WithEvents lblIva As System.Windows.Forms.Label
    Friend WithEvents txtIva As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblCusto As System.Windows.Forms.Label
    Friend WithEvents txtCusto As System.Windows.Forms.TextBox
    Friend WithEvents gridTaxas As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
