<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF530_Recibo_Provisório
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
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblValue = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.cboCurrency = New System.Windows.Forms.ComboBox
        Me.lblRate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblMethod = New System.Windows.Forms.Label
        Me.cboMethod = New System.Windows.Forms.ComboBox
        Me.lblBank = New System.Windows.Forms.Label
        Me.cboBank = New System.Windows.Forms.ComboBox
        Me.lblDocum = New System.Windows.Forms.Label
        Me.txtDocum = New System.Windows.Forms.TextBox
        Me.lblObs = New System.Windows.Forms.Label
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(12, 17)
        Me.lblClient.Size = New System.Drawing.Size(110, 17)
        Me.lblClient.Text = "Client"
        Me.lblClient.Name = "lblClient"
        Me.lblClient.TabIndex = 0
        '
        'cboClient
        '
        Me.cboClient.Location = New System.Drawing.Point(130, 14)
        Me.cboClient.Size = New System.Drawing.Size(320, 22)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 49)
        Me.lblDate.Size = New System.Drawing.Size(110, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 2
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 46)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 3
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(12, 81)
        Me.lblValue.Size = New System.Drawing.Size(110, 17)
        Me.lblValue.Text = "Amount"
        Me.lblValue.Name = "lblValue"
        Me.lblValue.TabIndex = 4
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(130, 78)
        Me.txtValue.Size = New System.Drawing.Size(110, 22)
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValue.Name = "txtValue"
        Me.txtValue.TabIndex = 5
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(250, 78)
        Me.cboCurrency.Size = New System.Drawing.Size(60, 22)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.TabIndex = 6
        '
        'lblRate
        '
        Me.lblRate.Location = New System.Drawing.Point(318, 81)
        Me.lblRate.Size = New System.Drawing.Size(40, 17)
        Me.lblRate.Text = "Rate"
        Me.lblRate.Name = "lblRate"
        Me.lblRate.TabIndex = 7
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(360, 78)
        Me.txtRate.Size = New System.Drawing.Size(90, 22)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.TabIndex = 8
        '
        'lblMethod
        '
        Me.lblMethod.Location = New System.Drawing.Point(12, 113)
        Me.lblMethod.Size = New System.Drawing.Size(110, 17)
        Me.lblMethod.Text = "Method"
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.TabIndex = 9
        '
        'cboMethod
        '
        Me.cboMethod.Location = New System.Drawing.Point(130, 110)
        Me.cboMethod.Size = New System.Drawing.Size(320, 22)
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.TabIndex = 10
        '
        'lblBank
        '
        Me.lblBank.Location = New System.Drawing.Point(12, 145)
        Me.lblBank.Size = New System.Drawing.Size(110, 17)
        Me.lblBank.Text = "Bank"
        Me.lblBank.Name = "lblBank"
        Me.lblBank.TabIndex = 11
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 142)
        Me.cboBank.Size = New System.Drawing.Size(320, 22)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.TabIndex = 12
        '
        'lblDocum
        '
        Me.lblDocum.Location = New System.Drawing.Point(12, 177)
        Me.lblDocum.Size = New System.Drawing.Size(110, 17)
        Me.lblDocum.Text = "Cheque / document"
        Me.lblDocum.Name = "lblDocum"
        Me.lblDocum.TabIndex = 13
        '
        'txtDocum
        '
        Me.txtDocum.Location = New System.Drawing.Point(130, 174)
        Me.txtDocum.Size = New System.Drawing.Size(110, 22)
        Me.txtDocum.MaxLength = 8
        Me.txtDocum.Name = "txtDocum"
        Me.txtDocum.TabIndex = 14
        '
        'lblObs
        '
        Me.lblObs.Location = New System.Drawing.Point(12, 209)
        Me.lblObs.Size = New System.Drawing.Size(110, 17)
        Me.lblObs.Text = "Remarks"
        Me.lblObs.Name = "lblObs"
        Me.lblObs.TabIndex = 15
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(130, 206)
        Me.txtObs.Size = New System.Drawing.Size(320, 50)
        Me.txtObs.Multiline = True
        Me.txtObs.MaxLength = 120
        Me.txtObs.Name = "txtObs"
        Me.txtObs.TabIndex = 16
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(266, 290)
        Me.btnSave.Size = New System.Drawing.Size(88, 28)
        Me.btnSave.Text = "Save"
        Me.btnSave.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.TabIndex = 17
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(362, 290)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 18
        '
        'PCF530_Recibo_Provisório
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 330)
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblClient, Me.cboClient, Me.lblDate, Me.dtpDate, Me.lblValue, Me.txtValue, Me.cboCurrency, Me.lblRate, Me.txtRate, Me.lblMethod, Me.cboMethod, Me.lblBank, Me.cboBank, Me.lblDocum, Me.txtDocum, Me.lblObs, Me.txtObs, Me.btnSave, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF530_Recibo_Provisório"
        Me.Text = "Provisional Receipt"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents cboCurrency As System.Windows.Forms.ComboBox
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblMethod As System.Windows.Forms.Label
    Friend WithEvents cboMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblBank As System.Windows.Forms.Label
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblDocum As System.Windows.Forms.Label
    Friend WithEvents txtDocum As System.Windows.Forms.TextBox
    Friend WithEvents lblObs As System.Windows.Forms.Label
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
