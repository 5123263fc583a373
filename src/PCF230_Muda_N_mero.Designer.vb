<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF230_Muda_Número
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
        Me.lblOld = New System.Windows.Forms.Label
        Me.txtOld = New System.Windows.Forms.TextBox
        Me.lblNew = New System.Windows.Forms.Label
        Me.txtNew = New System.Windows.Forms.TextBox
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
        'lblOld
        '
        Me.lblOld.Location = New System.Drawing.Point(12, 45)
        Me.lblOld.Size = New System.Drawing.Size(115, 17)
        Me.lblOld.Text = "Current number"
        Me.lblOld.Name = "lblOld"
        Me.lblOld.TabIndex = 2
        '
        'txtOld
        '
        Me.txtOld.Location = New System.Drawing.Point(130, 42)
        Me.txtOld.Size = New System.Drawing.Size(120, 22)
        Me.txtOld.Name = "txtOld"
        Me.txtOld.TabIndex = 3
        '
        'lblNew
        '
        Me.lblNew.Location = New System.Drawing.Point(12, 73)
        Me.lblNew.Size = New System.Drawing.Size(115, 17)
        Me.lblNew.Text = "New number"
        Me.lblNew.Name = "lblNew"
        Me.lblNew.TabIndex = 4
        '
        'txtNew
        '
        Me.txtNew.Location = New System.Drawing.Point(130, 70)
        Me.txtNew.Size = New System.Drawing.Size(120, 22)
        Me.txtNew.Name = "txtNew"
        Me.txtNew.TabIndex = 5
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
        'PCF230_Muda_Número
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 190)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.txtSupplier, Me.lblOld, Me.txtOld, Me.lblNew, Me.txtNew, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF230_Muda_Número"
        Me.Text = "Change Document Number"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents txtSupplier As System.Windows.Forms.TextBox
    Friend WithEvents lblOld As System.Windows.Forms.Label
    Friend WithEvents txtOld As System.Windows.Forms.TextBox
    Friend WithEvents lblNew As System.Windows.Forms.Label
    Friend WithEvents txtNew As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
