<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFFOR_Novo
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
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lForCode
        '
        Me.lForCode.Location = New System.Drawing.Point(12, 15)
        Me.lForCode.Name = "lForCode"
        Me.lForCode.Size = New System.Drawing.Size(110, 20)
        Me.lForCode.Text = "Supplier code *"
        Me.lForCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sForCode
        '
        Me.sForCode.Location = New System.Drawing.Point(126, 12)
        Me.sForCode.Name = "sForCode"
        Me.sForCode.Size = New System.Drawing.Size(100, 21)
        '
        'lForNm
        '
        Me.lForNm.Location = New System.Drawing.Point(12, 41)
        Me.lForNm.Name = "lForNm"
        Me.lForNm.Size = New System.Drawing.Size(110, 20)
        Me.lForNm.Text = "Name *"
        Me.lForNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sForNm
        '
        Me.sForNm.Location = New System.Drawing.Point(126, 38)
        Me.sForNm.Name = "sForNm"
        Me.sForNm.Size = New System.Drawing.Size(330, 21)
        '
        'lContact
        '
        Me.lContact.Location = New System.Drawing.Point(12, 67)
        Me.lContact.Name = "lContact"
        Me.lContact.Size = New System.Drawing.Size(110, 20)
        Me.lContact.Text = "Contact"
        Me.lContact.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(126, 64)
        Me.sContact.Name = "sContact"
        Me.sContact.Size = New System.Drawing.Size(330, 21)
        '
        'lSin
        '
        Me.lSin.Location = New System.Drawing.Point(12, 93)
        Me.lSin.Name = "lSin"
        Me.lSin.Size = New System.Drawing.Size(110, 20)
        Me.lSin.Text = "VAT number"
        Me.lSin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(126, 90)
        Me.sSin.Name = "sSin"
        Me.sSin.Size = New System.Drawing.Size(140, 21)
        '
        'lAddr1
        '
        Me.lAddr1.Location = New System.Drawing.Point(12, 119)
        Me.lAddr1.Name = "lAddr1"
        Me.lAddr1.Size = New System.Drawing.Size(110, 20)
        Me.lAddr1.Text = "Address"
        Me.lAddr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(126, 116)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.Size = New System.Drawing.Size(330, 21)
        '
        'lAddr2
        '
        Me.lAddr2.Location = New System.Drawing.Point(12, 145)
        Me.lAddr2.Name = "lAddr2"
        Me.lAddr2.Size = New System.Drawing.Size(110, 20)
        Me.lAddr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(126, 142)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.Size = New System.Drawing.Size(330, 21)
        '
        'lCity
        '
        Me.lCity.Location = New System.Drawing.Point(12, 171)
        Me.lCity.Name = "lCity"
        Me.lCity.Size = New System.Drawing.Size(110, 20)
        Me.lCity.Text = "City"
        Me.lCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(126, 168)
        Me.sCity.Name = "sCity"
        Me.sCity.Size = New System.Drawing.Size(200, 21)
        '
        'lPostal
        '
        Me.lPostal.Location = New System.Drawing.Point(12, 197)
        Me.lPostal.Name = "lPostal"
        Me.lPostal.Size = New System.Drawing.Size(110, 20)
        Me.lPostal.Text = "Postal code"
        Me.lPostal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(126, 194)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.Size = New System.Drawing.Size(100, 21)
        '
        'lPtlNm
        '
        Me.lPtlNm.Location = New System.Drawing.Point(12, 223)
        Me.lPtlNm.Name = "lPtlNm"
        Me.lPtlNm.Size = New System.Drawing.Size(110, 20)
        Me.lPtlNm.Text = "Postal name"
        Me.lPtlNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(126, 220)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.Size = New System.Drawing.Size(200, 21)
        '
        'lCountry
        '
        Me.lCountry.Location = New System.Drawing.Point(12, 249)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(110, 20)
        Me.lCountry.Text = "Country"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(126, 246)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.Size = New System.Drawing.Size(200, 21)
        '
        'lPhone
        '
        Me.lPhone.Location = New System.Drawing.Point(12, 275)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(110, 20)
        Me.lPhone.Text = "Phone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(126, 272)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.Size = New System.Drawing.Size(160, 21)
        '
        'lType
        '
        Me.lType.Location = New System.Drawing.Point(12, 301)
        Me.lType.Name = "lType"
        Me.lType.Size = New System.Drawing.Size(110, 20)
        Me.lType.Text = "Type"
        Me.lType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sType.Location = New System.Drawing.Point(126, 298)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(200, 21)
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(262, 340)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(362, 340)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(90, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFFOR_Novo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 380)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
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
        Me.KeyPreview = True
        Me.Name = "PCFFOR_Novo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Supplier"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
