<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF225_Delete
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
        Me.lblNumber = New System.Windows.Forms.Label
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.lblType = New System.Windows.Forms.Label
        Me.txtType = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.gridLines = New System.Windows.Forms.DataGridView
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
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
        'txtSupplier
        '
        Me.txtSupplier.Location = New System.Drawing.Point(130, 14)
        Me.txtSupplier.Size = New System.Drawing.Size(320, 22)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.TabIndex = 1
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(12, 45)
        Me.lblNumber.Size = New System.Drawing.Size(115, 17)
        Me.lblNumber.Text = "Document"
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.TabIndex = 2
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(130, 42)
        Me.txtNumber.Size = New System.Drawing.Size(120, 22)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.TabIndex = 3
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(12, 73)
        Me.lblType.Size = New System.Drawing.Size(115, 17)
        Me.lblType.Text = "Type"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 4
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(130, 70)
        Me.txtType.Size = New System.Drawing.Size(160, 22)
        Me.txtType.Name = "txtType"
        Me.txtType.TabIndex = 5
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 101)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 6
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(130, 98)
        Me.txtDate.Size = New System.Drawing.Size(100, 22)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.TabIndex = 7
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
        Me.txtTotal.Size = New System.Drawing.Size(110, 22)
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.TabIndex = 9
        '
        'gridLines
        '
        Me.gridLines.Location = New System.Drawing.Point(12, 160)
        Me.gridLines.Size = New System.Drawing.Size(550, 170)
        Me.gridLines.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridLines.AllowUserToAddRows = False
        Me.gridLines.AllowUserToDeleteRows = False
        Me.gridLines.RowHeadersVisible = False
        Me.gridLines.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridLines.Name = "gridLines"
        Me.gridLines.TabIndex = 10
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(374, 370)
        Me.btnDelete.Size = New System.Drawing.Size(88, 28)
        Me.btnDelete.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TabIndex = 11
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(469, 370)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 12
        '
        'PCF225_Delete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 410)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.txtSupplier, Me.lblNumber, Me.txtNumber, Me.lblType, Me.txtType, Me.lblDate, Me.txtDate, Me.lblTotal, Me.txtTotal, Me.gridLines, Me.btnDelete, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF225_Delete"
        Me.Text = "Delete Supplier Document"
        CType(Me.gridLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents txtSupplier As System.Windows.Forms.TextBox
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents gridLines As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
