<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF11_Nova_Encomenda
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
        Me.lblPrazo = New System.Windows.Forms.Label
        Me.txtPrazo = New System.Windows.Forms.TextBox
        Me.lblPrevista = New System.Windows.Forms.Label
        Me.dtpPrevista = New System.Windows.Forms.DateTimePicker
        Me.lblMoeda = New System.Windows.Forms.Label
        Me.txtMoeda = New System.Windows.Forms.TextBox
        Me.lblCambio = New System.Windows.Forms.Label
        Me.txtCambio = New System.Windows.Forms.TextBox
        Me.lblEncNum = New System.Windows.Forms.Label
        Me.txtEncNum = New System.Windows.Forms.TextBox
        Me.lblLocal = New System.Windows.Forms.Label
        Me.txtLocal = New System.Windows.Forms.TextBox
        Me.lblObs = New System.Windows.Forms.Label
        Me.txtObs = New System.Windows.Forms.TextBox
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
        Me.lblNumber.Text = "Order No."
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.TabIndex = 2
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(130, 42)
        Me.txtNumber.Size = New System.Drawing.Size(90, 22)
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
        'lblPrazo
        '
        Me.lblPrazo.Location = New System.Drawing.Point(12, 101)
        Me.lblPrazo.Size = New System.Drawing.Size(115, 17)
        Me.lblPrazo.Text = "Lead time (days)"
        Me.lblPrazo.Name = "lblPrazo"
        Me.lblPrazo.TabIndex = 6
        '
        'txtPrazo
        '
        Me.txtPrazo.Location = New System.Drawing.Point(130, 98)
        Me.txtPrazo.Size = New System.Drawing.Size(60, 22)
        Me.txtPrazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrazo.Name = "txtPrazo"
        Me.txtPrazo.TabIndex = 7
        '
        'lblPrevista
        '
        Me.lblPrevista.Location = New System.Drawing.Point(12, 129)
        Me.lblPrevista.Size = New System.Drawing.Size(115, 17)
        Me.lblPrevista.Text = "Expected"
        Me.lblPrevista.Name = "lblPrevista"
        Me.lblPrevista.TabIndex = 8
        '
        'dtpPrevista
        '
        Me.dtpPrevista.Location = New System.Drawing.Point(130, 126)
        Me.dtpPrevista.Size = New System.Drawing.Size(110, 22)
        Me.dtpPrevista.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpPrevista.Name = "dtpPrevista"
        Me.dtpPrevista.TabIndex = 9
        '
        'lblMoeda
        '
        Me.lblMoeda.Location = New System.Drawing.Point(12, 157)
        Me.lblMoeda.Size = New System.Drawing.Size(115, 17)
        Me.lblMoeda.Text = "Currency"
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.TabIndex = 10
        '
        'txtMoeda
        '
        Me.txtMoeda.Location = New System.Drawing.Point(130, 154)
        Me.txtMoeda.Size = New System.Drawing.Size(60, 22)
        Me.txtMoeda.Name = "txtMoeda"
        Me.txtMoeda.TabIndex = 11
        '
        'lblCambio
        '
        Me.lblCambio.Location = New System.Drawing.Point(12, 185)
        Me.lblCambio.Size = New System.Drawing.Size(115, 17)
        Me.lblCambio.Text = "Exchange rate"
        Me.lblCambio.Name = "lblCambio"
        Me.lblCambio.TabIndex = 12
        '
        'txtCambio
        '
        Me.txtCambio.Location = New System.Drawing.Point(130, 182)
        Me.txtCambio.Size = New System.Drawing.Size(100, 22)
        Me.txtCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCambio.Name = "txtCambio"
        Me.txtCambio.TabIndex = 13
        '
        'lblEncNum
        '
        Me.lblEncNum.Location = New System.Drawing.Point(12, 213)
        Me.lblEncNum.Size = New System.Drawing.Size(115, 17)
        Me.lblEncNum.Text = "Supplier ref."
        Me.lblEncNum.Name = "lblEncNum"
        Me.lblEncNum.TabIndex = 14
        '
        'txtEncNum
        '
        Me.txtEncNum.Location = New System.Drawing.Point(130, 210)
        Me.txtEncNum.Size = New System.Drawing.Size(150, 22)
        Me.txtEncNum.Name = "txtEncNum"
        Me.txtEncNum.TabIndex = 15
        '
        'lblLocal
        '
        Me.lblLocal.Location = New System.Drawing.Point(12, 241)
        Me.lblLocal.Size = New System.Drawing.Size(115, 17)
        Me.lblLocal.Text = "Warehouse"
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.TabIndex = 16
        '
        'txtLocal
        '
        Me.txtLocal.Location = New System.Drawing.Point(130, 238)
        Me.txtLocal.Size = New System.Drawing.Size(40, 22)
        Me.txtLocal.Name = "txtLocal"
        Me.txtLocal.TabIndex = 17
        '
        'lblObs
        '
        Me.lblObs.Location = New System.Drawing.Point(12, 269)
        Me.lblObs.Size = New System.Drawing.Size(115, 17)
        Me.lblObs.Text = "Notes"
        Me.lblObs.Name = "lblObs"
        Me.lblObs.TabIndex = 18
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(130, 266)
        Me.txtObs.Size = New System.Drawing.Size(310, 22)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.TabIndex = 19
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
        'PCFF11_Nova_Encomenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 380)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSupplier, Me.cboSupplier, Me.lblNumber, Me.txtNumber, Me.lblDate, Me.dtpDate, Me.lblPrazo, Me.txtPrazo, Me.lblPrevista, Me.dtpPrevista, Me.lblMoeda, Me.txtMoeda, Me.lblCambio, Me.txtCambio, Me.lblEncNum, Me.txtEncNum, Me.lblLocal, Me.txtLocal, Me.lblObs, Me.txtObs, Me.btnItems, Me.btnOK, Me.btnCancel})
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PCFF11_Nova_Encomenda"
        Me.Text = "Supplier Order"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblSupplier As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPrazo As System.Windows.Forms.Label
    Friend WithEvents txtPrazo As System.Windows.Forms.TextBox
    Friend WithEvents lblPrevista As System.Windows.Forms.Label
    Friend WithEvents dtpPrevista As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents txtMoeda As System.Windows.Forms.TextBox
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents txtCambio As System.Windows.Forms.TextBox
    Friend WithEvents lblEncNum As System.Windows.Forms.Label
    Friend WithEvents txtEncNum As System.Windows.Forms.TextBox
    Friend WithEvents lblLocal As System.Windows.Forms.Label
    Friend WithEvents txtLocal As System.Windows.Forms.TextBox
    Friend WithEvents lblObs As System.Windows.Forms.Label
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents btnItems As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
