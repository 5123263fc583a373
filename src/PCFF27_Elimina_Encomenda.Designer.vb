<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF27_Elimina_Encomenda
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
        Me.lblOrder = New System.Windows.Forms.Label
        Me.txtOrder = New System.Windows.Forms.TextBox
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.txtSupplier = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.gridItems = New System.Windows.Forms.DataGridView
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOrder
        '
        Me.lblOrder.Location = New System.Drawing.Point(12, 17)
        Me.lblOrder.Size = New System.Drawing.Size(115, 17)
        Me.lblOrder.Text = "Order"
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.TabIndex = 0
        '
        'txtOrder
        '
        Me.txtOrder.Location = New System.Drawing.Point(130, 14)
        Me.txtOrder.Size = New System.Drawing.Size(90, 22)
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.TabIndex = 1
        '
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 45)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.TabIndex = 2
        '
        'txtSupplier
        '
        Me.txtSupplier.Location = New System.Drawing.Point(130, 42)
        Me.txtSupplier.Size = New System.Drawing.Size(320, 22)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.TabIndex = 3
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 73)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 4
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(130, 70)
        Me.txtDate.Size = New System.Drawing.Size(100, 22)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.TabIndex = 5
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(12, 101)
        Me.lblTotal.Size = New System.Drawing.Size(115, 17)
        Me.lblTotal.Text = "Total"
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 6
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(130, 98)
        Me.txtTotal.Size = New System.Drawing.Size(110, 22)
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 7
        '
        'gridItems
        '
        Me.gridItems.Location = New System.Drawing.Point(12, 132)
        Me.gridItems.Size = New System.Drawing.Size(550, 180)
        Me.gridItems.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridItems.AllowUserToAddRows = False
        Me.gridItems.AllowUserToDeleteRows = False
        Me.gridItems.RowHeadersVisible = False
        Me.gridItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridItems.Name = "gridItems"
        Me.gridItems.TabIndex = 8
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(374, 360)
        Me.btnDelete.Size = New System.Drawing.Size(88, 28)
        Me.btnDelete.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 9
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(469, 360)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 10
        '
        'PCFF27_Elimina_Encomenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOrder, Me.txtOrder, Me.lblSupplier, Me.txtSupplier, Me.lblDate, Me.txtDate, Me.lblTotal, Me.txtTotal, Me.gridItems, Me.btnDelete, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF27_Elimina_Encomenda"
        Me.Text = "Delete Supplier Order"
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblOrder As System.Windows.Forms.Label
    Friend WithEvents txtOrder As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents txtSupplier As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents gridItems As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
