<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblProduct = New System.Windows.Forms.Label
        Me.sProduct = New System.Windows.Forms.TextBox
        Me.lblFrom = New System.Windows.Forms.Label
        Me.sFrom = New System.Windows.Forms.DateTimePicker
        Me.lblTo = New System.Windows.Forms.Label
        Me.sTo = New System.Windows.Forms.DateTimePicker
        Me.lblType = New System.Windows.Forms.Label
        Me.sType = New System.Windows.Forms.ComboBox
        Me.btnShow = New System.Windows.Forms.Button
        Me.lblModule = New System.Windows.Forms.Label
        Me.sModule = New System.Windows.Forms.ComboBox
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.lblTotals = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = False
        Me.lblProduct.Location = New System.Drawing.Point(8, 13)
        Me.lblProduct.Size = New System.Drawing.Size(52, 20)
        Me.lblProduct.Text = "Product:"
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.TabIndex = 0
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(62, 10)
        Me.sProduct.Size = New System.Drawing.Size(110, 20)
        Me.sProduct.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sProduct.Name = "sProduct"
        Me.sProduct.TabIndex = 1
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = False
        Me.lblFrom.Location = New System.Drawing.Point(180, 13)
        Me.lblFrom.Size = New System.Drawing.Size(36, 20)
        Me.lblFrom.Text = "From:"
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.TabIndex = 2
        '
        'sFrom
        '
        Me.sFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sFrom.Location = New System.Drawing.Point(218, 10)
        Me.sFrom.ShowCheckBox = True
        Me.sFrom.Size = New System.Drawing.Size(110, 20)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.TabIndex = 3
        '
        'lblTo
        '
        Me.lblTo.AutoSize = False
        Me.lblTo.Location = New System.Drawing.Point(334, 13)
        Me.lblTo.Size = New System.Drawing.Size(24, 20)
        Me.lblTo.Text = "To:"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 4
        '
        'sTo
        '
        Me.sTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.sTo.Location = New System.Drawing.Point(360, 10)
        Me.sTo.ShowCheckBox = True
        Me.sTo.Size = New System.Drawing.Size(110, 20)
        Me.sTo.Name = "sTo"
        Me.sTo.TabIndex = 5
        '
        'lblType
        '
        Me.lblType.AutoSize = False
        Me.lblType.Location = New System.Drawing.Point(478, 13)
        Me.lblType.Size = New System.Drawing.Size(36, 20)
        Me.lblType.Text = "Type:"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 6
        '
        'sType
        '
        Me.sType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sType.Location = New System.Drawing.Point(516, 10)
        Me.sType.Size = New System.Drawing.Size(120, 21)
        Me.sType.Name = "sType"
        Me.sType.TabIndex = 7
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(642, 8)
        Me.btnShow.Size = New System.Drawing.Size(70, 24)
        Me.btnShow.Text = "Show"
        Me.btnShow.Name = "btnShow"
        Me.btnShow.TabIndex = 8
        '
        'lblModule
        '
        Me.lblModule.AutoSize = False
        Me.lblModule.Location = New System.Drawing.Point(722, 13)
        Me.lblModule.Size = New System.Drawing.Size(40, 20)
        Me.lblModule.Text = "Go to:"
        Me.lblModule.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblModule.Name = "lblModule"
        Me.lblModule.TabIndex = 9
        '
        'sModule
        '
        Me.sModule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sModule.Location = New System.Drawing.Point(764, 10)
        Me.sModule.Size = New System.Drawing.Size(128, 21)
        Me.sModule.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sModule.Name = "sModule"
        Me.sModule.TabIndex = 10
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.Location = New System.Drawing.Point(8, 40)
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.Size = New System.Drawing.Size(884, 476)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.TabIndex = 11
        '
        'lblTotals
        '
        Me.lblTotals.AutoSize = False
        Me.lblTotals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotals.Location = New System.Drawing.Point(8, 528)
        Me.lblTotals.Size = New System.Drawing.Size(700, 20)
        Me.lblTotals.Name = "lblTotals"
        Me.lblTotals.TabIndex = 12
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(796, 522)
        Me.btnClose.Size = New System.Drawing.Size(96, 30)
        Me.btnClose.Text = "Close"
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 13
        '
        'PCFS80_Lista_Transacções
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.lblProduct)
        Me.Controls.Add(Me.sProduct)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.sFrom)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.sTo)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.lblModule)
        Me.Controls.Add(Me.sModule)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lblTotals)
        Me.Controls.Add(Me.btnClose)
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "PCFS80_Lista_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Transactions"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents sProduct As System.Windows.Forms.TextBox
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents sFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents sTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents sType As System.Windows.Forms.ComboBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents lblModule As System.Windows.Forms.Label
    Friend WithEvents sModule As System.Windows.Forms.ComboBox
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblTotals As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
