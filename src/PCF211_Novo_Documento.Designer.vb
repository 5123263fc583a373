<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF211_Novo_Documento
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
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.lblNumber = New System.Windows.Forms.Label
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblMoeda = New System.Windows.Forms.Label
        Me.txtMoeda = New System.Windows.Forms.TextBox
        Me.lblCambio = New System.Windows.Forms.Label
        Me.txtCambio = New System.Windows.Forms.TextBox
        Me.lblConta = New System.Windows.Forms.Label
        Me.txtConta = New System.Windows.Forms.TextBox
        Me.lblGuia = New System.Windows.Forms.Label
        Me.txtGuia = New System.Windows.Forms.TextBox
        Me.lblDiv = New System.Windows.Forms.Label
        Me.txtDiv = New System.Windows.Forms.TextBox
        Me.lblInsur = New System.Windows.Forms.Label
        Me.txtInsur = New System.Windows.Forms.TextBox
        Me.lblClass = New System.Windows.Forms.Label
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.btnItems = New System.Windows.Forms.Button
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
        'cboSupplier
        '
        Me.cboSupplier.Location = New System.Drawing.Point(130, 14)
        Me.cboSupplier.Size = New System.Drawing.Size(310, 22)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.TabIndex = 1
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(12, 45)
        Me.lblNumber.Size = New System.Drawing.Size(115, 17)
        Me.lblNumber.Text = "Document No."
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
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 73)
        Me.lblDate.Size = New System.Drawing.Size(115, 17)
        Me.lblDate.Text = "Date"
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 4
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(130, 70)
        Me.dtpDate.Size = New System.Drawing.Size(110, 22)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.TabIndex = 5
        '
        'lblMoeda
        '
        Me.lblMoeda.Location = New System.Drawing.Point(12, 101)
        Me.lblMoeda.Size = New System.Drawing.Size(115, 17)
        Me.lblMoeda.Text = "Currency"
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.TabIndex = 6
        '
        'txtMoeda
        '
        Me.txtMoeda.Location = New System.Drawing.Point(130, 98)
        Me.txtMoeda.Size = New System.Drawing.Size(60, 22)
        Me.txtMoeda.Name = "txtMoeda"
        Me.txtMoeda.TabIndex = 7
        '
        'lblCambio
        '
        Me.lblCambio.Location = New System.Drawing.Point(12, 129)
        Me.lblCambio.Size = New System.Drawing.Size(115, 17)
        Me.lblCambio.Text = "Exchange rate"
        Me.lblCambio.Name = "lblCambio"
        Me.lblCambio.TabIndex = 8
        '
        'txtCambio
        '
        Me.txtCambio.Location = New System.Drawing.Point(130, 126)
        Me.txtCambio.Size = New System.Drawing.Size(100, 22)
        Me.txtCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCambio.Name = "txtCambio"
        Me.txtCambio.TabIndex = 9
        '
        'lblConta
        '
        Me.lblConta.Location = New System.Drawing.Point(12, 157)
        Me.lblConta.Size = New System.Drawing.Size(115, 17)
        Me.lblConta.Text = "Account"
        Me.lblConta.Name = "lblConta"
        Me.lblConta.TabIndex = 10
        '
        'txtConta
        '
        Me.txtConta.Location = New System.Drawing.Point(130, 154)
        Me.txtConta.Size = New System.Drawing.Size(120, 22)
        Me.txtConta.Name = "txtConta"
        Me.txtConta.TabIndex = 11
        '
        'lblGuia
        '
        Me.lblGuia.Location = New System.Drawing.Point(12, 185)
        Me.lblGuia.Size = New System.Drawing.Size(115, 17)
        Me.lblGuia.Text = "Delivery note"
        Me.lblGuia.Name = "lblGuia"
        Me.lblGuia.TabIndex = 12
        '
        'txtGuia
        '
        Me.txtGuia.Location = New System.Drawing.Point(130, 182)
        Me.txtGuia.Size = New System.Drawing.Size(120, 22)
        Me.txtGuia.Name = "txtGuia"
        Me.txtGuia.TabIndex = 13
        '
        'lblDiv
        '
        Me.lblDiv.Location = New System.Drawing.Point(12, 213)
        Me.lblDiv.Size = New System.Drawing.Size(115, 17)
        Me.lblDiv.Text = "Expenses"
        Me.lblDiv.Name = "lblDiv"
        Me.lblDiv.TabIndex = 14
        '
        'txtDiv
        '
        Me.txtDiv.Location = New System.Drawing.Point(130, 210)
        Me.txtDiv.Size = New System.Drawing.Size(100, 22)
        Me.txtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiv.Name = "txtDiv"
        Me.txtDiv.TabIndex = 15
        '
        'lblInsur
        '
        Me.lblInsur.Location = New System.Drawing.Point(12, 241)
        Me.lblInsur.Size = New System.Drawing.Size(115, 17)
        Me.lblInsur.Text = "Insurance"
        Me.lblInsur.Name = "lblInsur"
        Me.lblInsur.TabIndex = 16
        '
        'txtInsur
        '
        Me.txtInsur.Location = New System.Drawing.Point(130, 238)
        Me.txtInsur.Size = New System.Drawing.Size(100, 22)
        Me.txtInsur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInsur.Name = "txtInsur"
        Me.txtInsur.TabIndex = 17
        '
        'lblClass
        '
        Me.lblClass.Location = New System.Drawing.Point(12, 269)
        Me.lblClass.Size = New System.Drawing.Size(115, 17)
        Me.lblClass.Text = "Class"
        Me.lblClass.Name = "lblClass"
        Me.lblClass.TabIndex = 18
        '
        'txtClass
        '
        Me.txtClass.Location = New System.Drawing.Point(130, 266)
        Me.txtClass.Size = New System.Drawing.Size(40, 22)
        Me.txtClass.Name = "txtClass"
        Me.txtClass.TabIndex = 19
        '
        'btnItems
        '
        Me.btnItems.Location = New System.Drawing.Point(169, 340)
        Me.btnItems.Size = New System.Drawing.Size(88, 28)
        Me.btnItems.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnItems.Text = "Items"
        Me.btnItems.Name = "btnItems"
        Me.btnItems.TabIndex = 20
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 340)
        Me.btnOK.Size = New System.Drawing.Size(88, 28)
        Me.btnOK.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnOK.Text = "OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 21
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 340)
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 22
        '
        'PCF211_Novo_Documento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 380)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.cboSupplier, Me.lblNumber, Me.txtNumber, Me.lblDate, Me.dtpDate, Me.lblMoeda, Me.txtMoeda, Me.lblCambio, Me.txtCambio, Me.lblConta, Me.txtConta, Me.lblGuia, Me.txtGuia, Me.lblDiv, Me.txtDiv, Me.lblInsur, Me.txtInsur, Me.lblClass, Me.txtClass, Me.btnItems, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCF211_Novo_Documento"
        Me.Text = "Supplier Document"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents txtMoeda As System.Windows.Forms.TextBox
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents txtCambio As System.Windows.Forms.TextBox
    Friend WithEvents lblConta As System.Windows.Forms.Label
    Friend WithEvents txtConta As System.Windows.Forms.TextBox
    Friend WithEvents lblGuia As System.Windows.Forms.Label
    Friend WithEvents txtGuia As System.Windows.Forms.TextBox
    Friend WithEvents lblDiv As System.Windows.Forms.Label
    Friend WithEvents txtDiv As System.Windows.Forms.TextBox
    Friend WithEvents lblInsur As System.Windows.Forms.Label
    Friend WithEvents txtInsur As System.Windows.Forms.TextBox
    Friend WithEvents lblClass As System.Windows.Forms.Label
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents btnItems As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
