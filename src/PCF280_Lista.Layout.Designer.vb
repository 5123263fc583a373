Partial Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF280_Lista))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reels")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu02")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add a Supplier")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCompras1")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Internet Speed Test")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCompras1")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtTop10")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Internet Speed Test")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add a Supplier")
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Node1 = New PureComponents.Navigator.Node
        Me.Node2 = New PureComponents.Navigator.Node
        Me.Node4 = New PureComponents.Navigator.Node
        Me.Node5 = New PureComponents.Navigator.Node
        Me.Node3 = New PureComponents.Navigator.Node
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.Context280 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvoiceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GuiaDeRemessaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.NotaDeCréditoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DevoluçãoDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcertoDePreçosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotaDeDébitoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RequestDeDevolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualizaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CabeçalhoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComverteGuiaEmInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalDeComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecalculaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NúmeroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SequênciaDeVisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NúmeroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DataToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ArquivoElectrónicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me._PCF280_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu02 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF280_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.SubMenu3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuiaDeRemessaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.NotaDeCréditoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotaDeDébitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.RequestDeDevoluçãoDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context280.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SubMenu3.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 92)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(35, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(181, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 226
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
        Me.Group3.Text = "Quotations"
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
        Me.Group6.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node4, Me.Node5, Me.Node3})
        Me.Group6.Text = "Purchases"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle1
        Me.Node1.Group = Me.Group6
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.None
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "All"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle2
        Me.Node2.Group = Me.Group6
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.None
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Invoices"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 2
        Me.Node4.BackgroundStyle = NodeBackgroundStyle3
        Me.Node4.Group = Me.Group6
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.None
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "N/Crédito"
        '
        'Node5
        '
        Me.Node5._Navigator = Me.eBar
        Me.Node5._Order = 3
        Me.Node5.BackgroundStyle = NodeBackgroundStyle4
        Me.Node5.Group = Me.Group6
        Me.Node5.Navigator = Me.eBar
        Me.Node5.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.None
        Me.Node5.Parent = Nothing
        Me.Node5.Text = "N/Débito"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 4
        Me.Node3.BackgroundStyle = NodeBackgroundStyle5
        Me.Node3.Group = Me.Group6
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.None
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Shipping Documents"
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
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Supplier"
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Number"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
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
        Me.Grid1.BackColor = System.Drawing.Color.PeachPuff
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.Context280
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 92)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1308, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 144
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context280
        '
        Me.Context280.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdicionaUmNovoDocumentoToolStripMenuItem, Me.VisualizaDocumentoToolStripMenuItem, Me.ImprimeToolStripMenuItem, Me.ToolStripSeparator5, Me.EliminaToolStripMenuItem, Me.ToolStripSeparator6, Me.MudaNúmeroDeDoocumentoToolStripMenuItem, Me.ComverteGuiaEmInvoiceToolStripMenuItem, Me.TotalDeComprasToolStripMenuItem, Me.RecalculaDocumentoToolStripMenuItem, Me.ToolStripSeparator7, Me.PesquisaToolStripMenuItem, Me.SequênciaDeVisualizaçãoToolStripMenuItem, Me.ArquivoElectrónicoToolStripMenuItem})
        Me.Context280.Name = "ContextMenuStrip1"
        Me.Context280.Size = New System.Drawing.Size(293, 264)
        '
        'AdicionaUmNovoDocumentoToolStripMenuItem
        '
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceToolStripMenuItem1, Me.GuiaDeRemessaToolStripMenuItem1, Me.ToolStripSeparator3, Me.NotaDeCréditoToolStripMenuItem1, Me.NotaDeDébitoToolStripMenuItem1, Me.ToolStripSeparator4, Me.RequestDeDevolToolStripMenuItem, Me.GuiaDeEntradaDeMaterialToolStripMenuItem})
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Image = CType(resources.GetObject("AdicionaUmNovoDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Name = "AdicionaUmNovoDocumentoToolStripMenuItem"
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Text = "Add a New Document"
        '
        'InvoiceToolStripMenuItem1
        '
        Me.InvoiceToolStripMenuItem1.Name = "InvoiceToolStripMenuItem1"
        Me.InvoiceToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InvoiceToolStripMenuItem1.Text = "Invoice"
        '
        'GuiaDeRemessaToolStripMenuItem1
        '
        Me.GuiaDeRemessaToolStripMenuItem1.Name = "GuiaDeRemessaToolStripMenuItem1"
        Me.GuiaDeRemessaToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.GuiaDeRemessaToolStripMenuItem1.Text = "Shipping Document"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(212, 6)
        '
        'NotaDeCréditoToolStripMenuItem1
        '
        Me.NotaDeCréditoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DevoluçãoDeMaterialToolStripMenuItem, Me.AcertoDePreçosToolStripMenuItem})
        Me.NotaDeCréditoToolStripMenuItem1.Name = "NotaDeCréditoToolStripMenuItem1"
        Me.NotaDeCréditoToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.NotaDeCréditoToolStripMenuItem1.Text = "Credit Note"
        '
        'DevoluçãoDeMaterialToolStripMenuItem
        '
        Me.DevoluçãoDeMaterialToolStripMenuItem.Name = "DevoluçãoDeMaterialToolStripMenuItem"
        Me.DevoluçãoDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.DevoluçãoDeMaterialToolStripMenuItem.Text = "Devolução de Material"
        '
        'AcertoDePreçosToolStripMenuItem
        '
        Me.AcertoDePreçosToolStripMenuItem.Name = "AcertoDePreçosToolStripMenuItem"
        Me.AcertoDePreçosToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AcertoDePreçosToolStripMenuItem.Text = "Acerto de Preços"
        '
        'NotaDeDébitoToolStripMenuItem1
        '
        Me.NotaDeDébitoToolStripMenuItem1.Name = "NotaDeDébitoToolStripMenuItem1"
        Me.NotaDeDébitoToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.NotaDeDébitoToolStripMenuItem1.Text = "Debit Note"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(212, 6)
        '
        'RequestDeDevolToolStripMenuItem
        '
        Me.RequestDeDevolToolStripMenuItem.Name = "RequestDeDevolToolStripMenuItem"
        Me.RequestDeDevolToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.RequestDeDevolToolStripMenuItem.Text = "Return of Merchandise"
        '
        'GuiaDeEntradaDeMaterialToolStripMenuItem
        '
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Name = "GuiaDeEntradaDeMaterialToolStripMenuItem"
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.GuiaDeEntradaDeMaterialToolStripMenuItem.Text = "Reception of Merchandise "
        '
        'VisualizaDocumentoToolStripMenuItem
        '
        Me.VisualizaDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CabeçalhoToolStripMenuItem, Me.DetailsToolStripMenuItem})
        Me.VisualizaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("VisualizaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizaDocumentoToolStripMenuItem.Name = "VisualizaDocumentoToolStripMenuItem"
        Me.VisualizaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.VisualizaDocumentoToolStripMenuItem.Text = "View a Document"
        '
        'CabeçalhoToolStripMenuItem
        '
        Me.CabeçalhoToolStripMenuItem.Name = "CabeçalhoToolStripMenuItem"
        Me.CabeçalhoToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CabeçalhoToolStripMenuItem.Text = "Header"
        '
        'DetailsToolStripMenuItem
        '
        Me.DetailsToolStripMenuItem.Name = "DetailsToolStripMenuItem"
        Me.DetailsToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.DetailsToolStripMenuItem.Text = "Details"
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.Image = CType(resources.GetObject("ImprimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ImprimeToolStripMenuItem.Text = "Print"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(289, 6)
        '
        'EliminaToolStripMenuItem
        '
        Me.EliminaToolStripMenuItem.Image = CType(resources.GetObject("EliminaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.EliminaToolStripMenuItem.Text = "Delete"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(289, 6)
        '
        'MudaNúmeroDeDoocumentoToolStripMenuItem
        '
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Image = CType(resources.GetObject("MudaNúmeroDeDoocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Name = "MudaNúmeroDeDoocumentoToolStripMenuItem"
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.MudaNúmeroDeDoocumentoToolStripMenuItem.Text = "Change Document Number"
        '
        'ComverteGuiaEmInvoiceToolStripMenuItem
        '
        Me.ComverteGuiaEmInvoiceToolStripMenuItem.Image = CType(resources.GetObject("ComverteGuiaEmInvoiceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComverteGuiaEmInvoiceToolStripMenuItem.Name = "ComverteGuiaEmInvoiceToolStripMenuItem"
        Me.ComverteGuiaEmInvoiceToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ComverteGuiaEmInvoiceToolStripMenuItem.Text = "Create Invoice from Shipping Documents"
        '
        'TotalDeComprasToolStripMenuItem
        '
        Me.TotalDeComprasToolStripMenuItem.Image = CType(resources.GetObject("TotalDeComprasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TotalDeComprasToolStripMenuItem.Name = "TotalDeComprasToolStripMenuItem"
        Me.TotalDeComprasToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.TotalDeComprasToolStripMenuItem.Text = "Total Purchases Graph"
        '
        'RecalculaDocumentoToolStripMenuItem
        '
        Me.RecalculaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("RecalculaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RecalculaDocumentoToolStripMenuItem.Name = "RecalculaDocumentoToolStripMenuItem"
        Me.RecalculaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.RecalculaDocumentoToolStripMenuItem.Text = "Recalculate a Document"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(289, 6)
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NúmeroToolStripMenuItem, Me.SupplierToolStripMenuItem, Me.DataToolStripMenuItem})
        Me.PesquisaToolStripMenuItem.Image = CType(resources.GetObject("PesquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.PesquisaToolStripMenuItem.Text = "Search"
        '
        'NúmeroToolStripMenuItem
        '
        Me.NúmeroToolStripMenuItem.Name = "NúmeroToolStripMenuItem"
        Me.NúmeroToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.NúmeroToolStripMenuItem.Text = "Number"
        '
        'SupplierToolStripMenuItem
        '
        Me.SupplierToolStripMenuItem.Name = "SupplierToolStripMenuItem"
        Me.SupplierToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SupplierToolStripMenuItem.Text = "Supplier"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.DataToolStripMenuItem.Text = "Date"
        '
        'SequênciaDeVisualizaçãoToolStripMenuItem
        '
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NúmeroToolStripMenuItem1, Me.SupplierToolStripMenuItem1, Me.DataToolStripMenuItem1})
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Image = CType(resources.GetObject("SequênciaDeVisualizaçãoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Name = "SequênciaDeVisualizaçãoToolStripMenuItem"
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Text = "View Sequence"
        '
        'NúmeroToolStripMenuItem1
        '
        Me.NúmeroToolStripMenuItem1.Name = "NúmeroToolStripMenuItem1"
        Me.NúmeroToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.NúmeroToolStripMenuItem1.Text = "Number"
        '
        'SupplierToolStripMenuItem1
        '
        Me.SupplierToolStripMenuItem1.Name = "SupplierToolStripMenuItem1"
        Me.SupplierToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.SupplierToolStripMenuItem1.Text = "Supplier"
        '
        'DataToolStripMenuItem1
        '
        Me.DataToolStripMenuItem1.Name = "DataToolStripMenuItem1"
        Me.DataToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.DataToolStripMenuItem1.Text = "Date"
        '
        'ArquivoElectrónicoToolStripMenuItem
        '
        Me.ArquivoElectrónicoToolStripMenuItem.Image = CType(resources.GetObject("ArquivoElectrónicoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArquivoElectrónicoToolStripMenuItem.Name = "ArquivoElectrónicoToolStripMenuItem"
        Me.ArquivoElectrónicoToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ArquivoElectrónicoToolStripMenuItem.Text = "Electronic Documents"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Detalhes"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.WordWrapAtImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool12.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool12.SharedPropsInternal.Caption = "Help"
        ButtonTool12.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool13.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool13.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool13.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool14.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool14.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool15.SharedPropsInternal.Caption = "Cli"
        ButtonTool15.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool16.SharedPropsInternal.Caption = "Exit"
        ButtonTool16.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool17.SharedPropsInternal.Caption = "Supplier"
        ButtonTool17.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool18.SharedPropsInternal.Caption = "Prod"
        ButtonTool18.SharedPropsInternal.ToolTipText = "Products File"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool19.SharedPropsInternal.Caption = "Calc"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool20.SharedPropsInternal.Caption = "Calº"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool21.SharedPropsInternal.Caption = "Menu"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool22.SharedPropsInternal.Caption = "Mail"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool23.SharedPropsInternal.Caption = "Scanner"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool24.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool25.SharedPropsInternal.Caption = "CRM"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool26.SharedPropsInternal.Caption = "Totais"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Gráfico de Totais de Compras"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool27.SharedPropsInternal.Caption = "Agenda"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool28.SharedPropsInternal.Caption = "Reels"
        ButtonTool28.SharedPropsInternal.ToolTipText = "File de Bobines"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool29.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool29.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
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
        Me.Panel1.Size = New System.Drawing.Size(1515, 64)
        Me.Panel1.TabIndex = 146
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
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1515, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Bottom
        '
        Me._Teste2_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Teste2_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._Teste2_Toolbars_Dock_Area_Bottom.Name = "_Teste2_Toolbars_Dock_Area_Bottom"
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._Teste2_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Left
        '
        Me._Teste2_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Teste2_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._Teste2_Toolbars_Dock_Area_Left.Name = "_Teste2_Toolbars_Dock_Area_Left"
        Me._Teste2_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Right
        '
        Me._Teste2_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Teste2_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 28)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1496, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(19, 632)
        Me.VScroll1.TabIndex = 145
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.ZoomSlider
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Toggle
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Toggle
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
        Me.StatusBar1.Size = New System.Drawing.Size(1515, 24)
        Me.StatusBar1.TabIndex = 151
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Name = "_PCF280_Lista_Toolbars_Dock_Area_Left"
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._PCF280_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu02
        '
        'MainMenu02
        '
        Me.MainMenu02.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu02.DesignerFlags = 1
        Me.MainMenu02.DockWithinContainer = Me
        Me.MainMenu02.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu02.LockToolbars = True
        Me.MainMenu02.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.MainMenu02.ShowFontNamesInFont = False
        Me.MainMenu02.ShowFullMenusDelay = 500
        Me.MainMenu02.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.VisualStudio2008
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar2.Text = "Main Menu Suppliers"
        Me.MainMenu02.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.MainMenu02.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Options"
        PopupMenuTool5.SharedPropsInternal.Category = "Options"
        ButtonTool31.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33})
        PopupMenuTool7.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool7.SharedPropsInternal.Category = "Options"
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34, ButtonTool35})
        ButtonTool36.SharedPropsInternal.Caption = "Compras por Produto"
        ButtonTool36.SharedPropsInternal.Category = "Options"
        ButtonTool37.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool37.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool38, ButtonTool39, ButtonTool40, PopupMenuTool9})
        ButtonTool41.SharedPropsInternal.Caption = "Clients File"
        ButtonTool41.SharedPropsInternal.Category = "MainMenu"
        ButtonTool41.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        ButtonTool42.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool42.SharedPropsInternal.Category = "MainMenu"
        ButtonTool42.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        ButtonTool43.SharedPropsInternal.Caption = "Products File"
        ButtonTool43.SharedPropsInternal.Category = "MainMenu"
        ButtonTool43.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool10.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49, ButtonTool50, StateButtonTool1, ButtonTool51, ButtonTool52})
        ButtonTool53.SharedPropsInternal.Caption = "Banks"
        ButtonTool53.SharedPropsInternal.Category = "MainMenu"
        ButtonTool54.SharedPropsInternal.Caption = "Salesmen"
        ButtonTool54.SharedPropsInternal.Category = "MainMenu"
        ButtonTool55.SharedPropsInternal.Caption = "Discounts"
        ButtonTool55.SharedPropsInternal.Category = "MainMenu"
        ButtonTool56.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool56.SharedPropsInternal.Category = "MainMenu"
        ButtonTool57.SharedPropsInternal.Caption = "Product Families"
        ButtonTool57.SharedPropsInternal.Category = "MainMenu"
        ButtonTool58.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool58.SharedPropsInternal.Category = "MainMenu"
        ButtonTool58.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool11.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        ButtonTool62.InstanceProps.IsFirstInGroup = True
        ButtonTool65.InstanceProps.IsFirstInGroup = True
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool59, ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65})
        ButtonTool66.SharedPropsInternal.Caption = "Send Email"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        ButtonTool67.SharedPropsInternal.Caption = "Calculator"
        ButtonTool67.SharedPropsInternal.Category = "MainMenu"
        ButtonTool68.SharedPropsInternal.Caption = "Calendar"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72})
        ButtonTool73.SharedPropsInternal.Caption = "Português"
        ButtonTool73.SharedPropsInternal.Category = "MainMenu"
        ButtonTool74.SharedPropsInternal.Caption = "Inglês"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool75.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool75.SharedPropsInternal.Category = "MainMenu"
        ButtonTool76.SharedPropsInternal.Caption = "Francês"
        ButtonTool76.SharedPropsInternal.Category = "MainMenu"
        ButtonTool77.SharedPropsInternal.Caption = "Database Location"
        ButtonTool77.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.SharedPropsInternal.Caption = "Help"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool79.InstanceProps.IsFirstInGroup = True
        ButtonTool81.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81})
        ButtonTool82.SharedPropsInternal.Caption = "RobotNet Documentation"
        ButtonTool82.SharedPropsInternal.Category = "MainMenu"
        ButtonTool82.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        ButtonTool83.SharedPropsInternal.Caption = "Web Page"
        ButtonTool83.SharedPropsInternal.Category = "MainMenu"
        ButtonTool84.SharedPropsInternal.Caption = "Read Me"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        ButtonTool85.SharedPropsInternal.Caption = "Version"
        ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        ButtonTool86.SharedPropsInternal.Caption = "My Profile"
        ButtonTool86.SharedPropsInternal.Category = "MainMenu"
        ButtonTool87.SharedPropsInternal.Caption = "Regions"
        ButtonTool87.SharedPropsInternal.Category = "MainMenu"
        ButtonTool88.SharedPropsInternal.Caption = "Client Types"
        ButtonTool88.SharedPropsInternal.Category = "MainMenu"
        ButtonTool89.SharedPropsInternal.Caption = "Payment Methods"
        ButtonTool89.SharedPropsInternal.Category = "MainMenu"
        StateButtonTool2.SharedPropsInternal.Caption = "Currencies"
        StateButtonTool2.SharedPropsInternal.Category = "MainMenu"
        Appearance14.Image = CType(5, Object)
        ButtonTool90.SharedPropsInternal.AppearancesSmall.Appearance = Appearance14
        ButtonTool90.SharedPropsInternal.Caption = "Add a Supplier"
        ButtonTool90.SharedPropsInternal.Category = "MainMenu"
        Appearance15.Image = CType(14, Object)
        ButtonTool91.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        ButtonTool91.SharedPropsInternal.Caption = "Add a Product"
        ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        ButtonTool92.SharedPropsInternal.Caption = "Documents de Supplier"
        ButtonTool92.SharedPropsInternal.Category = "Options"
        ButtonTool93.SharedPropsInternal.Caption = "Compras por Produto"
        ButtonTool93.SharedPropsInternal.Category = "Options"
        ButtonTool94.SharedPropsInternal.Caption = "Maiores Suppliers"
        ButtonTool94.SharedPropsInternal.Category = "Options"
        ButtonTool95.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool95.SharedPropsInternal.Category = "miInternetSpeed"
        ButtonTool96.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool97.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool98.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool99.SharedPropsInternal.Caption = "Barcodes"
        ButtonTool100.SharedPropsInternal.Caption = "Add a Supplier"
        Me.MainMenu02.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool7, ButtonTool36, ButtonTool37, PopupMenuTool8, ButtonTool41, ButtonTool42, ButtonTool43, PopupMenuTool10, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, PopupMenuTool11, ButtonTool66, ButtonTool67, ButtonTool68, PopupMenuTool12, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, ButtonTool77, PopupMenuTool13, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, StateButtonTool2, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100})
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1515, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Name = "_PCF280_Lista_Toolbars_Dock_Area_Right"
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._PCF280_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu02
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Name = "_PCF280_Lista_Toolbars_Dock_Area_Top"
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1515, 28)
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu02
        '
        '_PCF280_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCF280_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1515, 0)
        Me._PCF280_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu02
        '
        'SubMenu3
        '
        Me.SubMenu3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceToolStripMenuItem, Me.GuiaDeRemessaToolStripMenuItem, Me.ToolStripSeparator1, Me.NotaDeCréditoToolStripMenuItem, Me.NotaDeDébitoToolStripMenuItem, Me.ToolStripSeparator2, Me.RequestDeDevoluçãoDeMaterialToolStripMenuItem, Me.GuiaDeEntregaDeMaterialToolStripMenuItem})
        Me.SubMenu3.Name = "SubMenu3"
        Me.SubMenu3.Size = New System.Drawing.Size(254, 148)
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.InvoiceToolStripMenuItem.Text = "Invoice"
        '
        'GuiaDeRemessaToolStripMenuItem
        '
        Me.GuiaDeRemessaToolStripMenuItem.Name = "GuiaDeRemessaToolStripMenuItem"
        Me.GuiaDeRemessaToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.GuiaDeRemessaToolStripMenuItem.Text = "Shipping Document"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(250, 6)
        '
        'NotaDeCréditoToolStripMenuItem
        '
        Me.NotaDeCréditoToolStripMenuItem.Name = "NotaDeCréditoToolStripMenuItem"
        Me.NotaDeCréditoToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.NotaDeCréditoToolStripMenuItem.Text = "Credit Note"
        '
        'NotaDeDébitoToolStripMenuItem
        '
        Me.NotaDeDébitoToolStripMenuItem.Name = "NotaDeDébitoToolStripMenuItem"
        Me.NotaDeDébitoToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.NotaDeDébitoToolStripMenuItem.Text = "Debit Note"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(250, 6)
        '
        'RequestDeDevoluçãoDeMaterialToolStripMenuItem
        '
        Me.RequestDeDevoluçãoDeMaterialToolStripMenuItem.Name = "RequestDeDevoluçãoDeMaterialToolStripMenuItem"
        Me.RequestDeDevoluçãoDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.RequestDeDevoluçãoDeMaterialToolStripMenuItem.Text = "Request de Devolução de Material"
        '
        'GuiaDeEntregaDeMaterialToolStripMenuItem
        '
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Name = "GuiaDeEntregaDeMaterialToolStripMenuItem"
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.GuiaDeEntregaDeMaterialToolStripMenuItem.Text = "Guia de Entrega de Material"
        '
        'PCF280_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1515, 748)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF280_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Supplier Documents"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context280.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SubMenu3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
