<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF79_Controlo_de_Encomendas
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
        Me.chkLate = New System.Windows.Forms.CheckBox
        Me.gridLines = New System.Windows.Forms.DataGridView
        Me.btnShow = New System.Windows.Forms.Button
        Me.btnCloseLine = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridLines, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cboSupplier.Size = New System.Drawing.Size(310, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 1
        '
        'chkLate
        '
        Me.chkLate.Location = New System.Drawing.Point(130, 42)
        Me.chkLate.Size = New System.Drawing.Size(200, 22)
        Me.chkLate.Text = "Only late lines"
        Me.chkLate.Name = "chkLate"
        Me.chkLate.TabIndex = 2
        '
        'gridLines
        '
        Me.gridLines.Location = New System.Drawing.Point(12, 76)
        Me.gridLines.Size = New System.Drawing.Size(870, 360)
        Me.gridLines.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridLines.AllowUserToAddRows = False
        Me.gridLines.AllowUserToDeleteRows = False
        Me.gridLines.RowHeadersVisible = False
        Me.gridLines.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridLines.Name = "gridLines"
        Me.gridLines.TabIndex = 3
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(599, 450)
        Me.btnShow.Size = New System.Drawing.Size(88, 28)
        Me.btnShow.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnShow.Text = "Show"
        Me.btnShow.Name = "btnShow"
        Me.btnShow.TabIndex = 4
        '
        'btnCloseLine
        '
        Me.btnCloseLine.Location = New System.Drawing.Point(694, 450)
        Me.btnCloseLine.Size = New System.Drawing.Size(88, 28)
        Me.btnCloseLine.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCloseLine.Text = "Close line"
        Me.btnCloseLine.Name = "btnCloseLine"
        Me.btnCloseLine.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(789, 450)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Text = "Exit"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 6
        '
        'PCFF79_Controlo_de_Encomendas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 490)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.cboSupplier, Me.chkLate, Me.gridLines, Me.btnShow, Me.btnCloseLine, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF79_Controlo_de_Encomendas"
        Me.Text = "Supplier Orders Control"
        CType(Me.gridLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents chkLate As System.Windows.Forms.CheckBox
    Friend WithEvents gridLines As System.Windows.Forms.DataGridView
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnCloseLine As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
