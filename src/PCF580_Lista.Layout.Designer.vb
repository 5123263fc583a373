Partial Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NavigatorStyle2 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF580_Lista))
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Receipt")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Receipt")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim StatusBarPanelNUM As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim StatusBarPanelCAPS As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtratoClientes")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Contas Correntes")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintCCClientes")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Letras")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Integradas")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Balancetes")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintCCClientes")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Letras")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Integradas")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices Atrazadas")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Juros em Invoices Atrazadas")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Risco de Crédito")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pagamentos Atrazados")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Previsão de Cash Flow")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miFolha")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Node15 = New PureComponents.Navigator.Node()
        Me.Node16 = New PureComponents.Navigator.Node()
        Me.Node17 = New PureComponents.Navigator.Node()
        Me.Node19 = New PureComponents.Navigator.Node()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context580X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.miModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.miDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.miPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFindReceipt = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFindDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.miFinfClient = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.miSeq = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSeqCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSeqDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.miSeqInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.miCCorr = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_1_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu05 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sCopys = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context580X.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCopys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 631)
        NavigatorStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(21, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dot
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle2.DefaultGroupStyle = GroupStyle1
        NavigatorStyle2.GroupSize = PureComponents.Navigator.GroupSize.Size34
        NavigatorStyle2.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle2
        Me.eBar.TabIndex = 161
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
        Me.Group4.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node15, Me.Node16, Me.Node17, Me.Node19})
        Me.Group4.Text = "Received"
        '
        'Node15
        '
        Me.Node15._Navigator = Me.eBar
        Me.Node15._Order = 0
        Me.Node15.BackgroundStyle = NodeBackgroundStyle1
        Me.Node15.Group = Me.Group4
        Me.Node15.Navigator = Me.eBar
        Me.Node15.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Parent
        Me.Node15.Parent = Nothing
        Me.Node15.Text = "All"
        '
        'Node16
        '
        Me.Node16._Navigator = Me.eBar
        Me.Node16._Order = 1
        Me.Node16.BackgroundStyle = NodeBackgroundStyle2
        Me.Node16.Group = Me.Group4
        Me.Node16.Navigator = Me.eBar
        Me.Node16.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Parent
        Me.Node16.Parent = Nothing
        Me.Node16.Text = "Cheques"
        '
        'Node17
        '
        Me.Node17._Navigator = Me.eBar
        Me.Node17._Order = 2
        Me.Node17.BackgroundStyle = NodeBackgroundStyle3
        Me.Node17.Group = Me.Group4
        Me.Node17.Navigator = Me.eBar
        Me.Node17.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Parent
        Me.Node17.Parent = Nothing
        Me.Node17.Text = "Postdated"
        '
        'Node19
        '
        Me.Node19._Navigator = Me.eBar
        Me.Node19._Order = 3
        Me.Node19.BackgroundStyle = NodeBackgroundStyle4
        Me.Node19.Group = Me.Group4
        Me.Node19.Navigator = Me.eBar
        Me.Node19.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Parent
        Me.Node19.Parent = Nothing
        Me.Node19.Text = "Credit Notes"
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
        Me.Grid1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.Context580X
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.Grid1.Size = New System.Drawing.Size(1082, 631)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 148
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context580X
        '
        Me.Context580X.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.Context580X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miView, Me.ToolStripSeparator1, Me.miModify, Me.miDel, Me.miPrint, Me.miFind, Me.ToolStripSeparator2, Me.miSeq, Me.miCCorr})
        Me.Context580X.Name = "Context590X"
        Me.Context580X.Size = New System.Drawing.Size(179, 282)
        '
        'miView
        '
        Me.miView.Image = CType(resources.GetObject("miView.Image"), System.Drawing.Image)
        Me.miView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miView.Name = "miView"
        Me.miView.Size = New System.Drawing.Size(178, 38)
        Me.miView.Text = "View Receipt"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(175, 6)
        '
        'miModify
        '
        Me.miModify.Image = CType(resources.GetObject("miModify.Image"), System.Drawing.Image)
        Me.miModify.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miModify.Name = "miModify"
        Me.miModify.Size = New System.Drawing.Size(178, 38)
        Me.miModify.Text = "Modify Receipt"
        '
        'miDel
        '
        Me.miDel.Image = CType(resources.GetObject("miDel.Image"), System.Drawing.Image)
        Me.miDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miDel.Name = "miDel"
        Me.miDel.Size = New System.Drawing.Size(178, 38)
        Me.miDel.Text = "Delete Receipt"
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(178, 38)
        Me.miPrint.Text = "Print Receipt"
        '
        'miFind
        '
        Me.miFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miFindReceipt, Me.miFindDate, Me.miFinfClient})
        Me.miFind.Image = CType(resources.GetObject("miFind.Image"), System.Drawing.Image)
        Me.miFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miFind.Name = "miFind"
        Me.miFind.Size = New System.Drawing.Size(178, 38)
        Me.miFind.Text = "Find a Receipt"
        '
        'miFindReceipt
        '
        Me.miFindReceipt.Name = "miFindReceipt"
        Me.miFindReceipt.Size = New System.Drawing.Size(113, 22)
        Me.miFindReceipt.Text = "Receipt"
        '
        'miFindDate
        '
        Me.miFindDate.Name = "miFindDate"
        Me.miFindDate.Size = New System.Drawing.Size(113, 22)
        Me.miFindDate.Text = "Date"
        '
        'miFinfClient
        '
        Me.miFinfClient.Name = "miFinfClient"
        Me.miFinfClient.Size = New System.Drawing.Size(113, 22)
        Me.miFinfClient.Text = "Client"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(175, 6)
        '
        'miSeq
        '
        Me.miSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miSeqCli, Me.miSeqDate, Me.miSeqInv})
        Me.miSeq.Image = CType(resources.GetObject("miSeq.Image"), System.Drawing.Image)
        Me.miSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miSeq.Name = "miSeq"
        Me.miSeq.Size = New System.Drawing.Size(178, 38)
        Me.miSeq.Text = "Sequence"
        '
        'miSeqCli
        '
        Me.miSeqCli.Name = "miSeqCli"
        Me.miSeqCli.Size = New System.Drawing.Size(200, 22)
        Me.miSeqCli.Text = "Sort by Client Code"
        '
        'miSeqDate
        '
        Me.miSeqDate.Name = "miSeqDate"
        Me.miSeqDate.Size = New System.Drawing.Size(200, 22)
        Me.miSeqDate.Text = "Sort by Receipt Date"
        '
        'miSeqInv
        '
        Me.miSeqInv.Name = "miSeqInv"
        Me.miSeqInv.Size = New System.Drawing.Size(200, 22)
        Me.miSeqInv.Text = "Sort by Receipt Number"
        '
        'miCCorr
        '
        Me.miCCorr.Image = CType(resources.GetObject("miCCorr.Image"), System.Drawing.Image)
        Me.miCCorr.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miCCorr.Name = "miCCorr"
        Me.miCCorr.Size = New System.Drawing.Size(178, 38)
        Me.miCCorr.Text = "Current Account"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Number"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Client"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_1_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1288, 64)
        Me.Panel1.TabIndex = 150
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
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.Toolbar1.Ribbon.Caption = "RobotNet"
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.FloatingLocation = New System.Drawing.Point(498, 421)
        UltraToolbar2.FloatingSize = New System.Drawing.Size(1365, 112)
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12})
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.None
        UltraToolbar2.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Below
        UltraToolbar2.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.None
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndTextVertical
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool13.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool13.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool13.SharedPropsInternal.Caption = "Help"
        ButtonTool13.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool14.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool14.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool15.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool15.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool16.SharedPropsInternal.Caption = "Cli"
        ButtonTool16.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool17.SharedPropsInternal.Caption = "Exit"
        ButtonTool17.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool18.SharedPropsInternal.Caption = "Supplier"
        ButtonTool18.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool19.SharedPropsInternal.Caption = "Prod"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Products File"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool20.SharedPropsInternal.Caption = "Calc"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool21.SharedPropsInternal.Caption = "Calº"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool22.SharedPropsInternal.Caption = "Menu"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool23.SharedPropsInternal.Caption = "Mail"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool24.SharedPropsInternal.Caption = "Scanner"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool25.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance49.Image = CType(resources.GetObject("Appearance49.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool26.SharedPropsInternal.Caption = "CRM"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool27.SharedPropsInternal.Caption = "Receipt"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Print um Recibo"
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        ButtonTool28.SharedPropsInternal.Caption = "C/Corr"
        ButtonTool28.SharedPropsInternal.ToolTipText = "Conta Corrente de um Cliente"
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        ButtonTool29.SharedPropsInternal.Caption = "Agenda"
        ButtonTool29.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance54.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance54
        ButtonTool30.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Left
        '
        Me._Panel1_Toolbars_Dock_Area_1_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_1_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Left.Location = New System.Drawing.Point(0, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Left.Name = "_Panel1_Toolbars_Dock_Area_1_Left"
        Me._Panel1_Toolbars_Dock_Area_1_Left.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_1_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Right
        '
        Me._Panel1_Toolbars_Dock_Area_1_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_1_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Right.Location = New System.Drawing.Point(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Right.Name = "_Panel1_Toolbars_Dock_Area_1_Right"
        Me._Panel1_Toolbars_Dock_Area_1_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_1_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Top
        '
        Me._Panel1_Toolbars_Dock_Area_1_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_1_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_1_Top.Name = "_Panel1_Toolbars_Dock_Area_1_Top"
        Me._Panel1_Toolbars_Dock_Area_1_Top.Size = New System.Drawing.Size(1288, 63)
        Me._Panel1_Toolbars_Dock_Area_1_Top.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_1_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Name = "_Panel1_Toolbars_Dock_Area_1_Bottom"
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._Panel1_Toolbars_Dock_Area_1_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Detalhes"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 723)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance14
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateTime
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance15
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        StatusBarPanelNUM.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.IconAndText
        StatusBarPanelNUM.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        StatusBarPanelNUM.Width = 35
        StatusBarPanelCAPS.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.IconAndText
        StatusBarPanelCAPS.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        StatusBarPanelCAPS.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        StatusBarPanelCAPS.Width = 40
        UltraStatusPanel3.Key = "SysName"
        UltraStatusPanel3.Text = "RobotNet"
        UltraStatusPanel4.Key = "Version"
        UltraStatusPanel4.Text = "Ver 1.0"
        UltraStatusPanel4.Width = 120
        UltraStatusPanel5.Key = "Licence"
        UltraStatusPanel5.Text = "Licensed to:"
        UltraStatusPanel5.Width = 370
        UltraStatusPanel6.Key = "Copyright"
        UltraStatusPanel6.Text = "Copyright Bluefield Systems 2017"
        UltraStatusPanel6.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, StatusBarPanelNUM, StatusBarPanelCAPS, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6})
        Me.StatusBar1.Size = New System.Drawing.Size(1288, 24)
        Me.StatusBar1.TabIndex = 153
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        '_PCFL80_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Toolbars_Dock_Area_Top.Name = "_PCFL80_Toolbars_Dock_Area_Top"
        Me._PCFL80_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 28)
        Me._PCFL80_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu05
        '
        'MainMenu05
        '
        Me.MainMenu05.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu05.DesignerFlags = 1
        Me.MainMenu05.DockWithinContainer = Me
        Me.MainMenu05.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu05.ImageListLarge = Me.ImageList2
        Me.MainMenu05.LockToolbars = True
        Me.MainMenu05.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.MainMenu05.ShowFontNamesInFont = False
        Me.MainMenu05.ShowFullMenusDelay = 500
        Me.MainMenu05.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2000
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar1.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.None
        UltraToolbar1.Text = "Main Menu Clientes"
        Me.MainMenu05.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.MainMenu05.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.None
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Options"
        PopupMenuTool5.SharedPropsInternal.Category = "MainMenu"
        ButtonTool32.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34})
        Appearance18.Image = "Printer 1.png"
        PopupMenuTool7.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        PopupMenuTool7.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool7.SharedPropsInternal.Category = "MainMenu"
        ButtonTool36.InstanceProps.IsFirstInGroup = True
        ButtonTool41.InstanceProps.IsFirstInGroup = True
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42})
        ButtonTool43.SharedPropsInternal.Caption = "Accounts Receivals por Salesperson"
        ButtonTool43.SharedPropsInternal.Category = "MainMenu"
        ButtonTool44.SharedPropsInternal.Caption = "Orders Sent to Warehouse"
        ButtonTool44.SharedPropsInternal.Category = "MainMenu"
        ButtonTool45.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool45.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool46, ButtonTool47, ButtonTool48, PopupMenuTool9})
        ButtonTool49.SharedPropsInternal.Caption = "Clients File"
        ButtonTool49.SharedPropsInternal.Category = "MainMenu"
        ButtonTool49.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        ButtonTool50.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool50.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        ButtonTool51.SharedPropsInternal.Caption = "Products File"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        ButtonTool51.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool10.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool52, ButtonTool53, PopupMenuTool11, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool59, ButtonTool60, ButtonTool61})
        ButtonTool62.SharedPropsInternal.Caption = "Banks"
        ButtonTool62.SharedPropsInternal.Category = "MainMenu"
        ButtonTool63.SharedPropsInternal.Caption = "Salespeople"
        ButtonTool63.SharedPropsInternal.Category = "MainMenu"
        ButtonTool64.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool64.SharedPropsInternal.Category = "MainMenu"
        ButtonTool65.SharedPropsInternal.Caption = "Families/Classes of Products"
        ButtonTool65.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool66.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool66.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        ButtonTool66.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool12.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        ButtonTool70.InstanceProps.IsFirstInGroup = True
        ButtonTool73.InstanceProps.IsFirstInGroup = True
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73})
        ButtonTool74.SharedPropsInternal.Caption = "Send Email"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool75.SharedPropsInternal.Caption = "Calculator"
        ButtonTool75.SharedPropsInternal.Category = "MainMenu"
        ButtonTool76.SharedPropsInternal.Caption = "Calendar"
        ButtonTool76.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80})
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool81.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool81.SharedPropsInternal.Caption = "Português"
        ButtonTool81.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool82.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool82.SharedPropsInternal.Caption = "Inglês"
        ButtonTool82.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool83.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool83.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool83.SharedPropsInternal.Category = "MainMenu"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool84.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool84.SharedPropsInternal.Caption = "Francês"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        ButtonTool85.SharedPropsInternal.Caption = "Database Location"
        ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.SharedPropsInternal.Caption = "Help"
        PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        ButtonTool87.InstanceProps.IsFirstInGroup = True
        ButtonTool89.InstanceProps.IsFirstInGroup = True
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89})
        ButtonTool90.SharedPropsInternal.Caption = "RobotNet Documentation"
        ButtonTool90.SharedPropsInternal.Category = "MainMenu"
        ButtonTool90.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        ButtonTool91.SharedPropsInternal.Caption = "Web Page"
        ButtonTool91.SharedPropsInternal.Category = "MainMenu"
        ButtonTool92.SharedPropsInternal.Caption = "Read Me"
        ButtonTool92.SharedPropsInternal.Category = "MainMenu"
        Appearance31.Image = "Information.png"
        ButtonTool93.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool93.SharedPropsInternal.Caption = "Version"
        ButtonTool93.SharedPropsInternal.Category = "MainMenu"
        ButtonTool94.SharedPropsInternal.Caption = "My Profile"
        ButtonTool95.SharedPropsInternal.Caption = "Regions"
        ButtonTool96.SharedPropsInternal.Caption = "Client Types"
        ButtonTool97.SharedPropsInternal.Caption = "Payment Methods"
        StateButtonTool2.SharedPropsInternal.Caption = "Currencies"
        ButtonTool98.SharedPropsInternal.Caption = "Add a Supplier"
        ButtonTool98.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.Default
        ButtonTool99.SharedPropsInternal.Caption = "Add a Product"
        ButtonTool100.SharedPropsInternal.Caption = "List of Accounts Receivables"
        ButtonTool101.SharedPropsInternal.Caption = "Payments Received"
        ButtonTool102.SharedPropsInternal.Caption = "Extrato de Conta de Clientes"
        ButtonTool102.SharedPropsInternal.Enabled = False
        PopupMenuTool15.SharedPropsInternal.Caption = "Contas Correntes"
        ButtonTool105.InstanceProps.IsFirstInGroup = True
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool103, ButtonTool104, ButtonTool105})
        PopupMenuTool16.SharedPropsInternal.Caption = "Balancetes"
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool106, ButtonTool107})
        ButtonTool108.SharedPropsInternal.Caption = "Clients"
        ButtonTool109.SharedPropsInternal.Caption = "Letras"
        ButtonTool109.SharedPropsInternal.Enabled = False
        ButtonTool110.SharedPropsInternal.Caption = "Integradas"
        ButtonTool110.SharedPropsInternal.Enabled = False
        ButtonTool111.SharedPropsInternal.Caption = "Clients"
        ButtonTool111.SharedPropsInternal.Enabled = False
        ButtonTool112.SharedPropsInternal.Caption = "Letras"
        ButtonTool112.SharedPropsInternal.Enabled = False
        ButtonTool113.SharedPropsInternal.Caption = "Invoices Atrazadas"
        ButtonTool114.SharedPropsInternal.Caption = "Juros em Invoices Atrazadas"
        ButtonTool115.SharedPropsInternal.Caption = "Risco de Crédito"
        ButtonTool116.SharedPropsInternal.Caption = "Pagamentos Atrazados"
        ButtonTool117.SharedPropsInternal.Caption = "Previsão de Cash Flow"
        ButtonTool118.SharedPropsInternal.Caption = "List of Receipts"
        ButtonTool119.SharedPropsInternal.Caption = "Alternative Product IDs"
        ButtonTool120.SharedPropsInternal.Caption = "Departments"
        ButtonTool121.SharedPropsInternal.Caption = "Grid of Discounts"
        ButtonTool122.SharedPropsInternal.Caption = "Work Types"
        PopupMenuTool17.SharedPropsInternal.Caption = "Discounts"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool123, ButtonTool124})
        ButtonTool125.SharedPropsInternal.Caption = "Client Discounts"
        ButtonTool126.SharedPropsInternal.Caption = "Supplier Discounts"
        ButtonTool127.SharedPropsInternal.Caption = "Commissions Special Report"
        ButtonTool128.SharedPropsInternal.Caption = "Scheduled Receivals"
        ButtonTool129.SharedPropsInternal.Caption = "List of Pré-datados"
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool130.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        ButtonTool130.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool131.SharedPropsInternal.Caption = "Credit Note Reasons"
        ButtonTool132.SharedPropsInternal.Caption = "Generic Product Codes"
        ButtonTool133.SharedPropsInternal.Caption = "Current Account"
        ButtonTool134.SharedPropsInternal.Caption = "Client Account Extracts"
        ButtonTool135.SharedPropsInternal.Caption = "List of Account Balances"
        ButtonTool136.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool137.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool138.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool139.SharedPropsInternal.Caption = "Send SMS"
        Me.MainMenu05.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool7, ButtonTool43, ButtonTool44, ButtonTool45, PopupMenuTool8, ButtonTool49, ButtonTool50, ButtonTool51, PopupMenuTool10, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, PopupMenuTool12, ButtonTool74, ButtonTool75, ButtonTool76, PopupMenuTool13, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, PopupMenuTool14, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, StateButtonTool2, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, PopupMenuTool15, PopupMenuTool16, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, PopupMenuTool17, ButtonTool125, ButtonTool126, ButtonTool127, ButtonTool128, ButtonTool129, ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134, ButtonTool135, ButtonTool136, ButtonTool137, ButtonTool138, ButtonTool139})
        Me.MainMenu05.UseLargeImagesOnMenu = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Email Outlook.png")
        Me.ImageList2.Images.SetKeyName(1, "Calculator.png")
        Me.ImageList2.Images.SetKeyName(2, "Calendar New.png")
        Me.ImageList2.Images.SetKeyName(3, "Contact Male.png")
        Me.ImageList2.Images.SetKeyName(4, "Group Workgroup 1.png")
        Me.ImageList2.Images.SetKeyName(5, "Printer 1.png")
        Me.ImageList2.Images.SetKeyName(6, "reports.png")
        Me.ImageList2.Images.SetKeyName(7, "Chart Bar 2.png")
        Me.ImageList2.Images.SetKeyName(8, "Systems Green.png")
        Me.ImageList2.Images.SetKeyName(9, "Data_Sheet.png")
        Me.ImageList2.Images.SetKeyName(10, "Delivery Truck YellowAdd.png")
        Me.ImageList2.Images.SetKeyName(11, "Products32Add.png")
        Me.ImageList2.Images.SetKeyName(12, "User Business Male 2 Add.png")
        Me.ImageList2.Images.SetKeyName(13, "Group Workgroup 1.png")
        Me.ImageList2.Images.SetKeyName(14, "Products32.png")
        Me.ImageList2.Images.SetKeyName(15, "Forn.bmp")
        Me.ImageList2.Images.SetKeyName(16, "DB1.jpg")
        Me.ImageList2.Images.SetKeyName(17, "application-form-edit-icon.png")
        Me.ImageList2.Images.SetKeyName(18, "Help File.png")
        Me.ImageList2.Images.SetKeyName(19, "ViewDoc.png")
        Me.ImageList2.Images.SetKeyName(20, "Globe1.png")
        Me.ImageList2.Images.SetKeyName(21, "dashboard_icon.png")
        Me.ImageList2.Images.SetKeyName(22, "Information.png")
        '
        '_PCFL80_Toolbars_Dock_Area_Bottom
        '
        Me._PCFL80_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFL80_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 723)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCFL80_Toolbars_Dock_Area_Left.Name = "_PCFL80_Toolbars_Dock_Area_Left"
        Me._PCFL80_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 695)
        Me._PCFL80_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._PCFL80_Toolbars_Dock_Area_Right.Name = "_PCFL80_Toolbars_Dock_Area_Right"
        Me._PCFL80_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 695)
        Me._PCFL80_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu05
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1270, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 631)
        Me.VScroll1.TabIndex = 149
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7321711568938:False:False;" & vbTab & "99.3788819875776:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1288, 631)
        Me.C1Sizer1.TabIndex = 177
        Me.C1Sizer1.TabStop = False
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Default
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sCopys)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.rbFormat2)
        Me.NicePanel1.Controls.Add(Me.rbFormat1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.ReportMG
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Print Receipt"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(579, 383)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(364, 153)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Low
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.RightDiagonalHatch
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundRect
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 164
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(192, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 22)
        Me.Label7.TabIndex = 273
        Me.Label7.Text = "Number of copies"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCopys
        '
        Me.sCopys.Location = New System.Drawing.Point(299, 58)
        Me.sCopys.Name = "sCopys"
        Me.sCopys.OcxState = CType(resources.GetObject("sCopys.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCopys.Size = New System.Drawing.Size(41, 22)
        Me.sCopys.TabIndex = 274
        '
        'btnCancel
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Me.btnCancel.Appearance = Appearance16
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(195, 97)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(44, 44)
        Me.btnCancel.TabIndex = 272
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrint
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnPrint.Appearance = Appearance17
        Me.btnPrint.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(139, 97)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(44, 44)
        Me.btnPrint.TabIndex = 271
        Me.btnPrint.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(23, 67)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(201, 24)
        Me.rbFormat2.TabIndex = 270
        Me.rbFormat2.Text = "Format 2 (1 per page)"
        '
        'rbFormat1
        '
        Me.rbFormat1.Location = New System.Drawing.Point(24, 48)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(186, 24)
        Me.rbFormat1.TabIndex = 269
        Me.rbFormat1.Text = "Format 1 (2 per page)"
        '
        'PCF580_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1288, 747)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF580_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Receipts"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context580X.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sCopys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
