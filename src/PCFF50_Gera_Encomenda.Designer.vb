<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF50_Gera_Encomenda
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
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.gridSug = New System.Windows.Forms.DataGridView
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnGera = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.gridSug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 17)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Order date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 0
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 14)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 1
        '
        'gridSug
        '
        Me.gridSug.Location = New System.Drawing.Point(12, 48)
        Me.gridSug.Size = New System.Drawing.Size(790, 350)
        Me.gridSug.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridSug.AllowUserToAddRows = False
        Me.gridSug.AllowUserToDeleteRows = False
        Me.gridSug.RowHeadersVisible = False
        Me.gridSug.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridSug.Name = "gridSug"
        Me.gridSug.TabIndex = 2
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(519, 410)
        Me.btnCalc.Size = New System.Drawing.Size(88, 28)
        Me.btnCalc.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Text = "Suggest"
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.TabIndex = 3
        '
        'btnGera
        '
        Me.btnGera.Location = New System.Drawing.Point(614, 410)
        Me.btnGera.Size = New System.Drawing.Size(88, 28)
        Me.btnGera.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnGera.Text = "Generate"
        Me.btnGera.Name = "btnGera"
        Me.btnGera.TabIndex = 4
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(709, 410)
        Me.btnClose.Size = New System.Drawing.Size(88, 28)
        Me.btnClose.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 5
        '
        'PCFF50_Gera_Encomenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 450)
        Me.CancelButton = Me.btnClose
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDate, Me.dtpDate, Me.gridSug, Me.btnCalc, Me.btnGera, Me.btnClose})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF50_Gera_Encomenda"
        Me.Text = "Generate Supplier Orders"
        CType(Me.gridSug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents gridSug As System.Windows.Forms.DataGridView
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnGera As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
