<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFFOR_Ficha_Supplier
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lHeader = New System.Windows.Forms.Label()
        Me.lForCode = New System.Windows.Forms.Label()
        Me.sForCode = New System.Windows.Forms.TextBox()
        Me.lForNm = New System.Windows.Forms.Label()
        Me.sForNm = New System.Windows.Forms.TextBox()
        Me.lContact = New System.Windows.Forms.Label()
        Me.sContact = New System.Windows.Forms.TextBox()
        Me.lSin = New System.Windows.Forms.Label()
        Me.sSin = New System.Windows.Forms.TextBox()
        Me.lAddr1 = New System.Windows.Forms.Label()
        Me.sAddr1 = New System.Windows.Forms.TextBox()
        Me.lAddr2 = New System.Windows.Forms.Label()
        Me.sAddr2 = New System.Windows.Forms.TextBox()
        Me.lCity = New System.Windows.Forms.Label()
        Me.sCity = New System.Windows.Forms.TextBox()
        Me.lPostal = New System.Windows.Forms.Label()
        Me.sPostal = New System.Windows.Forms.TextBox()
        Me.lPtlNm = New System.Windows.Forms.Label()
        Me.sPtlNm = New System.Windows.Forms.TextBox()
        Me.lCountry = New System.Windows.Forms.Label()
        Me.sCountry = New System.Windows.Forms.TextBox()
        Me.lPhone = New System.Windows.Forms.Label()
        Me.sPhone = New System.Windows.Forms.TextBox()
        Me.lType = New System.Windows.Forms.Label()
        Me.sType = New System.Windows.Forms.ComboBox()
        Me.lClass = New System.Windows.Forms.Label()
        Me.sClass = New System.Windows.Forms.TextBox()
        Me.lRegion = New System.Windows.Forms.Label()
        Me.sRegion = New System.Windows.Forms.ComboBox()
        Me.lVend = New System.Windows.Forms.Label()
        Me.sVend = New System.Windows.Forms.ComboBox()
        Me.lPlafond = New System.Windows.Forms.Label()
        Me.sPlafond = New System.Windows.Forms.TextBox()
        Me.sActive = New System.Windows.Forms.CheckBox()
        Me.lNotes = New System.Windows.Forms.Label()
        Me.sNotes = New System.Windows.Forms.TextBox()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCC = New System.Windows.Forms.Button()
        Me.btnEnc = New System.Windows.Forms.Button()
        Me.btnFact = New System.Windows.Forms.Button()
        Me.btnTrans = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.Location = New System.Drawing.Point(12, 8)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(696, 22)
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lForCode
        '
        Me.lForCode.Location = New System.Drawing.Point(12, 39)
        Me.lForCode.Name = "lForCode"
        Me.lForCode.Size = New System.Drawing.Size(100, 20)
        Me.lForCode.Text = "Code"
        Me.lForCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sForCode
        '
        Me.sForCode.Location = New System.Drawing.Point(116, 36)
        Me.sForCode.Name = "sForCode"
        Me.sForCode.Size = New System.Drawing.Size(100, 21)
        '
        'lForNm
        '
        Me.lForNm.Location = New System.Drawing.Point(12, 65)
        Me.lForNm.Name = "lForNm"
        Me.lForNm.Size = New System.Drawing.Size(100, 20)
        Me.lForNm.Text = "Name *"
        Me.lForNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sForNm
        '
        Me.sForNm.Location = New System.Drawing.Point(116, 62)
        Me.sForNm.Name = "sForNm"
        Me.sForNm.Size = New System.Drawing.Size(230, 21)
        '
        'lContact
        '
        Me.lContact.Location = New System.Drawing.Point(12, 91)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(100, 20)
        Me.lContact.Text = "Contact"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(116, 88)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(230, 21)
        '
        'lSin
        '
        Me.lSin.Location = New System.Drawing.Point(12, 117)
        Me.lSin.Name = "lSin"
        Me.lSin.Size = New System.Drawing.Size(100, 20)
        Me.lSin.Text = "VAT number"
        Me.lSin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(116, 114)
        Me.sSin.Name = "sSin"
        Me.sSin.Size = New System.Drawing.Size(140, 21)
        '
        'lAddr1
        '
        Me.lAddr1.Location = New System.Drawing.Point(12, 143)
        Me.lAddr1.Name = "lAddr1"
        Me.lAddr1.Size = New System.Drawing.Size(100, 20)
        Me.lAddr1.Text = "Address"
        Me.lAddr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(116, 140)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.Size = New System.Drawing.Size(230, 21)
        '
        'lAddr2
        '
        Me.lAddr2.Location = New System.Drawing.Point(12, 169)
        Me.lAddr2.Name = "lAddr2"
        Me.lAddr2.Size = New System.Drawing.Size(100, 20)
        Me.lAddr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(116, 166)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.Size = New System.Drawing.Size(230, 21)
        '
        'lCity
        '
        Me.lCity.Location = New System.Drawing.Point(12, 195)
        Me.lCity.Name = "lCity"
        Me.lCity.Size = New System.Drawing.Size(100, 20)
        Me.lCity.Text = "City"
        Me.lCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(116, 192)
        Me.sCity.Name = "sCity"
        Me.sCity.Size = New System.Drawing.Size(230, 21)
        '
        'lPostal
        '
        Me.lPostal.Location = New System.Drawing.Point(12, 221)
        Me.lPostal.Name = "lPostal"
        Me.lPostal.Size = New System.Drawing.Size(100, 20)
        Me.lPostal.Text = "Postal code"
        Me.lPostal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(116, 218)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.Size = New System.Drawing.Size(100, 21)
        '
        'lPtlNm
        '
        Me.lPtlNm.Location = New System.Drawing.Point(12, 247)
        Me.lPtlNm.Name = "lPtlNm"
        Me.lPtlNm.Size = New System.Drawing.Size(100, 20)
        Me.lPtlNm.Text = "Postal name"
        Me.lPtlNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(116, 244)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.Size = New System.Drawing.Size(230, 21)
        '
        'lCountry
        '
        Me.lCountry.Location = New System.Drawing.Point(12, 273)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(100, 20)
        Me.lCountry.Text = "Country"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(116, 270)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.Size = New System.Drawing.Size(230, 21)
        '
        'lPhone
        '
        Me.lPhone.Location = New System.Drawing.Point(12, 299)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(100, 20)
        Me.lPhone.Text = "Phone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(116, 296)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(230, 21)
        '
        'lType
        '
        Me.lType.Location = New System.Drawing.Point(370, 39)
        Me.lType.Name = "lType"
        Me.lType.Size = New System.Drawing.Size(100, 20)
        Me.lType.Text = "Type"
        Me.lType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sType.Location = New System.Drawing.Point(474, 36)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(230, 21)
        '
        'lClass
        '
        Me.lClass.Location = New System.Drawing.Point(370, 65)
        Me.lClass.Name = "lClass"
        Me.lClass.Size = New System.Drawing.Size(100, 20)
        Me.lClass.Text = "Class"
        Me.lClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(474, 62)
        Me.sClass.Name = "sClass"
        Me.sClass.Size = New System.Drawing.Size(40, 21)
        '
        'lRegion
        '
        Me.lRegion.Location = New System.Drawing.Point(370, 91)
        Me.lRegion.Name = "lRegion"
        Me.lRegion.Size = New System.Drawing.Size(100, 20)
        Me.lRegion.Text = "Region"
        Me.lRegion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRegion
        '
        Me.sRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sRegion.Location = New System.Drawing.Point(474, 88)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.Size = New System.Drawing.Size(230, 21)
        '
        'lVend
        '
        Me.lVend.Location = New System.Drawing.Point(370, 117)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(100, 20)
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sVend
        '
        Me.sVend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sVend.Location = New System.Drawing.Point(474, 114)
        Me.sVend.Name = "sVend"
        Me.sVend.Size = New System.Drawing.Size(230, 21)
        '
        'lPlafond
        '
        Me.lPlafond.Location = New System.Drawing.Point(370, 143)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(100, 20)
        Me.lPlafond.Text = "Credit limit"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(474, 140)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.Size = New System.Drawing.Size(120, 21)
        '
        'sActive
        '
        Me.sActive.Location = New System.Drawing.Point(474, 168)
        Me.sActive.Name = "sActive"
        Me.sActive.Size = New System.Drawing.Size(100, 22)
        Me.sActive.Text = "Active"
        '
        'lNotes
        '
        Me.lNotes.Location = New System.Drawing.Point(370, 196)
        Me.lNotes.Name = "lNotes"
        Me.lNotes.Size = New System.Drawing.Size(100, 20)
        Me.lNotes.Text = "Notes"
        Me.lNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.Multiline = True
        Me.sNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Location = New System.Drawing.Point(474, 196)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Size = New System.Drawing.Size(230, 120)
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.Location = New System.Drawing.Point(12, 430)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(36, 28)
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(54, 430)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(36, 28)
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCC
        '
        Me.btnCC.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCC.Location = New System.Drawing.Point(96, 430)
        Me.btnCC.Name = "btnCC"
        Me.btnCC.Size = New System.Drawing.Size(80, 28)
        Me.btnCC.Text = "&Account"
        Me.btnCC.UseVisualStyleBackColor = True
        '
        'btnEnc
        '
        Me.btnEnc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEnc.Location = New System.Drawing.Point(182, 430)
        Me.btnEnc.Name = "btnEnc"
        Me.btnEnc.Size = New System.Drawing.Size(80, 28)
        Me.btnEnc.Text = "&Orders"
        Me.btnEnc.UseVisualStyleBackColor = True
        '
        'btnFact
        '
        Me.btnFact.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFact.Location = New System.Drawing.Point(268, 430)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(80, 28)
        Me.btnFact.Text = "&Invoices"
        Me.btnFact.UseVisualStyleBackColor = True
        '
        'btnTrans
        '
        Me.btnTrans.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTrans.Location = New System.Drawing.Point(354, 430)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(90, 28)
        Me.btnTrans.Text = "&Transactions"
        Me.btnTrans.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(450, 430)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(622, 430)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFFOR_Ficha_Supplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 470)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnTrans)
        Me.Controls.Add(Me.btnFact)
        Me.Controls.Add(Me.btnEnc)
        Me.Controls.Add(Me.btnCC)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.sNotes)
        Me.Controls.Add(Me.lNotes)
        Me.Controls.Add(Me.sActive)
        Me.Controls.Add(Me.sPlafond)
        Me.Controls.Add(Me.lPlafond)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.sRegion)
        Me.Controls.Add(Me.lRegion)
        Me.Controls.Add(Me.sClass)
        Me.Controls.Add(Me.lClass)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.lType)
        Me.Controls.Add(Me.sPhone)
        Me.Controls.Add(Me.lPhone)
        Me.Controls.Add(Me.sCountry)
        Me.Controls.Add(Me.lCountry)
        Me.Controls.Add(Me.sPtlNm)
        Me.Controls.Add(Me.lPtlNm)
        Me.Controls.Add(Me.sPostal)
        Me.Controls.Add(Me.lPostal)
        Me.Controls.Add(Me.sCity)
        Me.Controls.Add(Me.lCity)
        Me.Controls.Add(Me.sAddr2)
        Me.Controls.Add(Me.lAddr2)
        Me.Controls.Add(Me.sAddr1)
        Me.Controls.Add(Me.lAddr1)
        Me.Controls.Add(Me.sSin)
        Me.Controls.Add(Me.lSin)
        Me.Controls.Add(Me.sContact)
        Me.Controls.Add(Me.lContact)
        Me.Controls.Add(Me.sForNm)
        Me.Controls.Add(Me.lForNm)
        Me.Controls.Add(Me.sForCode)
        Me.Controls.Add(Me.lForCode)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFFOR_Ficha_Supplier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Supplier card"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents lForCode As System.Windows.Forms.Label
    Friend WithEvents sForCode As System.Windows.Forms.TextBox
    Friend WithEvents lForNm As System.Windows.Forms.Label
    Friend WithEvents sForNm As System.Windows.Forms.TextBox
    Friend WithEvents lContact As System.Windows.Forms.Label
    Friend WithEvents sContact As System.Windows.Forms.TextBox
    Friend WithEvents lSin As System.Windows.Forms.Label
    Friend WithEvents sSin As System.Windows.Forms.TextBox
    Friend WithEvents lAddr1 As System.Windows.Forms.Label
    Friend WithEvents sAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents lAddr2 As System.Windows.Forms.Label
    Friend WithEvents sAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents lCity As System.Windows.Forms.Label
    Friend WithEvents sCity As System.Windows.Forms.TextBox
    Friend WithEvents lPostal As System.Windows.Forms.Label
    Friend WithEvents sPostal As System.Windows.Forms.TextBox
    Friend WithEvents lPtlNm As System.Windows.Forms.Label
    Friend WithEvents sPtlNm As System.Windows.Forms.TextBox
    Friend WithEvents lCountry As System.Windows.Forms.Label
    Friend WithEvents sCountry As System.Windows.Forms.TextBox
    Friend WithEvents lPhone As System.Windows.Forms.Label
    Friend WithEvents sPhone As System.Windows.Forms.TextBox
    Friend WithEvents lType As System.Windows.Forms.Label
    Friend WithEvents sType As System.Windows.Forms.ComboBox
    Friend WithEvents lClass As System.Windows.Forms.Label
    Friend WithEvents sClass As System.Windows.Forms.TextBox
    Friend WithEvents lRegion As System.Windows.Forms.Label
    Friend WithEvents sRegion As System.Windows.Forms.ComboBox
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents sVend As System.Windows.Forms.ComboBox
    Friend WithEvents lPlafond As System.Windows.Forms.Label
    Friend WithEvents sPlafond As System.Windows.Forms.TextBox
    Friend WithEvents sActive As System.Windows.Forms.CheckBox
    Friend WithEvents lNotes As System.Windows.Forms.Label
    Friend WithEvents sNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCC As System.Windows.Forms.Button
    Friend WithEvents btnEnc As System.Windows.Forms.Button
    Friend WithEvents btnFact As System.Windows.Forms.Button
    Friend WithEvents btnTrans As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
