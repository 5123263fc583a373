<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF582_Nota_Devolução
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
        Me.lblRec = New System.Windows.Forms.Label
        Me.txtRecNum = New System.Windows.Forms.TextBox
        Me.btnFind = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblReason = New System.Windows.Forms.Label
        Me.txtReason = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblRec
        '
        Me.lblRec.Location = New System.Drawing.Point(12, 17)
        Me.lblRec.Size = New System.Drawing.Size(110, 17)
        Me.lblRec.Text = "Receipt"
        Me.lblRec.Name = "lblRec"
        Me.lblRec.TabIndex = 0
        '
        'txtRecNum
        '
        Me.txtRecNum.Location = New System.Drawing.Point(130, 14)
        Me.txtRecNum.Size = New System.Drawing.Size(110, 22)
        Me.txtRecNum.Name = "txtRecNum"
        Me.txtRecNum.TabIndex = 1
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(250, 12)
        Me.btnFind.Size = New System.Drawing.Size(80, 26)
        Me.btnFind.Text = "Find"
        Me.btnFind.Name = "btnFind"
        Me.btnFind.TabIndex = 2
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 46)
        Me.lblInfo.Size = New System.Drawing.Size(440, 90)
        Me.lblInfo.Text = ""
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.TabIndex = 3
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 147)
        Me.lblDate.Size = New System.Drawing.Size(110, 17)
        Me.lblDate.Text = "Returned on"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 4
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 144)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 5
        '
        'lblReason
        '
        Me.lblReason.Location = New System.Drawing.Point(12, 179)
        Me.lblReason.Size = New System.Drawing.Size(110, 17)
        Me.lblReason.Text = "Reason"
        Me.lblReason.Name = "lblReason"
        Me.lblReason.TabIndex = 6
        '
        'txtReason
        '
        Me.txtReason.Location = New System.Drawing.Point(130, 176)
        Me.txtReason.Size = New System.Drawing.Size(320, 22)
        Me.txtReason.MaxLength = 60
        Me.txtReason.Name = "txtReason"
        Me.txtReason.TabIndex = 7
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(266, 230)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Text = "Register"
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(362, 230)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 9
        '
        'PCF582_Nota_Devolução
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 270)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblRec, Me.txtRecNum, Me.btnFind, Me.lblInfo, Me.lblDate, Me.dtpDate, Me.lblReason, Me.txtReason, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF582_Nota_Devolução"
        Me.Text = "Return Note"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblRec As System.Windows.Forms.Label
    Friend WithEvents txtRecNum As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblReason As System.Windows.Forms.Label
    Friend WithEvents txtReason As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
