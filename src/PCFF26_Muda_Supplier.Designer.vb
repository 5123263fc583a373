<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF26_Muda_Supplier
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
        Me.lblOld = New System.Windows.Forms.Label
        Me.txtOld = New System.Windows.Forms.TextBox
        Me.lblSupplier = New System.Windows.Forms.Label
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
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
        'lblOld
        '
        Me.lblOld.Location = New System.Drawing.Point(12, 45)
        Me.lblOld.Size = New System.Drawing.Size(115, 17)
        Me.lblOld.Text = "Current supplier"
        Me.lblOld.Name = "lblOld"
        Me.lblOld.TabIndex = 2
        '
        'txtOld
        '
        Me.txtOld.Location = New System.Drawing.Point(130, 42)
        Me.txtOld.Size = New System.Drawing.Size(310, 22)
        Me.txtOld.Name = "txtOld"
        Me.txtOld.TabIndex = 3
        '
        'lblSupplier
        '
        Me.lblSupplier.Location = New System.Drawing.Point(12, 73)
        Me.lblSupplier.Size = New System.Drawing.Size(115, 17)
        Me.lblSupplier.Text = "New supplier"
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
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 150)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Text = "OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 150)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 7
        '
        'PCFF26_Muda_Supplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 190)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOrder, Me.txtOrder, Me.lblOld, Me.txtOld, Me.lblSupplier, Me.cboSupplier, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF26_Muda_Supplier"
        Me.Text = "Change Supplier of Order"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblOrder As System.Windows.Forms.Label
    Friend WithEvents txtOrder As System.Windows.Forms.TextBox
    Friend WithEvents lblOld As System.Windows.Forms.Label
    Friend WithEvents txtOld As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
