<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF593_Pede_Pagamento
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
        Me.chkDue = New System.Windows.Forms.CheckBox
        Me.gridDocs = New System.Windows.Forms.DataGridView
        Me.lblTot = New System.Windows.Forms.Label
        Me.lblText = New System.Windows.Forms.Label
        Me.txtText = New System.Windows.Forms.TextBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.gridDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(12, 12)
        Me.lblClient.Size = New System.Drawing.Size(500, 20)
        Me.lblClient.Text = ""
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 0
        '
        'chkDue
        '
        Me.chkDue.Location = New System.Drawing.Point(520, 10)
        Me.chkDue.Size = New System.Drawing.Size(228, 22)
        Me.chkDue.Text = "Only documents past due"
        Me.chkDue.Name = "chkDue"
        Me.chkDue.TabIndex = 1
        '
        'gridDocs
        '
        Me.gridDocs.Location = New System.Drawing.Point(12, 38)
        Me.gridDocs.Size = New System.Drawing.Size(736, 260)
        Me.gridDocs.AllowUserToAddRows = False
        Me.gridDocs.AllowUserToDeleteRows = False
        Me.gridDocs.RowHeadersVisible = False
        Me.gridDocs.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.gridDocs.Name = "gridDocs"
        Me.gridDocs.TabIndex = 2
        '
        'lblTot
        '
        Me.lblTot.Location = New System.Drawing.Point(12, 304)
        Me.lblTot.Size = New System.Drawing.Size(736, 20)
        Me.lblTot.Text = ""
        Me.lblTot.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.TabIndex = 3
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(12, 330)
        Me.lblText.Size = New System.Drawing.Size(200, 17)
        Me.lblText.Text = "Text of the letter"
        Me.lblText.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lblText.Name = "lblText"
        Me.lblText.TabIndex = 4
        '
        'txtText
        '
        Me.txtText.Location = New System.Drawing.Point(12, 350)
        Me.txtText.Size = New System.Drawing.Size(736, 100)
        Me.txtText.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.txtText.Multiline = True
        Me.txtText.MaxLength = 254
        Me.txtText.Name = "txtText"
        Me.txtText.TabIndex = 5
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(564, 460)
        Me.btnPrint.Size = New System.Drawing.Size(88, 28)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(660, 460)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 7
        '
        'PCF593_Pede_Pagamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 500)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblClient, Me.chkDue, Me.gridDocs, Me.lblTot, Me.lblText, Me.txtText, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF593_Pede_Pagamento"
        Me.Text = "Payment Request"
        CType(Me.gridDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents chkDue As System.Windows.Forms.CheckBox
    Friend WithEvents gridDocs As System.Windows.Forms.DataGridView
    Friend WithEvents lblTot As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
