Partial Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NavigatorStyle1 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle4 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle5 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle6 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle7 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle8 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle9 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle10 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle11 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle12 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle13 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle14 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle15 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle16 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle17 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle18 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL80_Lista))
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar101 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miRequests")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVerifyOrders")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPend")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miAll")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miLate")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miComp")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWaitProc")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miPend")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncPend")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsPend")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsPend")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncPend")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miAll")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsAll")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncAll")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miLate")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsLate")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncLate")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miComp")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miitemsComp")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncComp")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWaitProc")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncVend")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool19 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim PopupMenuTool20 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCapacities")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("midataDict")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim PopupMenuTool22 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilTeste2")
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilBonus")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSales1")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSales2")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMelhores")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilFam")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtlProj")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPieces")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim PopupMenuTool24 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miRequests")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedOther")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedBob")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedPieces")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool25 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCapacities")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("midataDict")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miVerifyOrders")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim Clientes As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool140 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool141 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Requests")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool142 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool143 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool144 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool145 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reels")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool146 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.XP = New System.Windows.Forms.MenuItem()
        Me.Messager = New System.Windows.Forms.MenuItem()
        Me.Outlook = New System.Windows.Forms.MenuItem()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Node9 = New PureComponents.Navigator.Node()
        Me.Node10 = New PureComponents.Navigator.Node()
        Me.Node11 = New PureComponents.Navigator.Node()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.Group99 = New PureComponents.Navigator.Group()
        Me.Teste1 = New PureComponents.Navigator.Node()
        Me.Teste2 = New PureComponents.Navigator.Node()
        Me.Teste3 = New PureComponents.Navigator.Node()
        Me.Teste4 = New PureComponents.Navigator.Node()
        Me.Teste5 = New PureComponents.Navigator.Node()
        Me.Teste6 = New PureComponents.Navigator.Node()
        Me.Teste7 = New PureComponents.Navigator.Node()
        Me.Teste8 = New PureComponents.Navigator.Node()
        Me.Teste9 = New PureComponents.Navigator.Node()
        Me.TesteX = New PureComponents.Navigator.Node()
        Me.TesteY = New PureComponents.Navigator.Node()
        Me.TesteA = New PureComponents.Navigator.Node()
        Me.TesteB = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextL80 = New System.Windows.Forms.ContextMenu()
        Me.miAdd = New System.Windows.Forms.MenuItem()
        Me.miAddStd = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.miAdddeOrc = New System.Windows.Forms.MenuItem()
        Me.miView = New System.Windows.Forms.MenuItem()
        Me.miHeader = New System.Windows.Forms.MenuItem()
        Me.miDetails = New System.Windows.Forms.MenuItem()
        Me.miPrint = New System.Windows.Forms.MenuItem()
        Me.miPrintEnc = New System.Windows.Forms.MenuItem()
        Me.miPrintPos = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.miPrintLabels = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem79 = New System.Windows.Forms.MenuItem()
        Me.miDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem80 = New System.Windows.Forms.MenuItem()
        Me.miAltCli = New System.Windows.Forms.MenuItem()
        Me.miNotes = New System.Windows.Forms.MenuItem()
        Me.miPending = New System.Windows.Forms.MenuItem()
        Me.miTot = New System.Windows.Forms.MenuItem()
        Me.MenuItem81 = New System.Windows.Forms.MenuItem()
        Me.miFind = New System.Windows.Forms.MenuItem()
        Me.miFindEnc = New System.Windows.Forms.MenuItem()
        Me.miFindCli = New System.Windows.Forms.MenuItem()
        Me.miFindDate = New System.Windows.Forms.MenuItem()
        Me.miSeq = New System.Windows.Forms.MenuItem()
        Me.miSeqNum = New System.Windows.Forms.MenuItem()
        Me.miSeqCli = New System.Windows.Forms.MenuItem()
        Me.miSeqDate = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.miArquivo = New System.Windows.Forms.MenuItem()
        Me.miContaCorr = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu0L = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UltraToolbarsDockArea3 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraToolbarsDockArea2 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraToolbarsDockArea1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.ContextMenu = Me.ContextMenu1
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9, Me.Group99})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 628)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(72, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(185, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(118, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.Honeydew
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.BackColor = System.Drawing.Color.Honeydew
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(159, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(98, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Small
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 0
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.XP, Me.Messager, Me.Outlook})
        '
        'XP
        '
        Me.XP.Index = 0
        Me.XP.Text = "Windows XP"
        '
        'Messager
        '
        Me.Messager.Index = 1
        Me.Messager.Text = "Messanger"
        '
        'Outlook
        '
        Me.Outlook.Index = 2
        Me.Outlook.Text = "Outlook"
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Invoicing"
        '
        'Group2
        '
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node9, Me.Node10, Me.Node11})
        Me.Group2.Text = "Client Orders"
        '
        'Node9
        '
        Me.Node9._Navigator = Me.eBar
        Me.Node9._Order = 0
        Me.Node9.BackgroundStyle = NodeBackgroundStyle1
        Me.Node9.Group = Me.Group2
        Me.Node9.Navigator = Me.eBar
        Me.Node9.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Node9.Parent = Nothing
        Me.Node9.Text = "All"
        '
        'Node10
        '
        Me.Node10._Navigator = Me.eBar
        Me.Node10._Order = 1
        Me.Node10.BackgroundStyle = NodeBackgroundStyle2
        Me.Node10.Group = Me.Group2
        Me.Node10.Navigator = Me.eBar
        Me.Node10.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Node10.Parent = Nothing
        Me.Node10.Text = "Pending"
        '
        'Node11
        '
        Me.Node11._Navigator = Me.eBar
        Me.Node11._Order = 2
        Me.Node11.BackgroundStyle = NodeBackgroundStyle3
        Me.Node11.Group = Me.Group2
        Me.Node11.Navigator = Me.eBar
        Me.Node11.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Node11.Parent = Nothing
        Me.Node11.Text = "Closed"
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
        'Group99
        '
        Me.Group99.Navigator = Me.eBar
        Me.Group99.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Teste1, Me.Teste2, Me.Teste3, Me.Teste4, Me.Teste5, Me.Teste6, Me.Teste7, Me.Teste8, Me.Teste9, Me.TesteX, Me.TesteY, Me.TesteA, Me.TesteB, Me.Node2, Me.Node1})
        Me.Group99.Text = "Tests"
        '
        'Teste1
        '
        Me.Teste1._Navigator = Me.eBar
        Me.Teste1._Order = 0
        Me.Teste1.BackgroundStyle = NodeBackgroundStyle4
        Me.Teste1.Group = Me.Group99
        Me.Teste1.Navigator = Me.eBar
        Me.Teste1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste1.Parent = Nothing
        Me.Teste1.Text = "Teste 1 Gera Código"
        '
        'Teste2
        '
        Me.Teste2._Navigator = Me.eBar
        Me.Teste2._Order = 1
        Me.Teste2.BackgroundStyle = NodeBackgroundStyle5
        Me.Teste2.Group = Me.Group99
        Me.Teste2.Navigator = Me.eBar
        Me.Teste2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste2.Parent = Nothing
        Me.Teste2.Text = "Teste 2 Bitmaps"
        '
        'Teste3
        '
        Me.Teste3._Navigator = Me.eBar
        Me.Teste3._Order = 2
        Me.Teste3.BackgroundStyle = NodeBackgroundStyle6
        Me.Teste3.ContextMenuSource = PureComponents.Navigator.ContextMenuSource.[Group]
        Me.Teste3.Group = Me.Group99
        Me.Teste3.Navigator = Me.eBar
        Me.Teste3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste3.Parent = Nothing
        Me.Teste3.Text = "Teste 3 Grids"
        '
        'Teste4
        '
        Me.Teste4._Navigator = Me.eBar
        Me.Teste4._Order = 3
        Me.Teste4.BackgroundStyle = NodeBackgroundStyle7
        Me.Teste4.Group = Me.Group99
        Me.Teste4.Navigator = Me.eBar
        Me.Teste4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste4.Parent = Nothing
        Me.Teste4.Text = "Teste 4 Print VB Refs"
        '
        'Teste5
        '
        Me.Teste5._Navigator = Me.eBar
        Me.Teste5._Order = 4
        Me.Teste5.BackgroundStyle = NodeBackgroundStyle8
        Me.Teste5.Group = Me.Group99
        Me.Teste5.Navigator = Me.eBar
        Me.Teste5.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste5.Parent = Nothing
        Me.Teste5.Text = "Teste 5 Word"
        '
        'Teste6
        '
        Me.Teste6._Navigator = Me.eBar
        Me.Teste6._Order = 5
        Me.Teste6.BackgroundStyle = NodeBackgroundStyle9
        Me.Teste6.Group = Me.Group99
        Me.Teste6.Navigator = Me.eBar
        Me.Teste6.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste6.Parent = Nothing
        Me.Teste6.Text = "Teste 6 Velocidade"
        '
        'Teste7
        '
        Me.Teste7._Navigator = Me.eBar
        Me.Teste7._Order = 6
        Me.Teste7.BackgroundStyle = NodeBackgroundStyle10
        Me.Teste7.Group = Me.Group99
        Me.Teste7.Navigator = Me.eBar
        Me.Teste7.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste7.Parent = Nothing
        Me.Teste7.Text = "Teste 7 Open SSL"
        '
        'Teste8
        '
        Me.Teste8._Navigator = Me.eBar
        Me.Teste8._Order = 7
        Me.Teste8.BackgroundStyle = NodeBackgroundStyle11
        Me.Teste8.Group = Me.Group99
        Me.Teste8.Navigator = Me.eBar
        Me.Teste8.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste8.Parent = Nothing
        Me.Teste8.Text = "Teste 8 AS400"
        '
        'Teste9
        '
        Me.Teste9._Navigator = Me.eBar
        Me.Teste9._Order = 8
        Me.Teste9.BackgroundStyle = NodeBackgroundStyle12
        Me.Teste9.Group = Me.Group99
        Me.Teste9.Navigator = Me.eBar
        Me.Teste9.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Teste9.Parent = Nothing
        Me.Teste9.Text = "Teste 9 xHarbour"
        '
        'TesteX
        '
        Me.TesteX._Navigator = Me.eBar
        Me.TesteX._Order = 9
        Me.TesteX.BackgroundStyle = NodeBackgroundStyle13
        Me.TesteX.Group = Me.Group99
        Me.TesteX.Navigator = Me.eBar
        Me.TesteX.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.TesteX.Parent = Nothing
        Me.TesteX.Text = "Teste X Cria MDB"
        '
        'TesteY
        '
        Me.TesteY._Navigator = Me.eBar
        Me.TesteY._Order = 10
        Me.TesteY.BackgroundStyle = NodeBackgroundStyle14
        Me.TesteY.Group = Me.Group99
        Me.TesteY.Navigator = Me.eBar
        Me.TesteY.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.TesteY.Parent = Nothing
        Me.TesteY.Text = "Teste Y Cria Tabela"
        '
        'TesteA
        '
        Me.TesteA._Navigator = Me.eBar
        Me.TesteA._Order = 11
        Me.TesteA.BackgroundStyle = NodeBackgroundStyle15
        Me.TesteA.Group = Me.Group99
        Me.TesteA.Navigator = Me.eBar
        Me.TesteA.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.TesteA.Parent = Nothing
        Me.TesteA.Text = "Teste A Cria Database"
        '
        'TesteB
        '
        Me.TesteB._Navigator = Me.eBar
        Me.TesteB._Order = 12
        Me.TesteB.BackgroundStyle = NodeBackgroundStyle16
        Me.TesteB.Group = Me.Group99
        Me.TesteB.Navigator = Me.eBar
        Me.TesteB.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.TesteB.Parent = Nothing
        Me.TesteB.Text = "Teste B Lawson Access"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 13
        Me.Node2.BackgroundStyle = NodeBackgroundStyle17
        Me.Node2.Group = Me.Group99
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Teste C POS"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 14
        Me.Node1.BackgroundStyle = NodeBackgroundStyle18
        Me.Node1.Group = Me.Group99
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Style
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "Teste D Memos"
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.Honeydew
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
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
        Me.Grid1.Size = New System.Drawing.Size(1095, 628)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextL80
        '
        Me.ContextL80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miView, Me.miPrint, Me.MenuItem79, Me.miDelete, Me.MenuItem80, Me.miAltCli, Me.miNotes, Me.miPending, Me.miTot, Me.MenuItem81, Me.miFind, Me.miSeq, Me.MenuItem3, Me.miArquivo, Me.miContaCorr})
        '
        'miAdd
        '
        Me.miAdd.Index = 0
        Me.miAdd.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAddStd, Me.MenuItem15, Me.miAdddeOrc})
        Me.miAdd.Text = "Add a new Order"
        '
        'miAddStd
        '
        Me.miAddStd.Index = 0
        Me.miAddStd.Text = "New Order for an existing Client"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Text = "-"
        '
        'miAdddeOrc
        '
        Me.miAdddeOrc.Index = 2
        Me.miAdddeOrc.Text = "New Order from a Quotation"
        '
        'miView
        '
        Me.miView.Index = 1
        Me.miView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miHeader, Me.miDetails})
        Me.miView.Text = "&Visualiza Encomenda"
        '
        'miHeader
        '
        Me.miHeader.Index = 0
        Me.miHeader.Text = "Header"
        '
        'miDetails
        '
        Me.miDetails.Index = 1
        Me.miDetails.Text = "Details"
        '
        'miPrint
        '
        Me.miPrint.Index = 2
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintEnc, Me.miPrintPos, Me.MenuItem1, Me.miPrintLabels, Me.MenuItem2})
        Me.miPrint.Text = "Print"
        '
        'miPrintEnc
        '
        Me.miPrintEnc.Index = 0
        Me.miPrintEnc.Text = "Client Order"
        '
        'miPrintPos
        '
        Me.miPrintPos.Index = 1
        Me.miPrintPos.Text = "Order Status"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'miPrintLabels
        '
        Me.miPrintLabels.Index = 3
        Me.miPrintLabels.Text = "Barcode Labels"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "List of Barcodes"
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
        'miAltCli
        '
        Me.miAltCli.Index = 6
        Me.miAltCli.Text = "Change the Client"
        '
        'miNotes
        '
        Me.miNotes.Index = 7
        Me.miNotes.Text = "Notes"
        '
        'miPending
        '
        Me.miPending.Index = 8
        Me.miPending.Text = "Pending Orders"
        '
        'miTot
        '
        Me.miTot.Index = 9
        Me.miTot.Text = "Order Totals"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 10
        Me.MenuItem81.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 11
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc, Me.miFindCli, Me.miFindDate})
        Me.miFind.Text = "Search"
        '
        'miFindEnc
        '
        Me.miFindEnc.Index = 0
        Me.miFindEnc.Text = "Order"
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
        'miSeq
        '
        Me.miSeq.Index = 12
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqNum, Me.miSeqCli, Me.miSeqDate})
        Me.miSeq.Text = "View Sequence"
        '
        'miSeqNum
        '
        Me.miSeqNum.Index = 0
        Me.miSeqNum.Text = "Order"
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
        'MenuItem3
        '
        Me.MenuItem3.Index = 13
        Me.MenuItem3.Text = "-"
        '
        'miArquivo
        '
        Me.miArquivo.Index = 14
        Me.miArquivo.Text = "Arquivo Electrónico"
        '
        'miContaCorr
        '
        Me.miContaCorr.Index = 15
        Me.miContaCorr.Text = "Status (Current Account)"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 720)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Caps
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Caps
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.Caps
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "RobotNet"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licensed to:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright RalneDor Software 2017"
        UltraStatusPanel8.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1301, 24)
        Me.StatusBar1.TabIndex = 1
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1283, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 628)
        Me.VScroll1.TabIndex = 24
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Left"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 692)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu0L
        '
        'MainMenu0L
        '
        Me.MainMenu0L.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu0L.DesignerFlags = 1
        Me.MainMenu0L.DockWithinContainer = Me
        Me.MainMenu0L.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu0L.LockToolbars = True
        Me.MainMenu0L.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.MainMenu0L.ShowFontNamesInFont = False
        Me.MainMenu0L.ShowFullMenusDelay = 500
        Me.MainMenu0L.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.WindowsVista
        UltraToolbar101.DockedColumn = 0
        UltraToolbar101.DockedRow = 0
        UltraToolbar101.FloatingLocation = New System.Drawing.Point(351, 411)
        UltraToolbar101.FloatingSize = New System.Drawing.Size(222, 40)
        UltraToolbar101.IsMainMenuBar = True
        UltraToolbar101.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar101.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar101.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar101.Text = "Main Menu Clientes"
        Me.MainMenu0L.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar101})
        Me.MainMenu0L.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Options"
        PopupMenuTool5.SharedPropsInternal.Category = "MainMenu"
        ButtonTool3.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool1, PopupMenuTool7, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5})
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        PopupMenuTool8.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        PopupMenuTool8.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        ButtonTool6.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool9, PopupMenuTool10, PopupMenuTool11, PopupMenuTool12, ButtonTool6})
        PopupMenuTool13.SharedPropsInternal.Caption = "Pending Orders"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool7, ButtonTool8})
        ButtonTool9.SharedPropsInternal.Caption = "List of Order Items"
        ButtonTool9.SharedPropsInternal.Category = "MainMenu"
        ButtonTool10.SharedPropsInternal.Caption = "List of Orders"
        ButtonTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.SharedPropsInternal.Caption = "All Orders"
        PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool11, ButtonTool12})
        ButtonTool13.SharedPropsInternal.Caption = "List of Order Items"
        ButtonTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool14.SharedPropsInternal.Caption = "List of Orders"
        ButtonTool14.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.SharedPropsInternal.Caption = "Delayed Orders"
        PopupMenuTool15.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool15, ButtonTool16})
        ButtonTool17.SharedPropsInternal.Caption = "List of Order Items"
        ButtonTool17.SharedPropsInternal.Category = "MainMenu"
        ButtonTool18.SharedPropsInternal.Caption = "List of Orders"
        ButtonTool18.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.SharedPropsInternal.Caption = "Orders Completed"
        PopupMenuTool16.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool19, ButtonTool20})
        ButtonTool21.SharedPropsInternal.Caption = "List of Order Items"
        ButtonTool21.SharedPropsInternal.Category = "MainMenu"
        ButtonTool22.SharedPropsInternal.Caption = "List of Orders"
        ButtonTool22.SharedPropsInternal.Category = "MainMenu"
        ButtonTool23.SharedPropsInternal.Caption = "Orders Waiting to be Processed"
        ButtonTool23.SharedPropsInternal.Category = "MainMenu"
        ButtonTool24.SharedPropsInternal.Caption = "Orders Sent to Warehouse"
        ButtonTool24.SharedPropsInternal.Category = "MainMenu"
        ButtonTool25.SharedPropsInternal.Caption = "Orders by Salesperson/Family"
        ButtonTool25.SharedPropsInternal.Category = "MainMenu"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        ButtonTool26.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool26.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool27, ButtonTool29, ButtonTool30, PopupMenuTool18})
        ButtonTool31.SharedPropsInternal.Caption = "Clients File"
        ButtonTool31.SharedPropsInternal.Category = "MainMenu"
        ButtonTool31.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        ButtonTool32.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool32.SharedPropsInternal.Category = "MainMenu"
        ButtonTool32.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        ButtonTool33.SharedPropsInternal.Caption = "Products File"
        ButtonTool33.SharedPropsInternal.Category = "MainMenu"
        ButtonTool33.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool19.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool19.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool19.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34, ButtonTool35, ButtonTool36, PopupMenuTool20, ButtonTool37, ButtonTool38, ButtonTool39, StateButtonTool1, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47})
        ButtonTool48.SharedPropsInternal.Caption = "Banks"
        ButtonTool48.SharedPropsInternal.Category = "MainMenu"
        ButtonTool49.SharedPropsInternal.Caption = "Salesmen"
        ButtonTool49.SharedPropsInternal.Category = "MainMenu"
        ButtonTool50.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        ButtonTool51.SharedPropsInternal.Caption = "Product Families"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        ButtonTool52.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool52.SharedPropsInternal.Category = "MainMenu"
        ButtonTool52.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool21.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool21.SharedPropsInternal.Category = "MainMenu"
        ButtonTool56.InstanceProps.IsFirstInGroup = True
        ButtonTool59.InstanceProps.IsFirstInGroup = True
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool59})
        ButtonTool60.SharedPropsInternal.Caption = "Send Email"
        ButtonTool60.SharedPropsInternal.Category = "MainMenu"
        ButtonTool61.SharedPropsInternal.Caption = "Calculator"
        ButtonTool61.SharedPropsInternal.Category = "MainMenu"
        ButtonTool62.SharedPropsInternal.Caption = "Calendar"
        ButtonTool62.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool22.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool22.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool22.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66})
        ButtonTool67.SharedPropsInternal.Caption = "Português"
        ButtonTool67.SharedPropsInternal.Category = "MainMenu"
        ButtonTool68.SharedPropsInternal.Caption = "Inglês"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        ButtonTool69.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool69.SharedPropsInternal.Category = "MainMenu"
        ButtonTool70.SharedPropsInternal.Caption = "Francês"
        ButtonTool70.SharedPropsInternal.Category = "MainMenu"
        ButtonTool71.SharedPropsInternal.Caption = "Database Location"
        ButtonTool71.SharedPropsInternal.Category = "MainMenu"
        ButtonTool72.SharedPropsInternal.Caption = "Teste Cliente / Servidor"
        ButtonTool72.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool23.SharedPropsInternal.Caption = "Help"
        PopupMenuTool23.SharedPropsInternal.Category = "MainMenu"
        ButtonTool74.InstanceProps.IsFirstInGroup = True
        ButtonTool76.InstanceProps.IsFirstInGroup = True
        PopupMenuTool23.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76})
        ButtonTool77.SharedPropsInternal.Caption = "RobotNet Documentation"
        ButtonTool77.SharedPropsInternal.Category = "MainMenu"
        ButtonTool77.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        ButtonTool78.SharedPropsInternal.Caption = "Web Page"
        ButtonTool78.SharedPropsInternal.Category = "MainMenu"
        ButtonTool79.SharedPropsInternal.Caption = "Read Me"
        ButtonTool79.SharedPropsInternal.Category = "MainMenu"
        ButtonTool80.SharedPropsInternal.Caption = "Version"
        ButtonTool80.SharedPropsInternal.Category = "MainMenu"
        ButtonTool81.SharedPropsInternal.Caption = "Bonus Management"
        ButtonTool82.SharedPropsInternal.Caption = "Monthly Sales by Client"
        ButtonTool82.SharedPropsInternal.Category = "MainMenu"
        ButtonTool83.SharedPropsInternal.Caption = "List of Sales by Salesperson/Family"
        ButtonTool84.SharedPropsInternal.Caption = "My Profile"
        ButtonTool85.SharedPropsInternal.Caption = "Regions"
        ButtonTool86.SharedPropsInternal.Caption = "Client Types"
        ButtonTool87.SharedPropsInternal.Caption = "Payment Methods"
        StateButtonTool2.SharedPropsInternal.Caption = "Currencies"
        Appearance17.Image = 5
        ButtonTool88.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        ButtonTool88.SharedPropsInternal.Caption = "Add a Supplier"
        Appearance18.Image = 14
        ButtonTool89.SharedPropsInternal.AppearancesSmall.Appearance = Appearance18
        ButtonTool89.SharedPropsInternal.Caption = "Add a Product"
        Appearance19.Image = 16
        ButtonTool90.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool90.SharedPropsInternal.Caption = "Best Clients"
        ButtonTool91.SharedPropsInternal.Caption = "Sales by Family"
        ButtonTool92.SharedPropsInternal.Caption = "Sales Projections"
        ButtonTool93.SharedPropsInternal.Caption = "Reels"
        ButtonTool94.SharedPropsInternal.Caption = "Pieces"
        ButtonTool95.SharedPropsInternal.Caption = "Other Products"
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        PopupMenuTool24.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        PopupMenuTool24.SharedPropsInternal.Caption = "Gestão de Requests"
        ButtonTool97.InstanceProps.IsFirstInGroup = True
        PopupMenuTool24.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool96, ButtonTool97, ButtonTool98})
        ButtonTool99.SharedPropsInternal.Caption = "Alternative Product IDs"
        ButtonTool100.SharedPropsInternal.Caption = "Departments"
        ButtonTool101.SharedPropsInternal.Caption = "Grid of Discounts"
        ButtonTool102.SharedPropsInternal.Caption = "Work Types"
        PopupMenuTool25.SharedPropsInternal.Caption = "Discounts"
        PopupMenuTool25.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool25.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool103, ButtonTool104})
        ButtonTool105.SharedPropsInternal.Caption = "Descontos a Clientes"
        ButtonTool106.SharedPropsInternal.Caption = "Supplier Discounts"
        ButtonTool107.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool108.SharedPropsInternal.Caption = "Credit Reasons"
        ButtonTool109.SharedPropsInternal.Caption = "Generic References"
        ButtonTool110.SharedPropsInternal.Caption = "Capacities"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool111.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool111.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool112.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool113.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool114.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool115.SharedPropsInternal.Caption = "Verify Requests"
        ButtonTool116.SharedPropsInternal.Caption = "Barcodes"
        Me.MainMenu0L.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool8, PopupMenuTool13, ButtonTool9, ButtonTool10, PopupMenuTool14, ButtonTool13, ButtonTool14, PopupMenuTool15, ButtonTool17, ButtonTool18, PopupMenuTool16, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, PopupMenuTool17, ButtonTool31, ButtonTool32, ButtonTool33, PopupMenuTool19, ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, PopupMenuTool21, ButtonTool60, ButtonTool61, ButtonTool62, PopupMenuTool22, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, PopupMenuTool23, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, StateButtonTool2, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, PopupMenuTool24, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, PopupMenuTool25, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116})
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1301, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Right"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 692)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu0L
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Top"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1301, 28)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0L
        '
        '_PCFL80_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 720)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1301, 0)
        Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu0L
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea3)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea2)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me.UltraToolbarsDockArea1)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1301, 64)
        Me.Panel1.TabIndex = 0
        '
        'UltraToolbarsDockArea3
        '
        Me.UltraToolbarsDockArea3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea3.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea3.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me.UltraToolbarsDockArea3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea3.Location = New System.Drawing.Point(1301, 63)
        Me.UltraToolbarsDockArea3.Name = "UltraToolbarsDockArea3"
        Me.UltraToolbarsDockArea3.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea3.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        Clientes.DockedColumn = 0
        Clientes.DockedRow = 0
        Clientes.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127})
        Clientes.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Clientes.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.After
        Clientes.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {Clientes})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Hidden
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool128.SharedPropsInternal.AllowMultipleInstances = False
        Appearance22.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool128.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        ButtonTool128.SharedPropsInternal.Caption = "Help"
        ButtonTool128.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance23.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool129.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool129.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool129.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance24.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool130.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool130.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool130.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance25.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool131.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool131.SharedPropsInternal.Caption = "Cli"
        ButtonTool131.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance26.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool132.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool132.SharedPropsInternal.Caption = "Supplier"
        ButtonTool132.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance27.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool133.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool133.SharedPropsInternal.Caption = "Prod"
        ButtonTool133.SharedPropsInternal.ToolTipText = "Products File"
        Appearance28.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool134.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool134.SharedPropsInternal.Caption = "Calc"
        ButtonTool134.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance29.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool135.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool135.SharedPropsInternal.Caption = "Calº"
        ButtonTool135.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance30.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool136.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool136.SharedPropsInternal.Caption = "Menu"
        ButtonTool136.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance31.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool137.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool137.SharedPropsInternal.Caption = "Mail"
        ButtonTool137.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance32.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool138.SharedPropsInternal.AppearancesLarge.Appearance = Appearance32
        ButtonTool138.SharedPropsInternal.Caption = "Scanner"
        ButtonTool138.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance33.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool139.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool139.SharedPropsInternal.Caption = "Exit"
        Appearance34.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool140.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool140.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool140.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance35.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool141.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        ButtonTool141.SharedPropsInternal.Caption = "Requests Arm"
        ButtonTool141.SharedPropsInternal.ToolTipText = "List of Requests ao Armazém"
        Appearance36.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool142.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        ButtonTool142.SharedPropsInternal.Caption = "CRM"
        ButtonTool142.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance37.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool143.SharedPropsInternal.AppearancesLarge.Appearance = Appearance37
        ButtonTool143.SharedPropsInternal.Caption = "Totais"
        ButtonTool143.SharedPropsInternal.ToolTipText = "Gráfico de Totais de Encomendas"
        Appearance38.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        ButtonTool144.SharedPropsInternal.AppearancesLarge.Appearance = Appearance38
        ButtonTool144.SharedPropsInternal.Caption = "Agenda"
        ButtonTool144.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance39.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool145.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool145.SharedPropsInternal.Caption = "Reels"
        ButtonTool145.SharedPropsInternal.ToolTipText = "Mostra ficheiro de Bobines"
        Appearance40.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool146.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool146.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool146.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool128, ButtonTool129, ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134, ButtonTool135, ButtonTool136, ButtonTool137, ButtonTool138, ButtonTool139, ButtonTool140, ButtonTool141, ButtonTool142, ButtonTool143, ButtonTool144, ButtonTool145, ButtonTool146})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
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
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1301, 63)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 1)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea2
        '
        Me.UltraToolbarsDockArea2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea2.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me.UltraToolbarsDockArea2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea2.Location = New System.Drawing.Point(0, 63)
        Me.UltraToolbarsDockArea2.Name = "UltraToolbarsDockArea2"
        Me.UltraToolbarsDockArea2.Size = New System.Drawing.Size(0, 1)
        Me.UltraToolbarsDockArea2.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1301, 63)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        'UltraToolbarsDockArea1
        '
        Me.UltraToolbarsDockArea1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.UltraToolbarsDockArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.UltraToolbarsDockArea1.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me.UltraToolbarsDockArea1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraToolbarsDockArea1.Location = New System.Drawing.Point(0, 64)
        Me.UltraToolbarsDockArea1.Name = "UltraToolbarsDockArea1"
        Me.UltraToolbarsDockArea1.Size = New System.Drawing.Size(1301, 0)
        Me.UltraToolbarsDockArea1.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 64)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1301, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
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
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Order"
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
        '_Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(0, 0)
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7261146496815:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3850883935434:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1301, 628)
        Me.C1Sizer1.TabIndex = 161
        Me.C1Sizer1.TabStop = False
        '
        'PCFL80_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1301, 744)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFL80_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFL80_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Client Orders"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
