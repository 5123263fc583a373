<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF23_ListItems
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
        Me.gridItems = New System.Windows.Forms.DataGridView
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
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
        Me.txtOrder.Size = New System.Drawing.Size(740, 22)
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.TabIndex = 1
        '
        'gridItems
        '
        Me.gridItems.Location = New System.Drawing.Point(12, 48)
        Me.gridItems.Size = New System.Drawing.Size(870, 370)
        Me.gridItems.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridItems.AllowUserToAddRows = False
        Me.gridItems.AllowUserToDeleteRows = False
        Me.gridItems.RowHeadersVisible = False
        Me.gridItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridItems.Name = "gridItems"
        Me.gridItems.TabIndex = 2
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(504, 450)
        Me.btnAdd.Size = New System.Drawing.Size(88, 28)
        Me.btnAdd.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Text = "Add"
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.TabIndex = 3
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(599, 450)
        Me.btnDelete.Size = New System.Drawing.Size(88, 28)
        Me.btnDelete.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 4
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(694, 450)
        Me.btnSave.Size = New System.Drawing.Size(88, 28)
        Me.btnSave.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnSave.Text = "Save"
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(789, 450)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 6
        '
        'PCFF23_ListItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 490)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOrder, Me.txtOrder, Me.gridItems, Me.btnAdd, Me.btnDelete, Me.btnSave, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF23_ListItems"
        Me.Text = "Supplier Order - Items"
        CType(Me.gridItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblOrder As System.Windows.Forms.Label
    Friend WithEvents txtOrder As System.Windows.Forms.TextBox
    Friend WithEvents gridItems As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
