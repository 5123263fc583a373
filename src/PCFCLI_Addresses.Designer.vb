<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_Addresses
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
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.lLocal = New System.Windows.Forms.Label()
        Me.sLocal = New System.Windows.Forms.TextBox()
        Me.lLocNm = New System.Windows.Forms.Label()
        Me.sLocNm = New System.Windows.Forms.TextBox()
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
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnReturn = New System.Windows.Forms.Button()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lHeader
        '
        Me.lHeader.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lHeader.Location = New System.Drawing.Point(12, 8)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(736, 22)
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid1
        '
        Me.Grid1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Location = New System.Drawing.Point(12, 36)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(736, 190)
        '
        'lLocal
        '
        Me.lLocal.Location = New System.Drawing.Point(12, 243)
        Me.lLocal.Name = "lLocal"
        Me.lLocal.Size = New System.Drawing.Size(100, 20)
        Me.lLocal.Text = "Local code *"
        Me.lLocal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLocal
        '
        Me.sLocal.Location = New System.Drawing.Point(116, 240)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.Size = New System.Drawing.Size(40, 21)
        '
        'lLocNm
        '
        Me.lLocNm.Location = New System.Drawing.Point(12, 269)
        Me.lLocNm.Name = "lLocNm"
        Me.lLocNm.Size = New System.Drawing.Size(100, 20)
        Me.lLocNm.Text = "Local name"
        Me.lLocNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLocNm
        '
        Me.sLocNm.Location = New System.Drawing.Point(116, 266)
        Me.sLocNm.Name = "sLocNm"
        Me.sLocNm.Size = New System.Drawing.Size(260, 21)
        '
        'lAddr1
        '
        Me.lAddr1.Location = New System.Drawing.Point(12, 295)
        Me.lAddr1.Name = "lAddr1"
        Me.lAddr1.Size = New System.Drawing.Size(100, 20)
        Me.lAddr1.Text = "Address"
        Me.lAddr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(116, 292)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.Size = New System.Drawing.Size(260, 21)
        '
        'lAddr2
        '
        Me.lAddr2.Location = New System.Drawing.Point(12, 321)
        Me.lAddr2.Name = "lAddr2"
        Me.lAddr2.Size = New System.Drawing.Size(100, 20)
        Me.lAddr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(116, 318)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.Size = New System.Drawing.Size(260, 21)
        '
        'lCity
        '
        Me.lCity.Location = New System.Drawing.Point(390, 243)
        Me.lCity.Name = "lCity"
        Me.lCity.Size = New System.Drawing.Size(90, 20)
        Me.lCity.Text = "City"
        Me.lCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(484, 240)
        Me.sCity.Name = "sCity"
        Me.sCity.Size = New System.Drawing.Size(250, 21)
        '
        'lPostal
        '
        Me.lPostal.Location = New System.Drawing.Point(390, 269)
        Me.lPostal.Name = "lPostal"
        Me.lPostal.Size = New System.Drawing.Size(90, 20)
        Me.lPostal.Text = "Postal code"
        Me.lPostal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(484, 266)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.Size = New System.Drawing.Size(100, 21)
        '
        'lPtlNm
        '
        Me.lPtlNm.Location = New System.Drawing.Point(390, 295)
        Me.lPtlNm.Name = "lPtlNm"
        Me.lPtlNm.Size = New System.Drawing.Size(90, 20)
        Me.lPtlNm.Text = "Postal name"
        Me.lPtlNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(484, 292)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.Size = New System.Drawing.Size(250, 21)
        '
        'lCountry
        '
        Me.lCountry.Location = New System.Drawing.Point(390, 321)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(90, 20)
        Me.lCountry.Text = "Country"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(484, 318)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.Size = New System.Drawing.Size(250, 21)
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Location = New System.Drawing.Point(12, 480)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(96, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(114, 480)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(216, 480)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReturn.Location = New System.Drawing.Point(662, 480)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(86, 28)
        Me.btnReturn.Text = "&Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'PCFCLI_Addresses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNew)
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
        Me.Controls.Add(Me.sLocNm)
        Me.Controls.Add(Me.lLocNm)
        Me.Controls.Add(Me.sLocal)
        Me.Controls.Add(Me.lLocal)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lHeader)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Addresses"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client addresses"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lLocal As System.Windows.Forms.Label
    Friend WithEvents sLocal As System.Windows.Forms.TextBox
    Friend WithEvents lLocNm As System.Windows.Forms.Label
    Friend WithEvents sLocNm As System.Windows.Forms.TextBox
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
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
End Class
