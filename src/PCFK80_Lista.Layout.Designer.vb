Partial Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Style1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle6 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK80_Lista))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("FollowUp")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Print")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reels")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool86 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool201 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool202 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtOrc")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItemsOrc")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatusOrc")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtOrc")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItemsOrc")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool46 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool47 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool24 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool32 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool203 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool270 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool314 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool315 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool316 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool317 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool48 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool204 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool205 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool206 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool49 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool207 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool208 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool209 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool210 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool50 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool211 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool212 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool213 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool214 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool215 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool216 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool217 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool218 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool3 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool219 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool220 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool51 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool221 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool222 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool223 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool224 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtStatusOrc")
        Dim ButtonTool192 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool193 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool225 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool226 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool227 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Node12 = New PureComponents.Navigator.Node
        Me.Node29 = New PureComponents.Navigator.Node
        Me.Node13 = New PureComponents.Navigator.Node
        Me.Node14 = New PureComponents.Navigator.Node
        Me.Node30 = New PureComponents.Navigator.Node
        Me.Node31 = New PureComponents.Navigator.Node
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.miDetails = New System.Windows.Forms.MenuItem
        Me.ContextK80 = New System.Windows.Forms.ContextMenu
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miHeader = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.miPrintEnc = New System.Windows.Forms.MenuItem
        Me.miPrintEncP = New System.Windows.Forms.MenuItem
        Me.miPrintEncS = New System.Windows.Forms.MenuItem
        Me.miPrintEncE = New System.Windows.Forms.MenuItem
        Me.miPrintEnc2 = New System.Windows.Forms.MenuItem
        Me.mPrintOrc3 = New System.Windows.Forms.MenuItem
        Me.miPrintOrc4 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miPrintCat = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.MenuItem80 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miStatA = New System.Windows.Forms.MenuItem
        Me.miStatB = New System.Windows.Forms.MenuItem
        Me.miStatC = New System.Windows.Forms.MenuItem
        Me.miStatD = New System.Windows.Forms.MenuItem
        Me.miStatX = New System.Windows.Forms.MenuItem
        Me.miAjusta = New System.Windows.Forms.MenuItem
        Me.miAltCli = New System.Windows.Forms.MenuItem
        Me.miNotes = New System.Windows.Forms.MenuItem
        Me.miFollowUp = New System.Windows.Forms.MenuItem
        Me.MenuItem81 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindEnc = New System.Windows.Forms.MenuItem
        Me.miFindCli = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.miFindRef = New System.Windows.Forms.MenuItem
        Me.miCleanFilter = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqNum = New System.Windows.Forms.MenuItem
        Me.miSeqCli = New System.Windows.Forms.MenuItem
        Me.miSeqDate = New System.Windows.Forms.MenuItem
        Me.miSeqRef = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miArquivo = New System.Windows.Forms.MenuItem
        Me.miExcelCabos = New System.Windows.Forms.MenuItem
        Me.miTotais = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.miAutoriza = New System.Windows.Forms.MenuItem
        Me.miPedeAuto = New System.Windows.Forms.MenuItem
        Me.miProcAuto = New System.Windows.Forms.MenuItem
        Me.miContaCorr = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miPreços = New System.Windows.Forms.MenuItem
        Me.miRecalc = New System.Windows.Forms.MenuItem
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sScan = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu0K = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sScan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0K, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 628)
        Style1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dot
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(122, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        Style1.DefaultGroupStyle = GroupStyle1
        Style1.GroupSize = 34
        Style1.Parent = Me.eBar
        Me.eBar.Style = Style1
        Me.eBar.TabIndex = 0
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Invoicing"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Client Orders"
        '
        'Group3
        '
        Me.Group3.Navigator = Me.eBar
        Me.Group3.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node12, Me.Node29, Me.Node13, Me.Node14, Me.Node30, Me.Node31})
        Me.Group3.Text = "Quotations"
        '
        'Node12
        '
        Me.Node12._Navigator = Me.eBar
        Me.Node12._Order = 0
        Me.Node12.BackgroundStyle = NodeBackgroundStyle1
        Me.Node12.Group = Me.Group3
        Me.Node12.Navigator = Me.eBar
        Me.Node12.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node12.Parent = Nothing
        Me.Node12.Text = "All"
        '
        'Node29
        '
        Me.Node29._Navigator = Me.eBar
        Me.Node29._Order = 1
        Me.Node29.BackgroundStyle = NodeBackgroundStyle2
        Me.Node29.Group = Me.Group3
        Me.Node29.Navigator = Me.eBar
        Me.Node29.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node29.Parent = Nothing
        Me.Node29.Text = "Open"
        '
        'Node13
        '
        Me.Node13._Navigator = Me.eBar
        Me.Node13._Order = 2
        Me.Node13.BackgroundStyle = NodeBackgroundStyle3
        Me.Node13.Group = Me.Group3
        Me.Node13.Navigator = Me.eBar
        Me.Node13.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node13.Parent = Nothing
        Me.Node13.Text = "Sent"
        '
        'Node14
        '
        Me.Node14._Navigator = Me.eBar
        Me.Node14._Order = 3
        Me.Node14.BackgroundStyle = NodeBackgroundStyle4
        Me.Node14.Group = Me.Group3
        Me.Node14.Navigator = Me.eBar
        Me.Node14.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node14.Parent = Nothing
        Me.Node14.Text = "Accepted (All Items)"
        '
        'Node30
        '
        Me.Node30._Navigator = Me.eBar
        Me.Node30._Order = 4
        Me.Node30.BackgroundStyle = NodeBackgroundStyle5
        Me.Node30.Group = Me.Group3
        Me.Node30.Navigator = Me.eBar
        Me.Node30.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node30.Parent = Nothing
        Me.Node30.Text = "Accepted (Partial)"
        '
        'Node31
        '
        Me.Node31._Navigator = Me.eBar
        Me.Node31._Order = 5
        Me.Node31.BackgroundStyle = NodeBackgroundStyle6
        Me.Node31.Group = Me.Group3
        Me.Node31.Navigator = Me.eBar
        Me.Node31.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node31.Parent = Nothing
        Me.Node31.Text = "Not Accepted"
        '
        'Group4
        '
        Me.Group4.Navigator = Me.eBar
        Me.Group4.Text = "Received"
        '
        'Group5
        '
        Me.Group5.Navigator = Me.eBar
        Me.Group5.Text = "Receivables"
        '
        'Group6
        '
        Me.Group6.Navigator = Me.eBar
        Me.Group6.Text = "Purchases"
        '
        'Group7
        '
        Me.Group7.Navigator = Me.eBar
        Me.Group7.Text = "Supplier Orders"
        '
        'Group8
        '
        Me.Group8.Navigator = Me.eBar
        Me.Group8.Text = "Payments"
        '
        'Group9
        '
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Text = "Payables"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Inset
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1292, 628)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 2
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1498, 64)
        Me.Panel1.TabIndex = 0
        '
        '_Panel1_Toolbars_Dock_Area_Left
        '
        Me._Panel1_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 63)
        Me._Panel1_Toolbars_Dock_Area_Left.Name = "_Panel1_Toolbars_Dock_Area_Left"
        Me._Panel1_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.System
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool50, ButtonTool73, ButtonTool74, ButtonTool79, ButtonTool82, ButtonTool85, ButtonTool91, ButtonTool94, ButtonTool66})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.BelowImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool80.SharedPropsInternal.AllowMultipleInstances = False
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool80.SharedPropsInternal.AppearancesLarge.Appearance = Appearance38
        ButtonTool80.SharedPropsInternal.Caption = "Help"
        ButtonTool80.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool72.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool72.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool72.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool75.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool75.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool75.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool2.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool2.SharedPropsInternal.Caption = "Cli"
        ButtonTool2.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool3.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool3.SharedPropsInternal.Caption = "Exit"
        ButtonTool3.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool4.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool4.SharedPropsInternal.Caption = "Supplier"
        ButtonTool4.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool5.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool5.SharedPropsInternal.Caption = "Prod"
        ButtonTool5.SharedPropsInternal.ToolTipText = "Products File"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool6.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool6.SharedPropsInternal.Caption = "Calc"
        ButtonTool6.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool7.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool7.SharedPropsInternal.Caption = "Calº"
        ButtonTool7.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool8.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool8.SharedPropsInternal.Caption = "Menu"
        ButtonTool8.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool9.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool9.SharedPropsInternal.Caption = "Mail"
        ButtonTool9.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool10.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool10.SharedPropsInternal.Caption = "Scanner"
        ButtonTool10.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool11.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool11.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool11.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool110.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool110.SharedPropsInternal.Caption = "CRM"
        ButtonTool110.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool111.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        ButtonTool111.SharedPropsInternal.Caption = "FollowUp"
        ButtonTool111.SharedPropsInternal.ToolTipText = "Sub Sistema de Seguimento de Orçamentos"
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool112.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        ButtonTool112.SharedPropsInternal.Caption = "Totais"
        ButtonTool112.SharedPropsInternal.ToolTipText = "Gráfico Estatistico de Orçamentos"
        Appearance53.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        ButtonTool113.SharedPropsInternal.AppearancesLarge.Appearance = Appearance53
        ButtonTool113.SharedPropsInternal.Caption = "Print"
        Appearance54.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool114.SharedPropsInternal.AppearancesLarge.Appearance = Appearance54
        ButtonTool114.SharedPropsInternal.Caption = "Agenda"
        ButtonTool114.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance55.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        ButtonTool115.SharedPropsInternal.AppearancesLarge.Appearance = Appearance55
        ButtonTool115.SharedPropsInternal.Caption = "Reels"
        ButtonTool115.SharedPropsInternal.ToolTipText = "Mostra Ficheiro de Bobines"
        Appearance56.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        ButtonTool116.SharedPropsInternal.AppearancesLarge.Appearance = Appearance56
        ButtonTool116.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool116.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool80, ButtonTool72, ButtonTool75, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1498, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1498, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1498, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1480, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 628)
        Me.VScroll1.TabIndex = 119
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 720)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance14
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance15
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Image
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Symbol
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Symbol
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "RobotNet"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0 (25/12/2003)"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licensed to:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright RalneDor Software 2017"
        UltraStatusPanel8.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1498, 24)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'miDetails
        '
        Me.miDetails.Index = 1
        Me.miDetails.Text = "Details"
        '
        'ContextK80
        '
        Me.ContextK80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miView, Me.miPrint, Me.MenuItem79, Me.miDelete, Me.MenuItem80, Me.MenuItem3, Me.miAjusta, Me.miAltCli, Me.miNotes, Me.miFollowUp, Me.MenuItem81, Me.miFind, Me.miSeq, Me.MenuItem1, Me.miArquivo, Me.miExcelCabos, Me.miTotais, Me.MenuItem4, Me.miAutoriza, Me.miContaCorr, Me.MenuItem5, Me.miPreços, Me.miRecalc})
        '
        'miAdd
        '
        Me.miAdd.Index = 0
        Me.miAdd.Text = "Add a New Quotation"
        '
        'miView
        '
        Me.miView.Index = 1
        Me.miView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miHeader, Me.miDetails})
        Me.miView.Text = "View a Quotation"
        '
        'miHeader
        '
        Me.miHeader.Index = 0
        Me.miHeader.Text = "Header"
        '
        'miPrint
        '
        Me.miPrint.Index = 2
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEnc, Me.miPrintEnc2, Me.mPrintOrc3, Me.miPrintOrc4, Me.MenuItem2, Me.miPrintCat})
        Me.miPrint.Text = "Print"
        '
        'miPrintEnc
        '
        Me.miPrintEnc.Index = 0
        Me.miPrintEnc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEncP, Me.miPrintEncS, Me.miPrintEncE})
        Me.miPrintEnc.Text = "Quotation w/Discounts - Format 1"
        '
        'miPrintEncP
        '
        Me.miPrintEncP.Index = 0
        Me.miPrintEncP.Text = "Português"
        '
        'miPrintEncS
        '
        Me.miPrintEncS.Index = 1
        Me.miPrintEncS.Text = "Espanhol"
        '
        'miPrintEncE
        '
        Me.miPrintEncE.Index = 2
        Me.miPrintEncE.Text = "Inglês"
        '
        'miPrintEnc2
        '
        Me.miPrintEnc2.Index = 1
        Me.miPrintEnc2.Text = "Quotation w/o Discounts - Format 2"
        '
        'mPrintOrc3
        '
        Me.mPrintOrc3.Index = 2
        Me.mPrintOrc3.Text = "Quotation - Format 3"
        '
        'miPrintOrc4
        '
        Me.miPrintOrc4.Index = 3
        Me.miPrintOrc4.Text = "Quotation w/o Tax - Format 4"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'miPrintCat
        '
        Me.miPrintCat.Index = 5
        Me.miPrintCat.Text = "Catalogue"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        '
        'miDelete
        '
        Me.miDelete.Index = 4
        Me.miDelete.Text = "Delete"
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 5
        Me.MenuItem80.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 6
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miStatA, Me.miStatB, Me.miStatC, Me.miStatD, Me.miStatX})
        Me.MenuItem3.Text = "Change Status"
        '
        'miStatA
        '
        Me.miStatA.Index = 0
        Me.miStatA.Text = "A - Open"
        '
        'miStatB
        '
        Me.miStatB.Index = 1
        Me.miStatB.Text = "B - Sent"
        '
        'miStatC
        '
        Me.miStatC.Index = 2
        Me.miStatC.Text = "C - Accepted (All Items)"
        '
        'miStatD
        '
        Me.miStatD.Index = 3
        Me.miStatD.Text = "D - Accepted (Partial)"
        '
        'miStatX
        '
        Me.miStatX.Index = 4
        Me.miStatX.Text = "X - Not Accepted"
        '
        'miAjusta
        '
        Me.miAjusta.Index = 7
        Me.miAjusta.Text = "Adjust a Quotation"
        '
        'miAltCli
        '
        Me.miAltCli.Index = 8
        Me.miAltCli.Text = "Change the Client"
        '
        'miNotes
        '
        Me.miNotes.Index = 9
        Me.miNotes.Text = "Notes"
        '
        'miFollowUp
        '
        Me.miFollowUp.Index = 10
        Me.miFollowUp.Text = "&Follow Ups"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 11
        Me.MenuItem81.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 12
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc, Me.miFindCli, Me.miFindDate, Me.MenuItem8, Me.miFindRef, Me.miCleanFilter})
        Me.miFind.Text = "Search"
        '
        'miFindEnc
        '
        Me.miFindEnc.Index = 0
        Me.miFindEnc.Text = "Quotation"
        '
        'miFindCli
        '
        Me.miFindCli.Index = 1
        Me.miFindCli.Text = "Client"
        '
        'miFindDate
        '
        Me.miFindDate.Index = 2
        Me.miFindDate.Text = "Date"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.Text = "-"
        '
        'miFindRef
        '
        Me.miFindRef.Index = 4
        Me.miFindRef.Text = "Filter a Reference"
        '
        'miCleanFilter
        '
        Me.miCleanFilter.Index = 5
        Me.miCleanFilter.Text = "Clean Filter"
        '
        'miSeq
        '
        Me.miSeq.Index = 13
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqNum, Me.miSeqCli, Me.miSeqDate, Me.miSeqRef})
        Me.miSeq.Text = "Change Sequence"
        '
        'miSeqNum
        '
        Me.miSeqNum.Index = 0
        Me.miSeqNum.Text = "Quotation Number"
        '
        'miSeqCli
        '
        Me.miSeqCli.Index = 1
        Me.miSeqCli.Text = "Client"
        '
        'miSeqDate
        '
        Me.miSeqDate.Index = 2
        Me.miSeqDate.Text = "Date"
        '
        'miSeqRef
        '
        Me.miSeqRef.Index = 3
        Me.miSeqRef.Text = "Reference"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 14
        Me.MenuItem1.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 15
        Me.miArquivo.Text = "Electronic Document Management"
        '
        'miExcelCabos
        '
        Me.miExcelCabos.Index = 16
        Me.miExcelCabos.Text = "Export to Excel"
        '
        'miTotais
        '
        Me.miTotais.Index = 17
        Me.miTotais.Text = "Quotation Totals"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 18
        Me.MenuItem4.Text = "-"
        '
        'miAutoriza
        '
        Me.miAutoriza.Index = 19
        Me.miAutoriza.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPedeAuto, Me.miProcAuto})
        Me.miAutoriza.Text = "Authorize a Quotation"
        '
        'miPedeAuto
        '
        Me.miPedeAuto.Index = 0
        Me.miPedeAuto.Text = "Request Authorization"
        '
        'miProcAuto
        '
        Me.miProcAuto.Index = 1
        Me.miProcAuto.Text = "Authorize"
        '
        'miContaCorr
        '
        Me.miContaCorr.Index = 20
        Me.miContaCorr.Text = "Current Account"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 21
        Me.MenuItem5.Text = "-"
        '
        'miPreços
        '
        Me.miPreços.Index = 22
        Me.miPreços.Text = "Price Analysis"
        '
        'miRecalc
        '
        Me.miRecalc.Index = 23
        Me.miRecalc.Text = "Recompute a Quotation"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Client"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Quotation"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Detalhes"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7261146496815:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.4659546061415:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1498, 628)
        Me.C1Sizer1.TabIndex = 1
        Me.C1Sizer1.TabStop = False
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Zoom
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sScan)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnOK)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Search
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Search"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(712, 345)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(283, 162)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Shape
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 3
        Me.NicePanel1.Visible = False
        '
        'sScan
        '
        Me.sScan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sScan.Location = New System.Drawing.Point(23, 55)
        Me.sScan.MaxLength = 20
        Me.sScan.Name = "sScan"
        Me.sScan.Size = New System.Drawing.Size(232, 21)
        Me.sScan.TabIndex = 0
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(160, 96)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnOK.Appearance = Appearance2
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(24, 96)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 44)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Left"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 692)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu0K
        '
        'MainMenu0K
        '
        Me.MainMenu0K.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenu0K.DesignerFlags = 1
        Me.MainMenu0K.DockWithinContainer = Me
        Me.MainMenu0K.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu0K.LockToolbars = True
        Me.MainMenu0K.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.System
        Me.MainMenu0K.ShowFontNamesInFont = False
        Me.MainMenu0K.ShowFullMenusDelay = 500
        Me.MainMenu0K.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool86, PopupMenuTool14, PopupMenuTool15, PopupMenuTool16})
        UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar2.Text = "Main Menu Clientes"
        Me.MainMenu0K.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.MainMenu0K.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        PopupMenuTool17.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool17.SharedPropsInternal.Caption = "Options"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        ButtonTool202.InstanceProps.IsFirstInGroup = True
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool23, ButtonTool201, ButtonTool202, ButtonTool12, ButtonTool13})
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        PopupMenuTool18.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        PopupMenuTool18.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool18.SharedPropsInternal.Category = "MainMenu"
        ButtonTool20.InstanceProps.IsFirstInGroup = True
        PopupMenuTool18.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool18, ButtonTool19, ButtonTool20})
        ButtonTool21.SharedPropsInternal.Caption = "List of Quotations"
        ButtonTool21.SharedPropsInternal.Category = "MainMenu"
        ButtonTool22.SharedPropsInternal.Caption = "List of Quotation Items"
        ButtonTool22.SharedPropsInternal.Category = "MainMenu"
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool68.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        ButtonTool68.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool46.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool46.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool47.InstanceProps.IsFirstInGroup = True
        PopupMenuTool46.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool69, ButtonTool70, ButtonTool71, PopupMenuTool47})
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool84.SharedPropsInternal.AppearancesSmall.Appearance = Appearance18
        ButtonTool84.SharedPropsInternal.Caption = "Clients File"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        ButtonTool84.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool89.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool89.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool89.SharedPropsInternal.Category = "MainMenu"
        ButtonTool89.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool92.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool92.SharedPropsInternal.Caption = "Products File"
        ButtonTool92.SharedPropsInternal.Category = "MainMenu"
        ButtonTool92.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool24.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool24.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool24.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool28, ButtonTool29, ButtonTool30, PopupMenuTool32, ButtonTool31, ButtonTool35, ButtonTool36, StateButtonTool2, ButtonTool37, ButtonTool53, ButtonTool103, ButtonTool104, ButtonTool23, ButtonTool203, ButtonTool270})
        ButtonTool314.SharedPropsInternal.Caption = "Banks"
        ButtonTool314.SharedPropsInternal.Category = "MainMenu"
        ButtonTool315.SharedPropsInternal.Caption = "Salesmen"
        ButtonTool315.SharedPropsInternal.Category = "MainMenu"
        ButtonTool316.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool316.SharedPropsInternal.Category = "MainMenu"
        ButtonTool317.SharedPropsInternal.Caption = "Product Families"
        ButtonTool317.SharedPropsInternal.Category = "MainMenu"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool87.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool87.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool87.SharedPropsInternal.Category = "MainMenu"
        ButtonTool87.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool48.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool48.SharedPropsInternal.Category = "MainMenu"
        ButtonTool90.InstanceProps.IsFirstInGroup = True
        ButtonTool99.InstanceProps.IsFirstInGroup = True
        PopupMenuTool48.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool17, ButtonTool90, ButtonTool27, ButtonTool123, ButtonTool99})
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool204.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool204.SharedPropsInternal.Caption = "Send Email"
        ButtonTool204.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool205.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool205.SharedPropsInternal.Caption = "Calculator"
        ButtonTool205.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool206.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool206.SharedPropsInternal.Caption = "Calendar"
        ButtonTool206.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool49.SharedPropsInternal.Caption = "Language"
        PopupMenuTool49.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool49.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57})
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool207.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        ButtonTool207.SharedPropsInternal.Caption = "Português"
        ButtonTool207.SharedPropsInternal.Category = "MainMenu"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool208.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        ButtonTool208.SharedPropsInternal.Caption = "Inglês"
        ButtonTool208.SharedPropsInternal.Category = "MainMenu"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool209.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool209.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool209.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool210.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool210.SharedPropsInternal.Caption = "Francês"
        ButtonTool210.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool50.SharedPropsInternal.Caption = "Help"
        PopupMenuTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool211.InstanceProps.IsFirstInGroup = True
        ButtonTool212.InstanceProps.IsFirstInGroup = True
        PopupMenuTool50.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool83, ButtonTool211, ButtonTool88, ButtonTool212})
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool213.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool213.SharedPropsInternal.Caption = "RobotNet Documentation"
        ButtonTool213.SharedPropsInternal.Category = "MainMenu"
        ButtonTool213.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool214.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool214.SharedPropsInternal.Caption = "Web Page"
        ButtonTool214.SharedPropsInternal.Category = "MainMenu"
        ButtonTool215.SharedPropsInternal.Caption = "Read Me"
        ButtonTool215.SharedPropsInternal.Category = "MainMenu"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool216.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        ButtonTool216.SharedPropsInternal.Caption = "Version"
        ButtonTool216.SharedPropsInternal.Category = "MainMenu"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        ButtonTool24.SharedPropsInternal.Caption = "My Profile"
        ButtonTool34.SharedPropsInternal.Caption = "Regions"
        ButtonTool217.SharedPropsInternal.Caption = "Client Types"
        ButtonTool218.SharedPropsInternal.Caption = "Payment Methods"
        StateButtonTool3.SharedPropsInternal.Caption = "Currencies"
        Appearance33.Image = 5
        ButtonTool219.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        ButtonTool219.SharedPropsInternal.Caption = "Add a Supplier"
        Appearance34.Image = 14
        ButtonTool14.SharedPropsInternal.AppearancesSmall.Appearance = Appearance34
        ButtonTool14.SharedPropsInternal.Caption = "Add a Product"
        Appearance35.Image = 2
        ButtonTool15.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        ButtonTool15.SharedPropsInternal.Caption = "Database Location"
        ButtonTool105.SharedPropsInternal.Caption = "Types of Contracts"
        ButtonTool106.SharedPropsInternal.Caption = "Alternative Code"
        ButtonTool107.SharedPropsInternal.Caption = "Departments"
        ButtonTool108.SharedPropsInternal.Caption = "Grid of Discounts"
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool220.SharedPropsInternal.AppearancesSmall.Appearance = Appearance36
        ButtonTool220.SharedPropsInternal.Caption = "Send a Message"
        PopupMenuTool51.SharedPropsInternal.Caption = "Discounts"
        PopupMenuTool51.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool51.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool33, ButtonTool221})
        ButtonTool222.SharedPropsInternal.Caption = "Client Discounts"
        ButtonTool223.SharedPropsInternal.Caption = "Supplier Discounts"
        ButtonTool224.SharedPropsInternal.Caption = "List of Quotation Status"
        ButtonTool192.SharedPropsInternal.Caption = "Table of Reasons"
        ButtonTool193.SharedPropsInternal.Caption = "Generic References"
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        ButtonTool225.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        ButtonTool225.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool226.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool32.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool49.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool227.SharedPropsInternal.Caption = "Barcodes"
        Me.MainMenu0K.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool17, PopupMenuTool18, ButtonTool21, ButtonTool22, ButtonTool68, PopupMenuTool46, ButtonTool84, ButtonTool89, ButtonTool92, PopupMenuTool24, ButtonTool314, ButtonTool315, ButtonTool316, ButtonTool317, ButtonTool87, PopupMenuTool48, ButtonTool204, ButtonTool205, ButtonTool206, PopupMenuTool49, ButtonTool207, ButtonTool208, ButtonTool209, ButtonTool210, PopupMenuTool50, ButtonTool213, ButtonTool214, ButtonTool215, ButtonTool216, ButtonTool24, ButtonTool34, ButtonTool217, ButtonTool218, StateButtonTool3, ButtonTool219, ButtonTool14, ButtonTool15, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool220, PopupMenuTool51, ButtonTool222, ButtonTool223, ButtonTool224, ButtonTool192, ButtonTool193, ButtonTool225, ButtonTool226, ButtonTool32, ButtonTool49, ButtonTool227})
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1498, 28)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Right"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 692)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu0K
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Top"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1498, 28)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0K
        '
        '_PCFK80_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 720)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFK80_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1498, 0)
        Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu0K
        '
        'PCFK80_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1498, 744)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFK80_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFK80_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Client Quotations"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sScan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0K, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
