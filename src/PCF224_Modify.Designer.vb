<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF224_Modify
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF224_Modify))
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.Hdr2 = New Infragistics.Win.Misc.UltraLabel
        Me.Hdr1 = New Infragistics.Win.Misc.UltraLabel
        Me.sUnitCom2 = New Infragistics.Win.Misc.UltraLabel
        Me.sUnitSem2 = New Infragistics.Win.Misc.UltraLabel
        Me.sDesconto2 = New Infragistics.Win.Misc.UltraLabel
        Me.sLiqSemDesc2 = New Infragistics.Win.Misc.UltraLabel
        Me.sLiqComDesc2 = New Infragistics.Win.Misc.UltraLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.sUnitSem = New Infragistics.Win.Misc.UltraLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sLiqSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.sLiqComDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sObra = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.sUnitComDesconto = New AxPOWEREDITLib.AxPowerEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.sBonus = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnitSemDesconto = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lblPack = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sArm = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCliNm = New System.Windows.Forms.Label
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sPack = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel4.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnitComDesconto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnitSemDesconto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage1
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Hdr2)
        Me.NicePanel4.Controls.Add(Me.Hdr1)
        Me.NicePanel4.Controls.Add(Me.sUnitCom2)
        Me.NicePanel4.Controls.Add(Me.sUnitSem2)
        Me.NicePanel4.Controls.Add(Me.sDesconto2)
        Me.NicePanel4.Controls.Add(Me.sLiqSemDesc2)
        Me.NicePanel4.Controls.Add(Me.sLiqComDesc2)
        Me.NicePanel4.Controls.Add(Me.Label11)
        Me.NicePanel4.Controls.Add(Me.sUnitCom)
        Me.NicePanel4.Controls.Add(Me.Label12)
        Me.NicePanel4.Controls.Add(Me.sUnitSem)
        Me.NicePanel4.Controls.Add(Me.Label8)
        Me.NicePanel4.Controls.Add(Me.sDesconto)
        Me.NicePanel4.Controls.Add(Me.Label5)
        Me.NicePanel4.Controls.Add(Me.Label4)
        Me.NicePanel4.Controls.Add(Me.sLiqSemDesc)
        Me.NicePanel4.Controls.Add(Me.sLiqComDesc)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage1
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Windows
        HeaderImage2.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage2
        Me.NicePanel4.HeaderText = "Totais"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(6, 373)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(432, 185)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGlass
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 2
        '
        'Hdr2
        '
        Appearance37.BackColor = System.Drawing.Color.LightYellow
        Appearance37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.Hdr2.Appearance = Appearance37
        Me.Hdr2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Hdr2.Location = New System.Drawing.Point(300, 32)
        Me.Hdr2.Name = "Hdr2"
        Me.Hdr2.Size = New System.Drawing.Size(88, 22)
        Me.Hdr2.TabIndex = 16
        '
        'Hdr1
        '
        Appearance26.BackColor = System.Drawing.Color.AliceBlue
        Appearance26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.Hdr1.Appearance = Appearance26
        Me.Hdr1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.Hdr1.Location = New System.Drawing.Point(199, 32)
        Me.Hdr1.Name = "Hdr1"
        Me.Hdr1.Size = New System.Drawing.Size(88, 22)
        Me.Hdr1.TabIndex = 15
        '
        'sUnitCom2
        '
        Appearance38.BackColor = System.Drawing.Color.LightYellow
        Appearance38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.sUnitCom2.Appearance = Appearance38
        Me.sUnitCom2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom2.Location = New System.Drawing.Point(300, 81)
        Me.sUnitCom2.Name = "sUnitCom2"
        Me.sUnitCom2.Size = New System.Drawing.Size(88, 22)
        Me.sUnitCom2.TabIndex = 14
        '
        'sUnitSem2
        '
        Appearance39.BackColor = System.Drawing.Color.LightYellow
        Appearance39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.sUnitSem2.Appearance = Appearance39
        Me.sUnitSem2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitSem2.Location = New System.Drawing.Point(300, 57)
        Me.sUnitSem2.Name = "sUnitSem2"
        Me.sUnitSem2.Size = New System.Drawing.Size(88, 22)
        Me.sUnitSem2.TabIndex = 10
        '
        'sDesconto2
        '
        Appearance40.BackColor = System.Drawing.Color.LightYellow
        Appearance40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.sDesconto2.Appearance = Appearance40
        Me.sDesconto2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto2.Location = New System.Drawing.Point(300, 129)
        Me.sDesconto2.Name = "sDesconto2"
        Me.sDesconto2.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto2.TabIndex = 12
        '
        'sLiqSemDesc2
        '
        Appearance41.BackColor = System.Drawing.Color.LightYellow
        Appearance41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.sLiqSemDesc2.Appearance = Appearance41
        Me.sLiqSemDesc2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqSemDesc2.Location = New System.Drawing.Point(300, 104)
        Me.sLiqSemDesc2.Name = "sLiqSemDesc2"
        Me.sLiqSemDesc2.Size = New System.Drawing.Size(88, 22)
        Me.sLiqSemDesc2.TabIndex = 11
        '
        'sLiqComDesc2
        '
        Appearance42.BackColor = System.Drawing.Color.LightYellow
        Appearance42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.sLiqComDesc2.Appearance = Appearance42
        Me.sLiqComDesc2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqComDesc2.Location = New System.Drawing.Point(300, 154)
        Me.sLiqComDesc2.Name = "sLiqComDesc2"
        Me.sLiqComDesc2.Size = New System.Drawing.Size(88, 22)
        Me.sLiqComDesc2.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(39, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 22)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Price Unitário com desconto"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitCom
        '
        Appearance43.BackColor = System.Drawing.Color.AliceBlue
        Appearance43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance43
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom.Location = New System.Drawing.Point(199, 81)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 22)
        Me.sUnitCom.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(39, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 22)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Price Unitário sem desconto"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitSem
        '
        Appearance44.BackColor = System.Drawing.Color.AliceBlue
        Appearance44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.sUnitSem.Appearance = Appearance44
        Me.sUnitSem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitSem.Location = New System.Drawing.Point(199, 57)
        Me.sUnitSem.Name = "sUnitSem"
        Me.sUnitSem.Size = New System.Drawing.Size(88, 22)
        Me.sUnitSem.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(39, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 22)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Discount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesconto
        '
        Appearance45.BackColor = System.Drawing.Color.AliceBlue
        Appearance45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance45
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto.Location = New System.Drawing.Point(199, 129)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 22)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Liquido com Desconto"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(39, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 22)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Liquido sem Desconto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLiqSemDesc
        '
        Appearance46.BackColor = System.Drawing.Color.AliceBlue
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.sLiqSemDesc.Appearance = Appearance46
        Me.sLiqSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqSemDesc.Location = New System.Drawing.Point(199, 104)
        Me.sLiqSemDesc.Name = "sLiqSemDesc"
        Me.sLiqSemDesc.Size = New System.Drawing.Size(88, 22)
        Me.sLiqSemDesc.TabIndex = 5
        '
        'sLiqComDesc
        '
        Appearance47.BackColor = System.Drawing.Color.AliceBlue
        Appearance47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.sLiqComDesc.Appearance = Appearance47
        Me.sLiqComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLiqComDesc.Location = New System.Drawing.Point(199, 154)
        Me.sLiqComDesc.Name = "sLiqComDesc"
        Me.sLiqComDesc.Size = New System.Drawing.Size(88, 22)
        Me.sLiqComDesc.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(365, 341)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "PCF224"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sObra)
        Me.NicePanel1.Controls.Add(Me.Label19)
        Me.NicePanel1.Controls.Add(Me.Label18)
        Me.NicePanel1.Controls.Add(Me.sUnitComDesconto)
        Me.NicePanel1.Controls.Add(Me.Label17)
        Me.NicePanel1.Controls.Add(Me.sCambio)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sBonus)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnitSemDesconto)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.lblPack)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sArm)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sPack)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.MeetingPeopleSmall
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Item de Invoice"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(6, 3)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(432, 368)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGlass
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel1.Style = PanelStyle5
        Me.NicePanel1.TabIndex = 2
        '
        'sObra
        '
        Me.sObra.DataSource = Nothing
        Me.sObra.Location = New System.Drawing.Point(121, 337)
        Me.sObra.Name = "sObra"
        Me.sObra.OcxState = CType(resources.GetObject("sObra.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObra.Size = New System.Drawing.Size(80, 21)
        Me.sObra.TabIndex = 40
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(211, 239)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 22)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "GBP"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(211, 190)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 22)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "GBP"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitComDesconto
        '
        Me.sUnitComDesconto.Location = New System.Drawing.Point(121, 240)
        Me.sUnitComDesconto.Name = "sUnitComDesconto"
        Me.sUnitComDesconto.OcxState = CType(resources.GetObject("sUnitComDesconto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnitComDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sUnitComDesconto.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 240)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 24)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Price w/Discount"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(326, 257)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(260, 257)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 22)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Exchange Rate"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBonus
        '
        Me.sBonus.Location = New System.Drawing.Point(121, 264)
        Me.sBonus.Name = "sBonus"
        Me.sBonus.OcxState = CType(resources.GetObject("sBonus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBonus.Size = New System.Drawing.Size(64, 22)
        Me.sBonus.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 264)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 24)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Bónus"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 337)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 21)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Contract"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(121, 216)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(64, 22)
        Me.sDesct1.TabIndex = 11
        '
        'sUnitSemDesconto
        '
        Me.sUnitSemDesconto.Location = New System.Drawing.Point(121, 191)
        Me.sUnitSemDesconto.Name = "sUnitSemDesconto"
        Me.sUnitSemDesconto.OcxState = CType(resources.GetObject("sUnitSemDesconto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnitSemDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sUnitSemDesconto.TabIndex = 9
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(121, 167)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 7
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(121, 143)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(288, 22)
        Me.sDesc4.TabIndex = 6
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(121, 119)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(288, 22)
        Me.sDesc3.TabIndex = 5
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(121, 95)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(288, 22)
        Me.sDesc2.TabIndex = 4
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(121, 71)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(288, 22)
        Me.sDesc1.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(15, 290)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 24)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Tax Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(121, 45)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(152, 24)
        Me.sProduct.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(259, 191)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 21)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaTp
        '
        Appearance20.FontData.BoldAsString = "False"
        Me.sIvaTp.Appearance = Appearance20
        Me.sIvaTp.Location = New System.Drawing.Point(195, 290)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(96, 24)
        Me.sIvaTp.TabIndex = 20
        Me.sIvaTp.Text = "Tax Included"
        '
        'lblPack
        '
        Me.lblPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPack.Location = New System.Drawing.Point(220, 167)
        Me.lblPack.Name = "lblPack"
        Me.lblPack.Size = New System.Drawing.Size(103, 24)
        Me.lblPack.TabIndex = 27
        Me.lblPack.Text = "Packaging"
        Me.lblPack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 24)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Quantity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(307, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 24)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Line"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(369, 46)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(40, 22)
        Me.sLinha.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 24)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Discounts"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 191)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 24)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Price s/Desconto"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sArm
        '
        Me.sArm.DataSource = Nothing
        Me.sArm.Location = New System.Drawing.Point(121, 314)
        Me.sArm.Name = "sArm"
        Me.sArm.OcxState = CType(resources.GetObject("sArm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sArm.Size = New System.Drawing.Size(80, 21)
        Me.sArm.TabIndex = 19
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 314)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 21)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Warehouse"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 22)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(13, 45)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(103, 24)
        Me.lblCliNm.TabIndex = 23
        Me.lblCliNm.Text = "Product"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(121, 290)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 18
        '
        'sPack
        '
        Me.sPack.DataSource = Nothing
        Me.sPack.Location = New System.Drawing.Point(329, 167)
        Me.sPack.Name = "sPack"
        Me.sPack.OcxState = CType(resources.GetObject("sPack.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPack.Size = New System.Drawing.Size(80, 21)
        Me.sPack.TabIndex = 8
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(329, 191)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 10
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(338, 216)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(64, 22)
        Me.sDesct4.TabIndex = 14
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(266, 216)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(64, 22)
        Me.sDesct3.TabIndex = 13
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(194, 216)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(64, 22)
        Me.sDesct2.TabIndex = 12
        '
        'btnCalc
        '
        Appearance21.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Me.btnCalc.Appearance = Appearance21
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(233, 564)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 4
        Me.btnCalc.Text = "Calcula"
        '
        'btnCancel
        '
        Appearance22.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.btnCancel.Appearance = Appearance22
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(338, 565)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Appearance23.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        Me.btnSave.Appearance = Appearance23
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(129, 564)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        '
        'btnPrev
        '
        Appearance24.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrev.Appearance = Appearance24
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(7, 561)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 1
        '
        'btnNext
        '
        Appearance25.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnNext.Appearance = Appearance25
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(55, 561)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 2
        '
        'PCF224_Modify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(442, 617)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF224_Modify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Item"
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sObra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnitComDesconto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnitSemDesconto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitSem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sLiqSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sBonus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnitSemDesconto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblPack As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sArm As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sPack As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sUnitComDesconto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitCom2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sUnitSem2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesconto2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqSemDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sLiqComDesc2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sObra As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Hdr2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Hdr1 As Infragistics.Win.Misc.UltraLabel
End Class
