<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Novo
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lFam = New System.Windows.Forms.Label()
        Me.sFam = New System.Windows.Forms.ComboBox()
        Me.lProduct = New System.Windows.Forms.Label()
        Me.sProduct = New System.Windows.Forms.TextBox()
        Me.lName = New System.Windows.Forms.Label()
        Me.sName = New System.Windows.Forms.TextBox()
        Me.lNameEng = New System.Windows.Forms.Label()
        Me.sNameEng = New System.Windows.Forms.TextBox()
        Me.lRef = New System.Windows.Forms.Label()
        Me.sRef = New System.Windows.Forms.TextBox()
        Me.lRefGen = New System.Windows.Forms.Label()
        Me.sRefGen = New System.Windows.Forms.TextBox()
        Me.lBarras = New System.Windows.Forms.Label()
        Me.sBarras = New System.Windows.Forms.TextBox()
        Me.lUn = New System.Windows.Forms.Label()
        Me.sUn = New System.Windows.Forms.ComboBox()
        Me.lMatSer = New System.Windows.Forms.Label()
        Me.sMatSer = New System.Windows.Forms.ComboBox()
        Me.lIVA = New System.Windows.Forms.Label()
        Me.sIVA = New System.Windows.Forms.ComboBox()
        Me.lVen1E = New System.Windows.Forms.Label()
        Me.sVen1E = New System.Windows.Forms.TextBox()
        Me.lCusto = New System.Windows.Forms.Label()
        Me.sCusto = New System.Windows.Forms.TextBox()
        Me.lStkMin = New System.Windows.Forms.Label()
        Me.sStkMin = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lFam
        '
        Me.lFam.AutoSize = False
        Me.lFam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lFam.Location = New System.Drawing.Point(12, 12)
        Me.lFam.Name = "lFam"
        Me.lFam.Size = New System.Drawing.Size(130, 20)
        Me.lFam.TabIndex = 0
        Me.lFam.Text = "Family"
        '
        'sFam
        '
        Me.sFam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sFam.Location = New System.Drawing.Point(150, 12)
        Me.sFam.Name = "sFam"
        Me.sFam.Size = New System.Drawing.Size(280, 20)
        Me.sFam.TabIndex = 1
        '
        'lProduct
        '
        Me.lProduct.AutoSize = False
        Me.lProduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lProduct.Location = New System.Drawing.Point(12, 38)
        Me.lProduct.Name = "lProduct"
        Me.lProduct.Size = New System.Drawing.Size(130, 20)
        Me.lProduct.TabIndex = 2
        Me.lProduct.Text = "Product Code"
        '
        'sProduct
        '
        Me.sProduct.MaxLength = 12
        Me.sProduct.Location = New System.Drawing.Point(150, 38)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.Size = New System.Drawing.Size(120, 20)
        Me.sProduct.TabIndex = 3
        '
        'lName
        '
        Me.lName.AutoSize = False
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lName.Location = New System.Drawing.Point(12, 64)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(130, 20)
        Me.lName.TabIndex = 4
        Me.lName.Text = "Description"
        '
        'sName
        '
        Me.sName.MaxLength = 35
        Me.sName.Location = New System.Drawing.Point(150, 64)
        Me.sName.Name = "sName"
        Me.sName.Size = New System.Drawing.Size(280, 20)
        Me.sName.TabIndex = 5
        '
        'lNameEng
        '
        Me.lNameEng.AutoSize = False
        Me.lNameEng.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lNameEng.Location = New System.Drawing.Point(12, 90)
        Me.lNameEng.Name = "lNameEng"
        Me.lNameEng.Size = New System.Drawing.Size(130, 20)
        Me.lNameEng.TabIndex = 6
        Me.lNameEng.Text = "Description (English)"
        '
        'sNameEng
        '
        Me.sNameEng.MaxLength = 40
        Me.sNameEng.Location = New System.Drawing.Point(150, 90)
        Me.sNameEng.Name = "sNameEng"
        Me.sNameEng.Size = New System.Drawing.Size(280, 20)
        Me.sNameEng.TabIndex = 7
        '
        'lRef
        '
        Me.lRef.AutoSize = False
        Me.lRef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lRef.Location = New System.Drawing.Point(12, 116)
        Me.lRef.Name = "lRef"
        Me.lRef.Size = New System.Drawing.Size(130, 20)
        Me.lRef.TabIndex = 8
        Me.lRef.Text = "Supplier Reference"
        '
        'sRef
        '
        Me.sRef.MaxLength = 15
        Me.sRef.Location = New System.Drawing.Point(150, 116)
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(160, 20)
        Me.sRef.TabIndex = 9
        '
        'lRefGen
        '
        Me.lRefGen.AutoSize = False
        Me.lRefGen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lRefGen.Location = New System.Drawing.Point(12, 142)
        Me.lRefGen.Name = "lRefGen"
        Me.lRefGen.Size = New System.Drawing.Size(130, 20)
        Me.lRefGen.TabIndex = 10
        Me.lRefGen.Text = "Generic Reference"
        '
        'sRefGen
        '
        Me.sRefGen.MaxLength = 12
        Me.sRefGen.Location = New System.Drawing.Point(150, 142)
        Me.sRefGen.Name = "sRefGen"
        Me.sRefGen.Size = New System.Drawing.Size(120, 20)
        Me.sRefGen.TabIndex = 11
        '
        'lBarras
        '
        Me.lBarras.AutoSize = False
        Me.lBarras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lBarras.Location = New System.Drawing.Point(12, 168)
        Me.lBarras.Name = "lBarras"
        Me.lBarras.Size = New System.Drawing.Size(130, 20)
        Me.lBarras.TabIndex = 12
        Me.lBarras.Text = "Bar Code"
        '
        'sBarras
        '
        Me.sBarras.MaxLength = 13
        Me.sBarras.Location = New System.Drawing.Point(150, 168)
        Me.sBarras.Name = "sBarras"
        Me.sBarras.Size = New System.Drawing.Size(120, 20)
        Me.sBarras.TabIndex = 13
        '
        'lUn
        '
        Me.lUn.AutoSize = False
        Me.lUn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lUn.Location = New System.Drawing.Point(12, 194)
        Me.lUn.Name = "lUn"
        Me.lUn.Size = New System.Drawing.Size(130, 20)
        Me.lUn.TabIndex = 14
        Me.lUn.Text = "Unit"
        '
        'sUn
        '
        Me.sUn.Location = New System.Drawing.Point(150, 194)
        Me.sUn.Name = "sUn"
        Me.sUn.Size = New System.Drawing.Size(80, 20)
        Me.sUn.TabIndex = 15
        '
        'lMatSer
        '
        Me.lMatSer.AutoSize = False
        Me.lMatSer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lMatSer.Location = New System.Drawing.Point(12, 220)
        Me.lMatSer.Name = "lMatSer"
        Me.lMatSer.Size = New System.Drawing.Size(130, 20)
        Me.lMatSer.TabIndex = 16
        Me.lMatSer.Text = "Type"
        '
        'sMatSer
        '
        Me.sMatSer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sMatSer.Location = New System.Drawing.Point(150, 220)
        Me.sMatSer.Name = "sMatSer"
        Me.sMatSer.Size = New System.Drawing.Size(160, 20)
        Me.sMatSer.TabIndex = 17
        '
        'lIVA
        '
        Me.lIVA.AutoSize = False
        Me.lIVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lIVA.Location = New System.Drawing.Point(12, 246)
        Me.lIVA.Name = "lIVA"
        Me.lIVA.Size = New System.Drawing.Size(130, 20)
        Me.lIVA.TabIndex = 18
        Me.lIVA.Text = "VAT Rate %"
        '
        'sIVA
        '
        Me.sIVA.Location = New System.Drawing.Point(150, 246)
        Me.sIVA.Name = "sIVA"
        Me.sIVA.Size = New System.Drawing.Size(80, 20)
        Me.sIVA.TabIndex = 19
        '
        'lVen1E
        '
        Me.lVen1E.AutoSize = False
        Me.lVen1E.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lVen1E.Location = New System.Drawing.Point(12, 272)
        Me.lVen1E.Name = "lVen1E"
        Me.lVen1E.Size = New System.Drawing.Size(130, 20)
        Me.lVen1E.TabIndex = 20
        Me.lVen1E.Text = "Sale Price 1"
        '
        'sVen1E
        '
        Me.sVen1E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sVen1E.Location = New System.Drawing.Point(150, 272)
        Me.sVen1E.Name = "sVen1E"
        Me.sVen1E.Size = New System.Drawing.Size(100, 20)
        Me.sVen1E.TabIndex = 21
        '
        'lCusto
        '
        Me.lCusto.AutoSize = False
        Me.lCusto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lCusto.Location = New System.Drawing.Point(12, 298)
        Me.lCusto.Name = "lCusto"
        Me.lCusto.Size = New System.Drawing.Size(130, 20)
        Me.lCusto.TabIndex = 22
        Me.lCusto.Text = "Cost Price"
        '
        'sCusto
        '
        Me.sCusto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sCusto.Location = New System.Drawing.Point(150, 298)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.Size = New System.Drawing.Size(100, 20)
        Me.sCusto.TabIndex = 23
        '
        'lStkMin
        '
        Me.lStkMin.AutoSize = False
        Me.lStkMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lStkMin.Location = New System.Drawing.Point(12, 324)
        Me.lStkMin.Name = "lStkMin"
        Me.lStkMin.Size = New System.Drawing.Size(130, 20)
        Me.lStkMin.TabIndex = 24
        Me.lStkMin.Text = "Minimum Stock"
        '
        'sStkMin
        '
        Me.sStkMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.sStkMin.Location = New System.Drawing.Point(150, 324)
        Me.sStkMin.Name = "sStkMin"
        Me.sStkMin.Size = New System.Drawing.Size(100, 20)
        Me.sStkMin.TabIndex = 25
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(150, 360)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 28)
        Me.btnSave.TabIndex = 26
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(330, 360)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(100, 28)
        Me.btnReturn.TabIndex = 27
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFPRO_Novo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnReturn
        Me.ClientSize = New System.Drawing.Size(450, 400)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.sStkMin)
        Me.Controls.Add(Me.lStkMin)
        Me.Controls.Add(Me.sCusto)
        Me.Controls.Add(Me.lCusto)
        Me.Controls.Add(Me.sVen1E)
        Me.Controls.Add(Me.lVen1E)
        Me.Controls.Add(Me.sIVA)
        Me.Controls.Add(Me.lIVA)
        Me.Controls.Add(Me.sMatSer)
        Me.Controls.Add(Me.lMatSer)
        Me.Controls.Add(Me.sUn)
        Me.Controls.Add(Me.lUn)
        Me.Controls.Add(Me.sBarras)
        Me.Controls.Add(Me.lBarras)
        Me.Controls.Add(Me.sRefGen)
        Me.Controls.Add(Me.lRefGen)
        Me.Controls.Add(Me.sRef)
        Me.Controls.Add(Me.lRef)
        Me.Controls.Add(Me.sNameEng)
        Me.Controls.Add(Me.lNameEng)
        Me.Controls.Add(Me.sName)
        Me.Controls.Add(Me.lName)
        Me.Controls.Add(Me.sProduct)
        Me.Controls.Add(Me.lProduct)
        Me.Controls.Add(Me.sFam)
        Me.Controls.Add(Me.lFam)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Novo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - New Product"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lFam As System.Windows.Forms.Label
    Friend WithEvents sFam As System.Windows.Forms.ComboBox
    Friend WithEvents lProduct As System.Windows.Forms.Label
    Friend WithEvents sProduct As System.Windows.Forms.TextBox
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents sName As System.Windows.Forms.TextBox
    Friend WithEvents lNameEng As System.Windows.Forms.Label
    Friend WithEvents sNameEng As System.Windows.Forms.TextBox
    Friend WithEvents lRef As System.Windows.Forms.Label
    Friend WithEvents sRef As System.Windows.Forms.TextBox
    Friend WithEvents lRefGen As System.Windows.Forms.Label
    Friend WithEvents sRefGen As System.Windows.Forms.TextBox
    Friend WithEvents lBarras As System.Windows.Forms.Label
    Friend WithEvents sBarras As System.Windows.Forms.TextBox
    Friend WithEvents lUn As System.Windows.Forms.Label
    Friend WithEvents sUn As System.Windows.Forms.ComboBox
    Friend WithEvents lMatSer As System.Windows.Forms.Label
    Friend WithEvents sMatSer As System.Windows.Forms.ComboBox
    Friend WithEvents lIVA As System.Windows.Forms.Label
    Friend WithEvents sIVA As System.Windows.Forms.ComboBox
    Friend WithEvents lVen1E As System.Windows.Forms.Label
    Friend WithEvents sVen1E As System.Windows.Forms.TextBox
    Friend WithEvents lCusto As System.Windows.Forms.Label
    Friend WithEvents sCusto As System.Windows.Forms.TextBox
    Friend WithEvents lStkMin As System.Windows.Forms.Label
    Friend WithEvents sStkMin As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
