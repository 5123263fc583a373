<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF550_Conta_Letras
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
        Me.lblClient = New System.Windows.Forms.Label
        Me.gridLet = New System.Windows.Forms.DataGridView
        Me.lblTot = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridLet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(12, 12)
        Me.lblClient.Size = New System.Drawing.Size(600, 20)
        Me.lblClient.Text = ""
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 0
        '
        'gridLet
        '
        Me.gridLet.Location = New System.Drawing.Point(12, 38)
        Me.gridLet.Size = New System.Drawing.Size(736, 300)
        Me.gridLet.AllowUserToAddRows = False
        Me.gridLet.AllowUserToDeleteRows = False
        Me.gridLet.RowHeadersVisible = False
        Me.gridLet.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridLet.Name = "gridLet"
        Me.gridLet.TabIndex = 1
        '
        'lblTot
        '
        Me.lblTot.Location = New System.Drawing.Point(12, 346)
        Me.lblTot.Size = New System.Drawing.Size(736, 36)
        Me.lblTot.Text = ""
        Me.lblTot.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.TabIndex = 2
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 393)
        Me.lblStatus.Size = New System.Drawing.Size(90, 17)
        Me.lblStatus.Text = "New status"
        Me.lblStatus.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.TabIndex = 3
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(105, 390)
        Me.cboStatus.Size = New System.Drawing.Size(220, 22)
        Me.cboStatus.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.TabIndex = 4
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(335, 388)
        Me.btnApply.Size = New System.Drawing.Size(88, 28)
        Me.btnApply.Text = "Apply"
        Me.btnApply.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(660, 420)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Text = "Close"
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 6
        '
        'PCF550_Conta_Letras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 460)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblClient, Me.gridLet, Me.lblTot, Me.lblStatus, Me.cboStatus, Me.btnApply, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF550_Conta_Letras"
        Me.Text = "Bills of Exchange Account"
        CType(Me.gridLet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents gridLet As System.Windows.Forms.DataGridView
    Friend WithEvents lblTot As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
