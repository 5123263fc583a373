<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF81_Enc_Bobines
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
        Me.lblProduct = New System.Windows.Forms.Label
        Me.txtProduct = New System.Windows.Forms.TextBox
        Me.gridBob = New System.Windows.Forms.DataGridView
        Me.btnShow = New System.Windows.Forms.Button
        Me.btnOrder = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridBob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProduct
        '
        Me.lblProduct.Location = New System.Drawing.Point(12, 17)
        Me.lblProduct.Size = New System.Drawing.Size(115, 17)
        Me.lblProduct.Text = "Product"
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.TabIndex = 0
        '
        'txtProduct
        '
        Me.txtProduct.Location = New System.Drawing.Point(130, 14)
        Me.txtProduct.Size = New System.Drawing.Size(120, 22)
        Me.txtProduct.Name = "txtProduct"
        Me.txtProduct.TabIndex = 1
        '
        'gridBob
        '
        Me.gridBob.Location = New System.Drawing.Point(12, 48)
        Me.gridBob.Size = New System.Drawing.Size(590, 340)
        Me.gridBob.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridBob.AllowUserToAddRows = False
        Me.gridBob.AllowUserToDeleteRows = False
        Me.gridBob.RowHeadersVisible = False
        Me.gridBob.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridBob.Name = "gridBob"
        Me.gridBob.TabIndex = 2
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(319, 400)
        Me.btnShow.Size = New System.Drawing.Size(88, 28)
        Me.btnShow.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnShow.Text = "Show"
        Me.btnShow.Name = "btnShow"
        Me.btnShow.TabIndex = 3
        '
        'btnOrder
        '
        Me.btnOrder.Location = New System.Drawing.Point(414, 400)
        Me.btnOrder.Size = New System.Drawing.Size(88, 28)
        Me.btnOrder.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOrder.Text = "New order"
        Me.btnOrder.Name = "btnOrder"
        Me.btnOrder.TabIndex = 4
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(509, 400)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 5
        '
        'PCFF81_Enc_Bobines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 440)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblProduct, Me.txtProduct, Me.gridBob, Me.btnShow, Me.btnOrder, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF81_Enc_Bobines"
        Me.Text = "Reels - Supplier Orders"
        CType(Me.gridBob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents txtProduct As System.Windows.Forms.TextBox
    Friend WithEvents gridBob As System.Windows.Forms.DataGridView
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnOrder As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
