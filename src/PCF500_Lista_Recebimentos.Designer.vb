<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF500_Lista_Recebimentos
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
        Me.lblFrom = New System.Windows.Forms.Label
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.lblTo = New System.Windows.Forms.Label
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.lblClient = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblType = New System.Windows.Forms.Label
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.chkOpt = New System.Windows.Forms.CheckBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(12, 17)
        Me.lblFrom.Size = New System.Drawing.Size(110, 17)
        Me.lblFrom.Text = "From"
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.Location = New System.Drawing.Point(130, 14)
        Me.dtpFrom.Size = New System.Drawing.Size(110, 22)
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.TabIndex = 1
        '
        'lblTo
        '
        Me.lblTo.Location = New System.Drawing.Point(250, 17)
        Me.lblTo.Size = New System.Drawing.Size(40, 17)
        Me.lblTo.Text = "To"
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 2
        '
        'dtpTo
        '
        Me.dtpTo.Location = New System.Drawing.Point(295, 14)
        Me.dtpTo.Size = New System.Drawing.Size(110, 22)
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.TabIndex = 3
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(12, 49)
        Me.lblClient.Size = New System.Drawing.Size(110, 17)
        Me.lblClient.Text = "Client"
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 4
        '
        'cboClient
        '
        Me.cboClient.Location = New System.Drawing.Point(130, 46)
        Me.cboClient.Size = New System.Drawing.Size(320, 22)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.TabIndex = 5
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(12, 81)
        Me.lblType.Size = New System.Drawing.Size(110, 17)
        Me.lblType.Text = "Type"
        Me.lblType.Name = "lblType"
        Me.lblType.TabIndex = 6
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(130, 78)
        Me.cboType.Size = New System.Drawing.Size(220, 22)
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Name = "cboType"
        Me.cboType.TabIndex = 7
        '
        'chkOpt
        '
        Me.chkOpt.Location = New System.Drawing.Point(130, 110)
        Me.chkOpt.Size = New System.Drawing.Size(320, 22)
        Me.chkOpt.Text = "Option"
        Me.chkOpt.Name = "chkOpt"
        Me.chkOpt.TabIndex = 8
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 140)
        Me.lblInfo.Size = New System.Drawing.Size(440, 36)
        Me.lblInfo.Text = ""
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.TabIndex = 9
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(266, 190)
        Me.btnPrint.Size = New System.Drawing.Size(88, 28)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(362, 190)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 11
        '
        'PCF500_Lista_Recebimentos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 230)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFrom, Me.dtpFrom, Me.lblTo, Me.dtpTo, Me.lblClient, Me.cboClient, Me.lblType, Me.cboType, Me.chkOpt, Me.lblInfo, Me.btnPrint, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF500_Lista_Recebimentos"
        Me.Text = "Receipts List"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents chkOpt As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
