<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK23_ListItems
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lTitle = New System.Windows.Forms.Label()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.sTotals = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.eProduct = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.eDesc1 = New System.Windows.Forms.TextBox()
        Me.eDesc2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.eQuant = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.eUn = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.eUnit = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.eCusto = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.eDesct1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.eDesct2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.eDesct3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.eDesct4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.eIva = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.eObsExt = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnSaveLine = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnHeader = New System.Windows.Forms.Button()
        Me.btnSheet = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lTitle.Location = New System.Drawing.Point(12, 10)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(900, 20)
        Me.lTitle.TabIndex = 0
        Me.lTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lTitle.Text = "Quotation"
        Me.Grid1.Location = New System.Drawing.Point(12, 38)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(960, 330)
        Me.Grid1.TabIndex = 1
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid1.MultiSelect = False
        Me.Grid1.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.sTotals.Location = New System.Drawing.Point(12, 376)
        Me.sTotals.Name = "sTotals"
        Me.sTotals.Size = New System.Drawing.Size(960, 20)
        Me.sTotals.TabIndex = 2
        Me.sTotals.Text = ""
        Me.Label1.Location = New System.Drawing.Point(12, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Line"
        Me.eProduct.Location = New System.Drawing.Point(95, 404)
        Me.eProduct.Name = "eProduct"
        Me.eProduct.Size = New System.Drawing.Size(170, 20)
        Me.eProduct.TabIndex = 4
        Me.eProduct.ReadOnly = True
        Me.Label2.Location = New System.Drawing.Point(280, 407)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Description"
        Me.eDesc1.Location = New System.Drawing.Point(365, 404)
        Me.eDesc1.Name = "eDesc1"
        Me.eDesc1.Size = New System.Drawing.Size(300, 20)
        Me.eDesc1.TabIndex = 6
        Me.eDesc2.Location = New System.Drawing.Point(670, 404)
        Me.eDesc2.Name = "eDesc2"
        Me.eDesc2.Size = New System.Drawing.Size(300, 20)
        Me.eDesc2.TabIndex = 7
        Me.Label3.Location = New System.Drawing.Point(12, 435)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Quantity"
        Me.eQuant.Location = New System.Drawing.Point(95, 432)
        Me.eQuant.Name = "eQuant"
        Me.eQuant.Size = New System.Drawing.Size(95, 20)
        Me.eQuant.TabIndex = 9
        Me.Label4.Location = New System.Drawing.Point(204, 435)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Unit"
        Me.eUn.Location = New System.Drawing.Point(287, 432)
        Me.eUn.Name = "eUn"
        Me.eUn.Size = New System.Drawing.Size(95, 20)
        Me.eUn.TabIndex = 11
        Me.Label5.Location = New System.Drawing.Point(396, 435)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Unit price"
        Me.eUnit.Location = New System.Drawing.Point(479, 432)
        Me.eUnit.Name = "eUnit"
        Me.eUnit.Size = New System.Drawing.Size(95, 20)
        Me.eUnit.TabIndex = 13
        Me.Label6.Location = New System.Drawing.Point(588, 435)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Cost"
        Me.eCusto.Location = New System.Drawing.Point(671, 432)
        Me.eCusto.Name = "eCusto"
        Me.eCusto.Size = New System.Drawing.Size(95, 20)
        Me.eCusto.TabIndex = 15
        Me.Label7.Location = New System.Drawing.Point(780, 435)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Disc 1 %"
        Me.eDesct1.Location = New System.Drawing.Point(863, 432)
        Me.eDesct1.Name = "eDesct1"
        Me.eDesct1.Size = New System.Drawing.Size(95, 20)
        Me.eDesct1.TabIndex = 17
        Me.Label8.Location = New System.Drawing.Point(12, 463)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Disc 2 %"
        Me.eDesct2.Location = New System.Drawing.Point(95, 460)
        Me.eDesct2.Name = "eDesct2"
        Me.eDesct2.Size = New System.Drawing.Size(95, 20)
        Me.eDesct2.TabIndex = 19
        Me.Label9.Location = New System.Drawing.Point(204, 463)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Disc 3 %"
        Me.eDesct3.Location = New System.Drawing.Point(287, 460)
        Me.eDesct3.Name = "eDesct3"
        Me.eDesct3.Size = New System.Drawing.Size(95, 20)
        Me.eDesct3.TabIndex = 21
        Me.Label10.Location = New System.Drawing.Point(396, 463)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 20)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Disc 4 %"
        Me.eDesct4.Location = New System.Drawing.Point(479, 460)
        Me.eDesct4.Name = "eDesct4"
        Me.eDesct4.Size = New System.Drawing.Size(95, 20)
        Me.eDesct4.TabIndex = 23
        Me.Label11.Location = New System.Drawing.Point(588, 463)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "VAT %"
        Me.eIva.Location = New System.Drawing.Point(671, 460)
        Me.eIva.Name = "eIva"
        Me.eIva.Size = New System.Drawing.Size(95, 20)
        Me.eIva.TabIndex = 25
        Me.Label12.Location = New System.Drawing.Point(12, 491)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Remarks"
        Me.eObsExt.Location = New System.Drawing.Point(95, 488)
        Me.eObsExt.Name = "eObsExt"
        Me.eObsExt.Size = New System.Drawing.Size(875, 20)
        Me.eObsExt.TabIndex = 27
        Me.btnAdd.Location = New System.Drawing.Point(12, 524)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(95, 28)
        Me.btnAdd.TabIndex = 28
        Me.btnAdd.Text = "Add"
        Me.btnSaveLine.Location = New System.Drawing.Point(112, 524)
        Me.btnSaveLine.Name = "btnSaveLine"
        Me.btnSaveLine.Size = New System.Drawing.Size(95, 28)
        Me.btnSaveLine.TabIndex = 29
        Me.btnSaveLine.Text = "Save Line"
        Me.btnDelete.Location = New System.Drawing.Point(212, 524)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(95, 28)
        Me.btnDelete.TabIndex = 30
        Me.btnDelete.Text = "Delete"
        Me.btnHeader.Location = New System.Drawing.Point(312, 524)
        Me.btnHeader.Name = "btnHeader"
        Me.btnHeader.Size = New System.Drawing.Size(95, 28)
        Me.btnHeader.TabIndex = 31
        Me.btnHeader.Text = "Header"
        Me.btnSheet.Location = New System.Drawing.Point(412, 524)
        Me.btnSheet.Name = "btnSheet"
        Me.btnSheet.Size = New System.Drawing.Size(95, 28)
        Me.btnSheet.TabIndex = 32
        Me.btnSheet.Text = "Spreadsheet"
        Me.btnReturn.Location = New System.Drawing.Point(877, 524)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(95, 28)
        Me.btnReturn.TabIndex = 33
        Me.btnReturn.Text = "Return"
        '
        'PCFK23_ListItems
        '
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(984, 564)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lTitle, Me.Grid1, Me.sTotals, Me.Label1, Me.eProduct, Me.Label2, Me.eDesc1, Me.eDesc2, Me.Label3, Me.eQuant, Me.Label4, Me.eUn, Me.Label5, Me.eUnit, Me.Label6, Me.eCusto, Me.Label7, Me.eDesct1, Me.Label8, Me.eDesct2, Me.Label9, Me.eDesct3, Me.Label10, Me.eDesct4, Me.Label11, Me.eIva, Me.Label12, Me.eObsExt, Me.btnAdd, Me.btnSaveLine, Me.btnDelete, Me.btnHeader, Me.btnSheet, Me.btnReturn})
        Me.KeyPreview = True
        Me.Name = "PCFK23_ListItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Quotation Items"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents sTotals As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents eProduct As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents eDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents eDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents eQuant As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents eUn As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents eUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents eCusto As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents eDesct1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents eDesct2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents eDesct3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents eDesct4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents eIva As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents eObsExt As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSaveLine As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnHeader As System.Windows.Forms.Button
    Friend WithEvents btnSheet As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
