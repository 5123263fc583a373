<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_PRO_Catalogo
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

    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sImagem As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMapName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sCol6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCol5 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCol4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCol3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCol2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCol1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sField6 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField5 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField4 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField3 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lblFase As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_PRO_Catalogo))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.sImagem = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label10 = New System.Windows.Forms.Label
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label3 = New System.Windows.Forms.Label
        Me.sCol6 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCol5 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCol4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCol3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCol2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCol1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sField6 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sField5 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sField4 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sField3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sField2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.sField1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.lblFase = New System.Windows.Forms.Label
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.sImagem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(56, 312)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 223
        Me.btnReturn.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 256)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 222
        Me.btnPrint.Text = "Print"
        '
        'sImagem
        '
        Me.sImagem.Location = New System.Drawing.Point(368, 336)
        Me.sImagem.Name = "sImagem"
        Me.sImagem.Size = New System.Drawing.Size(152, 24)
        Me.sImagem.TabIndex = 224
        Me.sImagem.Text = "Só produtos com Imagem"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(264, 368)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 22)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "Map Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(352, 368)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(288, 22)
        Me.sMapName.TabIndex = 246
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(424, 104)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(104, 21)
        Me.sFam.TabIndex = 248
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(360, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 21)
        Me.Label3.TabIndex = 249
        Me.Label3.Text = "Family"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCol6
        '
        Me.sCol6.Location = New System.Drawing.Point(224, 152)
        Me.sCol6.Name = "sCol6"
        Me.sCol6.OcxState = CType(resources.GetObject("sCol6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol6.Size = New System.Drawing.Size(144, 22)
        Me.sCol6.TabIndex = 261
        '
        'sCol5
        '
        Me.sCol5.Location = New System.Drawing.Point(224, 128)
        Me.sCol5.Name = "sCol5"
        Me.sCol5.OcxState = CType(resources.GetObject("sCol5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol5.Size = New System.Drawing.Size(144, 22)
        Me.sCol5.TabIndex = 259
        '
        'sCol4
        '
        Me.sCol4.Location = New System.Drawing.Point(224, 104)
        Me.sCol4.Name = "sCol4"
        Me.sCol4.OcxState = CType(resources.GetObject("sCol4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol4.Size = New System.Drawing.Size(144, 22)
        Me.sCol4.TabIndex = 257
        '
        'sCol3
        '
        Me.sCol3.Location = New System.Drawing.Point(224, 80)
        Me.sCol3.Name = "sCol3"
        Me.sCol3.OcxState = CType(resources.GetObject("sCol3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol3.Size = New System.Drawing.Size(144, 22)
        Me.sCol3.TabIndex = 255
        '
        'sCol2
        '
        Me.sCol2.Location = New System.Drawing.Point(224, 56)
        Me.sCol2.Name = "sCol2"
        Me.sCol2.OcxState = CType(resources.GetObject("sCol2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol2.Size = New System.Drawing.Size(144, 22)
        Me.sCol2.TabIndex = 253
        '
        'sCol1
        '
        Me.sCol1.Location = New System.Drawing.Point(224, 32)
        Me.sCol1.Name = "sCol1"
        Me.sCol1.OcxState = CType(resources.GetObject("sCol1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol1.Size = New System.Drawing.Size(144, 22)
        Me.sCol1.TabIndex = 251
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 22)
        Me.Label9.TabIndex = 267
        Me.Label9.Text = "Coluna 6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 22)
        Me.Label8.TabIndex = 266
        Me.Label8.Text = "Coluna 5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 22)
        Me.Label7.TabIndex = 265
        Me.Label7.Text = "Coluna4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 22)
        Me.Label6.TabIndex = 264
        Me.Label6.Text = "Coluna 3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 22)
        Me.Label5.TabIndex = 263
        Me.Label5.Text = "Coluna 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 22)
        Me.Label2.TabIndex = 262
        Me.Label2.Text = "Coluna 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sField6
        '
        Me.sField6.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField6.Location = New System.Drawing.Point(96, 152)
        Me.sField6.Name = "sField6"
        Me.sField6.Size = New System.Drawing.Size(120, 21)
        Me.sField6.TabIndex = 260
        '
        'sField5
        '
        Me.sField5.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField5.Location = New System.Drawing.Point(96, 128)
        Me.sField5.Name = "sField5"
        Me.sField5.Size = New System.Drawing.Size(120, 21)
        Me.sField5.TabIndex = 258
        '
        'sField4
        '
        Me.sField4.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField4.Location = New System.Drawing.Point(96, 104)
        Me.sField4.Name = "sField4"
        Me.sField4.Size = New System.Drawing.Size(120, 21)
        Me.sField4.TabIndex = 256
        '
        'sField3
        '
        Me.sField3.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField3.Location = New System.Drawing.Point(96, 80)
        Me.sField3.Name = "sField3"
        Me.sField3.Size = New System.Drawing.Size(120, 21)
        Me.sField3.TabIndex = 254
        '
        'sField2
        '
        Me.sField2.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField2.Location = New System.Drawing.Point(96, 56)
        Me.sField2.Name = "sField2"
        Me.sField2.Size = New System.Drawing.Size(120, 21)
        Me.sField2.TabIndex = 252
        '
        'sField1
        '
        Me.sField1.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField1.Location = New System.Drawing.Point(96, 32)
        Me.sField1.Name = "sField1"
        Me.sField1.Size = New System.Drawing.Size(120, 21)
        Me.sField1.TabIndex = 250
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.sField6)
        Me.GroupBox1.Controls.Add(Me.sField4)
        Me.GroupBox1.Controls.Add(Me.sField3)
        Me.GroupBox1.Controls.Add(Me.sField2)
        Me.GroupBox1.Controls.Add(Me.sField1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.sCol6)
        Me.GroupBox1.Controls.Add(Me.sCol5)
        Me.GroupBox1.Controls.Add(Me.sField5)
        Me.GroupBox1.Controls.Add(Me.sCol4)
        Me.GroupBox1.Controls.Add(Me.sCol3)
        Me.GroupBox1.Controls.Add(Me.sCol2)
        Me.GroupBox1.Controls.Add(Me.sCol1)
        Me.GroupBox1.Location = New System.Drawing.Point(256, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 192)
        Me.GroupBox1.TabIndex = 268
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Prices a inserir no Catálogo"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(312, 400)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(336, 24)
        Me.UltraProgressBar1.TabIndex = 269
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'lblFase
        '
        Me.lblFase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFase.Location = New System.Drawing.Point(264, 400)
        Me.lblFase.Name = "lblFase"
        Me.lblFase.Size = New System.Drawing.Size(48, 24)
        Me.lblFase.TabIndex = 270
        Me.lblFase.Text = "Fase1"
        Me.lblFase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
        Me.UltraLabel1.TabIndex = 277
        Me.UltraLabel1.Text = "Catálogo de Produtos"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_PRO_Catálogo"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 64)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 392)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 326
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 184)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'PCFMAP_PRO_Catalogo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lblFase)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.sFam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sMapName)
        Me.Controls.Add(Me.sImagem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PCFMAP_PRO_Catalogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impressão de Catálogo"
        CType(Me.sImagem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
