Partial Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento seguinte é requerido pelo Windows Form Designer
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
        Dim GroupStyle2 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle2 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle2 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim UltraToolbar16 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu01")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miOpções")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miOpções")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Gráficos")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF180_Lista))
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesCli")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtInvoices")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesDiarias")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesMensais")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesFamilia")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtAnaliseFam")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtMapaDesc")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesperson")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCompanyProfile")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miViewLog")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miRegisto")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Melhores Clientes")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraMelhores")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Gráficos")
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraSales")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraMelhores")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraFam")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraFam")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesMensais")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesFamilia")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtDocs")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miGraSales")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPagar")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtReceber")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtAnaliseFam")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtMapaDesc")
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesDiarias")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesperson")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtEcovalores")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtCortes")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPesos")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miNC")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtInvoices")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBarras")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miRegisto")
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSalesCli")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSalesForn")
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miComUnidade")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCompanyProfile")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miViewLog")
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Sales")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool137 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool138 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool139 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool140 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool141 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool142 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool143 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool144 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool145 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Sales")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool146 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool147 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reels")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool148 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel9 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node3 = New PureComponents.Navigator.Node()
        Me.Node4 = New PureComponents.Navigator.Node()
        Me.Node5 = New PureComponents.Navigator.Node()
        Me.Node6 = New PureComponents.Navigator.Node()
        Me.Node7 = New PureComponents.Navigator.Node()
        Me.Node8 = New PureComponents.Navigator.Node()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu01 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cbSemValores = New System.Windows.Forms.CheckBox()
        Me.cbPrintGR = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sCopyes = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.rbFormat2 = New System.Windows.Forms.RadioButton()
        Me.rbFormat1 = New System.Windows.Forms.RadioButton()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context180X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddFact = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddGR = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotaDeCréditoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddNCDev = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddNCPre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddND = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddVD = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriaInvoiceAPartirDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnotherInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddFromGR = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddFromEnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAddFromOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualizaDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxHeader = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxModify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintFct = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintSerie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.labelsDeCódigosDeBarraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintBarrasG = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintBarrasP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintConteudo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxFecha = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxReabre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxAnula = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxGraVen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxTotVen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequênciaDeVisualizaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqNum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqCli = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxContaCorr = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxGenerica = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxRecalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubMenu3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeRemessaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotaDeCréditoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotaDeDébitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuiaDeTransporteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaleADinheiroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCopyes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context180X.SuspendLayout()
        Me.SubMenu3.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(21, Byte), Integer))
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
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Medium
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 0
        '
        'Group1
        '
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3, Me.Node4, Me.Node5, Me.Node6, Me.Node7, Me.Node8})
        Me.Group1.Text = "Invoicing"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle1
        Me.Node1.Group = Me.Group1
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "All"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle2
        Me.Node2.Group = Me.Group1
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Invoices"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 2
        Me.Node3.BackgroundStyle = NodeBackgroundStyle3
        Me.Node3.Group = Me.Group1
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Shipping Documents"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 3
        Me.Node4.BackgroundStyle = NodeBackgroundStyle4
        Me.Node4.Group = Me.Group1
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "Cash Sales"
        '
        'Node5
        '
        Me.Node5._Navigator = Me.eBar
        Me.Node5._Order = 4
        Me.Node5.BackgroundStyle = NodeBackgroundStyle5
        Me.Node5.Group = Me.Group1
        Me.Node5.Navigator = Me.eBar
        Me.Node5.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node5.Parent = Nothing
        Me.Node5.Text = "Credit Notes"
        '
        'Node6
        '
        Me.Node6._Navigator = Me.eBar
        Me.Node6._Order = 5
        Me.Node6.BackgroundStyle = NodeBackgroundStyle6
        Me.Node6.Group = Me.Group1
        Me.Node6.Navigator = Me.eBar
        Me.Node6.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node6.Parent = Nothing
        Me.Node6.Text = "Debit Notes"
        '
        'Node7
        '
        Me.Node7._Navigator = Me.eBar
        Me.Node7._Order = 6
        Me.Node7.BackgroundStyle = NodeBackgroundStyle7
        Me.Node7.Group = Me.Group1
        Me.Node7.Navigator = Me.eBar
        Me.Node7.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node7.Parent = Nothing
        Me.Node7.Text = "Proforma Invoices"
        '
        'Node8
        '
        Me.Node8._Navigator = Me.eBar
        Me.Node8._Order = 7
        Me.Node8.BackgroundStyle = NodeBackgroundStyle8
        Me.Node8.Group = Me.Group1
        Me.Node8.Navigator = Me.eBar
        Me.Node8.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Node
        Me.Node8.Parent = Nothing
        Me.Node8.Text = "Transport Document"
        '
        'Group2
        '
        GroupStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        GroupStyle2.BackFadeColor = System.Drawing.Color.White
        GroupStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        GroupStyle2.HoverForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        GroupStyle2.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle2.Parent = Me.Group2
        GroupStyle2.SelectedBackColor = System.Drawing.Color.White
        GroupStyle2.SelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle2.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        TreeStyle2.AutoCollapse = True
        TreeStyle2.HighlightSelectedPath = True
        TreeStyle2.LineColor = System.Drawing.Color.DarkGray
        TreeStyle2.LineStyle = PureComponents.Navigator.LineStyle.Dotted
        NodeStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle2.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle2.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle2.NodeStyle = NodeStyle2
        TreeStyle2.Parent = Me.Group2
        TreeStyle2.ShowPlusMinus = False
        GroupStyle2.TreeStyle = TreeStyle2
        Me.Group2.GroupStyle = GroupStyle2
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Client Orders"
        Me.Group2.UseDefaultStyle = False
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
        Me.Group7.ContextMenuSource = PureComponents.Navigator.ContextMenuSource.Group
        Me.Group7.Navigator = Me.eBar
        Me.Group7.Text = "Supplier Orders"
        '
        'Group8
        '
        Me.Group8.ContextMenuSource = PureComponents.Navigator.ContextMenuSource.Group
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
        '_PCFL80_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Toolbars_Dock_Area_Top.Name = "_PCFL80_Toolbars_Dock_Area_Top"
        Me._PCFL80_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1344, 28)
        Me._PCFL80_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu01
        '
        'MainMenu01
        '
        Me.MainMenu01.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu01.DesignerFlags = 1
        Me.MainMenu01.DockWithinContainer = Me
        Me.MainMenu01.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu01.ImageListLarge = Me.ImageList2
        Me.MainMenu01.LockToolbars = True
        Me.MainMenu01.ShowFontNamesInFont = False
        Me.MainMenu01.ShowFullMenusDelay = 500
        Me.MainMenu01.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.WindowsVista
        UltraToolbar16.DockedColumn = 0
        UltraToolbar16.DockedRow = 0
        UltraToolbar16.IsMainMenuBar = True
        UltraToolbar16.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar16.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar16.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar16.Text = "Main Menu Invoicing"
        Me.MainMenu01.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar16})
        Me.MainMenu01.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Options"
        PopupMenuTool5.SharedPropsInternal.Category = "MainMenu"
        ButtonTool2.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool1, PopupMenuTool7, ButtonTool2, ButtonTool3, ButtonTool4})
        Appearance72.Image = CType(resources.GetObject("Appearance72.Image"), Object)
        PopupMenuTool8.SharedPropsInternal.AppearancesLarge.Appearance = Appearance72
        PopupMenuTool8.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        ButtonTool9.InstanceProps.IsFirstInGroup = True
        ButtonTool13.InstanceProps.IsFirstInGroup = True
        ButtonTool14.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14})
        ButtonTool15.SharedPropsInternal.Caption = "Sales by Product"
        ButtonTool15.SharedPropsInternal.Category = "MainMenu"
        ButtonTool16.SharedPropsInternal.Caption = "Warehouse Requests"
        ButtonTool16.SharedPropsInternal.Category = "MainMenu"
        Appearance75.Image = "User Business Male 2 Add.png"
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance75
        ButtonTool17.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool17.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool9.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.InstanceProps.IsFirstInGroup = True
        PopupMenuTool9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool18, ButtonTool19, ButtonTool20, PopupMenuTool10})
        Appearance59.Image = "Group Workgroup 1.png"
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance59
        ButtonTool21.SharedPropsInternal.Caption = "Clients File"
        ButtonTool21.SharedPropsInternal.Category = "MainMenu"
        ButtonTool21.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance18.Image = "Forn.bmp"
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool22.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool22.SharedPropsInternal.Category = "MainMenu"
        ButtonTool22.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance19.Image = "Products32.png"
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool23.SharedPropsInternal.Caption = "Products File"
        ButtonTool23.SharedPropsInternal.Category = "MainMenu"
        ButtonTool23.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        Appearance20.Image = "Systems Green.png"
        PopupMenuTool11.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        PopupMenuTool11.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool24, ButtonTool25, PopupMenuTool12, ButtonTool26, ButtonTool27, ButtonTool28, StateButtonTool1, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33})
        ButtonTool34.SharedPropsInternal.Caption = "Banks"
        ButtonTool34.SharedPropsInternal.Category = "MainMenu"
        ButtonTool35.SharedPropsInternal.Caption = "Salespeople"
        ButtonTool35.SharedPropsInternal.Category = "MainMenu"
        ButtonTool36.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool36.SharedPropsInternal.Category = "MainMenu"
        ButtonTool37.SharedPropsInternal.Caption = "Families/Classes of Products"
        ButtonTool37.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool38.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool38.SharedPropsInternal.Caption = "Memos/Miscellaneous Notes"
        ButtonTool38.SharedPropsInternal.Category = "MainMenu"
        ButtonTool38.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool13.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool42.InstanceProps.IsFirstInGroup = True
        ButtonTool45.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47})
        Appearance64.Image = "Email Outlook.png"
        ButtonTool48.SharedPropsInternal.AppearancesLarge.Appearance = Appearance64
        ButtonTool48.SharedPropsInternal.Caption = "Send Mail"
        ButtonTool48.SharedPropsInternal.Category = "MainMenu"
        Appearance21.Image = "Calculator.png"
        ButtonTool49.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        ButtonTool49.SharedPropsInternal.Caption = "Calculator"
        ButtonTool49.SharedPropsInternal.Category = "MainMenu"
        Appearance22.Image = "Calendar New.png"
        ButtonTool50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        ButtonTool50.SharedPropsInternal.Caption = "Calendar"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.SharedPropsInternal.Caption = "Language"
        PopupMenuTool14.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54})
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool55.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool55.SharedPropsInternal.Caption = "Portuguese"
        ButtonTool55.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool56.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool56.SharedPropsInternal.Caption = "English"
        ButtonTool56.SharedPropsInternal.Category = "MainMenu"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool57.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool57.SharedPropsInternal.Caption = "Spanish"
        ButtonTool57.SharedPropsInternal.Category = "MainMenu"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool58.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        ButtonTool58.SharedPropsInternal.Caption = "French"
        ButtonTool58.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = "DB1.jpg"
        ButtonTool59.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool59.SharedPropsInternal.Caption = "Data Base Location"
        ButtonTool59.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool15.SharedPropsInternal.Caption = "Help"
        PopupMenuTool15.SharedPropsInternal.Category = "MainMenu"
        ButtonTool61.InstanceProps.IsFirstInGroup = True
        ButtonTool63.InstanceProps.IsFirstInGroup = True
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64})
        Appearance25.Image = "Help File.png"
        ButtonTool65.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool65.SharedPropsInternal.Caption = "JalvoTro Manual"
        ButtonTool65.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance73.Image = "Globe1.png"
        ButtonTool66.SharedPropsInternal.AppearancesLarge.Appearance = Appearance73
        ButtonTool66.SharedPropsInternal.Caption = "Web Page"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        Appearance74.Image = "ViewDoc.png"
        ButtonTool67.SharedPropsInternal.AppearancesLarge.Appearance = Appearance74
        ButtonTool67.SharedPropsInternal.Caption = "Read Me"
        ButtonTool67.SharedPropsInternal.Category = "MainMenu"
        Appearance76.Image = "Information.png"
        ButtonTool68.SharedPropsInternal.AppearancesLarge.Appearance = Appearance76
        ButtonTool68.SharedPropsInternal.Caption = "Version"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = "Contact Male.png"
        ButtonTool69.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool69.SharedPropsInternal.Caption = "My Profile"
        ButtonTool70.SharedPropsInternal.Caption = "Regions"
        ButtonTool71.SharedPropsInternal.Caption = "Client Types"
        ButtonTool72.SharedPropsInternal.Caption = "Payment Methods"
        StateButtonTool2.SharedPropsInternal.Caption = "Currencies"
        Appearance77.Image = "Delivery Truck YellowAdd.png"
        ButtonTool73.SharedPropsInternal.AppearancesLarge.Appearance = Appearance77
        ButtonTool73.SharedPropsInternal.Caption = "Add a Supplier"
        Appearance78.Image = "Products32Add.png"
        ButtonTool74.SharedPropsInternal.AppearancesLarge.Appearance = Appearance78
        ButtonTool74.SharedPropsInternal.Caption = "Add a Product"
        ButtonTool75.SharedPropsInternal.Caption = "Best Clients"
        ButtonTool76.SharedPropsInternal.Caption = "Best Clients"
        Appearance80.Image = "Chart Bar 2.png"
        PopupMenuTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance80
        PopupMenuTool16.SharedPropsInternal.Caption = "Graphics"
        ButtonTool79.InstanceProps.IsFirstInGroup = True
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool77, ButtonTool78, ButtonTool79})
        ButtonTool80.SharedPropsInternal.Caption = "Sales by Family"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool81.SharedPropsInternal.AppearancesSmall.Appearance = Appearance40
        ButtonTool81.SharedPropsInternal.Caption = "Monthly Sales by Client"
        ButtonTool82.SharedPropsInternal.Caption = "Sales by Family"
        ButtonTool83.SharedPropsInternal.Caption = "Client Documents"
        ButtonTool84.SharedPropsInternal.Caption = "Monthly Sales"
        ButtonTool85.SharedPropsInternal.Caption = "List of Accounts Payable"
        ButtonTool86.SharedPropsInternal.Caption = "List of Accounts Receivables"
        ButtonTool87.SharedPropsInternal.Caption = "Alternative Product IDs"
        ButtonTool87.SharedPropsInternal.Category = "MainMenu"
        ButtonTool88.SharedPropsInternal.Caption = "Departments"
        ButtonTool88.SharedPropsInternal.Category = "MainMenu"
        ButtonTool89.SharedPropsInternal.Caption = "Grid of Discounts"
        ButtonTool89.SharedPropsInternal.Category = "MainMenu"
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        ButtonTool90.SharedPropsInternal.AppearancesSmall.Appearance = Appearance41
        ButtonTool90.SharedPropsInternal.Caption = "Sales Analysis (by Family)"
        Appearance70.Image = CType(resources.GetObject("Appearance70.Image"), Object)
        ButtonTool91.SharedPropsInternal.AppearancesSmall.Appearance = Appearance70
        ButtonTool91.SharedPropsInternal.Caption = "List of Discounts"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool92.SharedPropsInternal.AppearancesSmall.Appearance = Appearance42
        ButtonTool92.SharedPropsInternal.Caption = "Daily Sales"
        ButtonTool93.SharedPropsInternal.Caption = "Types of Construction Projects"
        PopupMenuTool17.SharedPropsInternal.Caption = "Discounts"
        PopupMenuTool17.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool94, ButtonTool95})
        ButtonTool96.SharedPropsInternal.Caption = "Client Discounts"
        ButtonTool97.SharedPropsInternal.Caption = "Supplier Discounts"
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        ButtonTool98.SharedPropsInternal.AppearancesSmall.Appearance = Appearance43
        ButtonTool98.SharedPropsInternal.Caption = "Sales by Salesperson"
        ButtonTool99.SharedPropsInternal.Caption = "List of Eco Taxes"
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool100.SharedPropsInternal.AppearancesSmall.Appearance = Appearance44
        ButtonTool100.SharedPropsInternal.Caption = "Send a Message"
        ButtonTool101.SharedPropsInternal.Caption = "Credit Note Reasons"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool102.SharedPropsInternal.AppearancesSmall.Appearance = Appearance45
        ButtonTool102.SharedPropsInternal.Caption = "Cable Containerl Control"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool103.SharedPropsInternal.AppearancesSmall.Appearance = Appearance46
        ButtonTool103.SharedPropsInternal.Caption = "Weights List"
        ButtonTool104.SharedPropsInternal.Caption = "Generic Product Codes"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool105.SharedPropsInternal.AppearancesSmall.Appearance = Appearance47
        ButtonTool105.SharedPropsInternal.Caption = "Credit Notes Management"
        Appearance90.Image = "reports.png"
        ButtonTool106.SharedPropsInternal.AppearancesLarge.Appearance = Appearance90
        ButtonTool106.SharedPropsInternal.Caption = "Report Generator"
        Appearance91.Image = "Data_Sheet.png"
        ButtonTool107.SharedPropsInternal.AppearancesLarge.Appearance = Appearance91
        ButtonTool107.SharedPropsInternal.Caption = "Data Dictionary"
        Appearance68.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        ButtonTool108.SharedPropsInternal.AppearancesSmall.Appearance = Appearance68
        ButtonTool108.SharedPropsInternal.Caption = "List of Invoices"
        Appearance26.Image = "dashboard_icon.png"
        ButtonTool109.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool109.SharedPropsInternal.Caption = "Internet Speed Test"
        Appearance65.Image = CType(resources.GetObject("Appearance65.Image"), Object)
        ButtonTool110.SharedPropsInternal.AppearancesSmall.Appearance = Appearance65
        ButtonTool110.SharedPropsInternal.Caption = "Send SMS"
        ButtonTool111.SharedPropsInternal.Caption = "Barcodes"
        Appearance94.Image = "application-form-edit-icon.png"
        ButtonTool112.SharedPropsInternal.AppearancesLarge.Appearance = Appearance94
        ButtonTool112.SharedPropsInternal.Caption = "Registration"
        ButtonTool113.SharedPropsInternal.Caption = "Sales by Client"
        Appearance67.Image = CType(resources.GetObject("Appearance67.Image"), Object)
        ButtonTool114.SharedPropsInternal.AppearancesSmall.Appearance = Appearance67
        ButtonTool114.SharedPropsInternal.Caption = "Sales by Supplier Code"
        ButtonTool115.SharedPropsInternal.Caption = "Commissions by Quantity"
        ButtonTool116.SharedPropsInternal.Caption = "Company Profile"
        ButtonTool117.SharedPropsInternal.Caption = "View Log"
        Me.MainMenu01.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool8, ButtonTool15, ButtonTool16, ButtonTool17, PopupMenuTool9, ButtonTool21, ButtonTool22, ButtonTool23, PopupMenuTool11, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, PopupMenuTool13, ButtonTool48, ButtonTool49, ButtonTool50, PopupMenuTool14, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool59, PopupMenuTool15, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, StateButtonTool2, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, PopupMenuTool16, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, PopupMenuTool17, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117})
        Me.MainMenu01.UseLargeImagesOnMenu = True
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1344, 64)
        Me.Panel1.TabIndex = 2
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
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.FadeIn
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool118, ButtonTool119, ButtonTool120, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127, ButtonTool128, ButtonTool129})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.RightOfImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Office2003
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool130.SharedPropsInternal.AllowMultipleInstances = False
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool130.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool130.SharedPropsInternal.Caption = "Help"
        ButtonTool130.SharedPropsInternal.ToolTipText = "Online Documentation"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool131.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool131.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool131.SharedPropsInternal.ToolTipText = "Previous Page"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool132.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool132.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool132.SharedPropsInternal.ToolTipText = "Next Page"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool133.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool133.SharedPropsInternal.Caption = "Cli"
        ButtonTool133.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool134.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool134.SharedPropsInternal.Caption = "Exit"
        ButtonTool134.SharedPropsInternal.ToolTipText = "Exit the Program"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool135.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool135.SharedPropsInternal.Caption = "Supp"
        ButtonTool135.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool136.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool136.SharedPropsInternal.Caption = "Prod"
        ButtonTool136.SharedPropsInternal.ToolTipText = "Products File"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool137.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool137.SharedPropsInternal.Caption = "Calc"
        ButtonTool137.SharedPropsInternal.ToolTipText = "Calculator"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool138.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool138.SharedPropsInternal.Caption = "Calen"
        ButtonTool138.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool139.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool139.SharedPropsInternal.Caption = "Menu"
        ButtonTool139.SharedPropsInternal.ToolTipText = "Context Menu"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool140.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool140.SharedPropsInternal.Caption = "Mail"
        ButtonTool140.SharedPropsInternal.ToolTipText = "Send Mail via Outlook"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool141.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool141.SharedPropsInternal.Caption = "Scanner"
        ButtonTool141.SharedPropsInternal.ToolTipText = "Document Managemet System"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool142.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool142.SharedPropsInternal.Caption = "Quote"
        ButtonTool142.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance61.Image = CType(resources.GetObject("Appearance61.Image"), Object)
        ButtonTool143.SharedPropsInternal.AppearancesLarge.Appearance = Appearance61
        ButtonTool143.SharedPropsInternal.Caption = "CRM"
        ButtonTool143.SharedPropsInternal.ToolTipText = "Client Resources Management"
        Appearance60.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        ButtonTool144.SharedPropsInternal.AppearancesLarge.Appearance = Appearance60
        ButtonTool144.SharedPropsInternal.Caption = "Totals"
        ButtonTool144.SharedPropsInternal.ToolTipText = "Graphic showing Total Sales"
        Appearance62.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        ButtonTool145.SharedPropsInternal.AppearancesLarge.Appearance = Appearance62
        ButtonTool145.SharedPropsInternal.Caption = "Sales"
        ButtonTool145.SharedPropsInternal.ToolTipText = "Summary Sales Graph"
        Appearance63.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        ButtonTool146.SharedPropsInternal.AppearancesLarge.Appearance = Appearance63
        ButtonTool146.SharedPropsInternal.Caption = "Agenda"
        ButtonTool146.SharedPropsInternal.ToolTipText = "Personal Agenda"
        Appearance66.Image = CType(resources.GetObject("Appearance66.Image"), Object)
        ButtonTool147.SharedPropsInternal.AppearancesLarge.Appearance = Appearance66
        ButtonTool147.SharedPropsInternal.Caption = "Reels"
        ButtonTool147.SharedPropsInternal.ToolTipText = "Containers & Reels of Cable"
        Appearance71.Image = CType(resources.GetObject("Appearance71.Image"), Object)
        ButtonTool148.SharedPropsInternal.AppearancesLarge.Appearance = Appearance71
        ButtonTool148.SharedPropsInternal.Caption = "Keyb"
        ButtonTool148.SharedPropsInternal.ToolTipText = "Virtual Screen Keyboard"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134, ButtonTool135, ButtonTool136, ButtonTool137, ButtonTool138, ButtonTool139, ButtonTool140, ButtonTool141, ButtonTool142, ButtonTool143, ButtonTool144, ButtonTool145, ButtonTool146, ButtonTool147, ButtonTool148})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1344, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1344, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1344, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1326, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 632)
        Me.VScroll1.TabIndex = 1
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Client Code"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Document Header"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Document Number"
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
        Me.MenuItem7.Text = "Document Items"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance16
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.DateWithUserFormat
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance17
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.LogoImageAndText
        UltraStatusPanel2.Width = 60
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Image
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyStateLock
        UltraStatusPanel4.Width = 35
        UltraStatusPanel5.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Image
        UltraStatusPanel5.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CAPSLOCK
        UltraStatusPanel5.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyStateLock
        UltraStatusPanel5.Width = 40
        UltraStatusPanel7.Key = "SysName"
        UltraStatusPanel7.Text = "JalvoTro"
        UltraStatusPanel8.Key = "Version"
        UltraStatusPanel8.Text = "Ver 1.0"
        UltraStatusPanel8.Width = 120
        UltraStatusPanel6.Key = "Licence"
        UltraStatusPanel6.Text = "Licensed to:"
        UltraStatusPanel6.Width = 370
        UltraStatusPanel9.Key = "Copyright"
        UltraStatusPanel9.Text = "Copyright Fabrikam Labs 2017"
        UltraStatusPanel9.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel7, UltraStatusPanel8, UltraStatusPanel6, UltraStatusPanel9})
        Me.StatusBar1.Size = New System.Drawing.Size(1344, 24)
        Me.StatusBar1.TabIndex = 2
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.PictureBox1)
        Me.NicePanel1.Controls.Add(Me.cbSemValores)
        Me.NicePanel1.Controls.Add(Me.cbPrintGR)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sCopyes)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.rbFormat2)
        Me.NicePanel1.Controls.Add(Me.rbFormat1)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage5
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Printer
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Print a Document"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(486, 246)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Panel
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(364, 276)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Classic
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Center
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Gradient4
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Gradient2
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.XSmall
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Gradient1
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel1.Style = PanelStyle4
        Me.NicePanel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(14, 52)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 211)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'cbSemValores
        '
        Me.cbSemValores.AutoSize = True
        Me.cbSemValores.Location = New System.Drawing.Point(198, 163)
        Me.cbSemValores.Name = "cbSemValores"
        Me.cbSemValores.Size = New System.Drawing.Size(98, 17)
        Me.cbSemValores.TabIndex = 7
        Me.cbSemValores.Text = "Without Values"
        Me.cbSemValores.UseVisualStyleBackColor = True
        '
        'cbPrintGR
        '
        Me.cbPrintGR.AutoSize = True
        Me.cbPrintGR.Location = New System.Drawing.Point(198, 144)
        Me.cbPrintGR.Name = "cbPrintGR"
        Me.cbPrintGR.Size = New System.Drawing.Size(87, 17)
        Me.cbPrintGR.TabIndex = 6
        Me.cbPrintGR.Text = "Shipping Slip"
        Me.cbPrintGR.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(187, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Number of Copies"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCopyes
        '
        Me.sCopyes.Location = New System.Drawing.Point(292, 110)
        Me.sCopyes.Name = "sCopyes"
        Me.sCopyes.OcxState = CType(resources.GetObject("sCopyes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCopyes.Size = New System.Drawing.Size(41, 22)
        Me.sCopyes.TabIndex = 5
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(252, 197)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(44, 44)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(192, 198)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(44, 44)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(205, 71)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat2.TabIndex = 1
        Me.rbFormat2.Text = "Format 2"
        '
        'rbFormat1
        '
        Me.rbFormat1.Location = New System.Drawing.Point(205, 52)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(80, 24)
        Me.rbFormat1.TabIndex = 0
        Me.rbFormat1.Text = "Format 1"
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.NicePanel1)
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.7341772151899:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3966817496229:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 92)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1326, 632)
        Me.C1Sizer1.TabIndex = 1
        Me.C1Sizer1.TabStop = False
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenuStrip = Me.Context180X
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 35
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 16
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1138, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 1
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context180X
        '
        Me.Context180X.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.Context180X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdicionaUmNovoDocumentoToolStripMenuItem, Me.VisualizaDocumentoToolStripMenuItem, Me.mxModify, Me.mxPayment, Me.ToolStripSeparator7, Me.ImprimeToolStripMenuItem, Me.ToolStripSeparator3, Me.mxFecha, Me.mxReabre, Me.mxAnula, Me.mxDelete, Me.ToolStripSeparator4, Me.mxGraVen, Me.mxTotVen, Me.ToolStripSeparator5, Me.PesquisaToolStripMenuItem, Me.SequênciaDeVisualizaçãoToolStripMenuItem, Me.ToolStripSeparator6, Me.mxContaCorr, Me.mxGenerica, Me.mxNotes, Me.mxRecalc, Me.mxCopy})
        Me.Context180X.Name = "ContextMenuStrip1"
        Me.Context180X.Size = New System.Drawing.Size(219, 718)
        '
        'AdicionaUmNovoDocumentoToolStripMenuItem
        '
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAddFact, Me.mxAddGR, Me.NotaDeCréditoToolStripMenuItem1, Me.mxAddND, Me.mxAddVD, Me.CriaInvoiceAPartirDeToolStripMenuItem})
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Image = CType(resources.GetObject("AdicionaUmNovoDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Name = "AdicionaUmNovoDocumentoToolStripMenuItem"
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Size = New System.Drawing.Size(218, 38)
        Me.AdicionaUmNovoDocumentoToolStripMenuItem.Text = "Add a new Document"
        '
        'mxAddFact
        '
        Me.mxAddFact.Name = "mxAddFact"
        Me.mxAddFact.Size = New System.Drawing.Size(187, 22)
        Me.mxAddFact.Text = "Invoice"
        '
        'mxAddGR
        '
        Me.mxAddGR.Name = "mxAddGR"
        Me.mxAddGR.Size = New System.Drawing.Size(187, 22)
        Me.mxAddGR.Text = "Shipping Document"
        '
        'NotaDeCréditoToolStripMenuItem1
        '
        Me.NotaDeCréditoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAddNCDev, Me.mxAddNCPre})
        Me.NotaDeCréditoToolStripMenuItem1.Name = "NotaDeCréditoToolStripMenuItem1"
        Me.NotaDeCréditoToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.NotaDeCréditoToolStripMenuItem1.Text = "Credit Note"
        '
        'mxAddNCDev
        '
        Me.mxAddNCDev.Name = "mxAddNCDev"
        Me.mxAddNCDev.Size = New System.Drawing.Size(279, 22)
        Me.mxAddNCDev.Text = "Return of Merchandise (updates socks)"
        '
        'mxAddNCPre
        '
        Me.mxAddNCPre.Name = "mxAddNCPre"
        Me.mxAddNCPre.Size = New System.Drawing.Size(279, 22)
        Me.mxAddNCPre.Text = "Price Adjustment (no stocks update)"
        '
        'mxAddND
        '
        Me.mxAddND.Name = "mxAddND"
        Me.mxAddND.Size = New System.Drawing.Size(187, 22)
        Me.mxAddND.Text = "Debit Note"
        '
        'mxAddVD
        '
        Me.mxAddVD.Name = "mxAddVD"
        Me.mxAddVD.Size = New System.Drawing.Size(187, 22)
        Me.mxAddVD.Text = "Cash Sale"
        '
        'CriaInvoiceAPartirDeToolStripMenuItem
        '
        Me.CriaInvoiceAPartirDeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnotherInvoiceToolStripMenuItem, Me.mxAddFromGR, Me.mxAddFromEnc, Me.mxAddFromOrc})
        Me.CriaInvoiceAPartirDeToolStripMenuItem.Name = "CriaInvoiceAPartirDeToolStripMenuItem"
        Me.CriaInvoiceAPartirDeToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CriaInvoiceAPartirDeToolStripMenuItem.Text = "Create Invoice from..."
        '
        'AnotherInvoiceToolStripMenuItem
        '
        Me.AnotherInvoiceToolStripMenuItem.Name = "AnotherInvoiceToolStripMenuItem"
        Me.AnotherInvoiceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AnotherInvoiceToolStripMenuItem.Text = "Another Invoice"
        '
        'mxAddFromGR
        '
        Me.mxAddFromGR.Name = "mxAddFromGR"
        Me.mxAddFromGR.Size = New System.Drawing.Size(180, 22)
        Me.mxAddFromGR.Text = "Shipping Document"
        '
        'mxAddFromEnc
        '
        Me.mxAddFromEnc.Name = "mxAddFromEnc"
        Me.mxAddFromEnc.Size = New System.Drawing.Size(180, 22)
        Me.mxAddFromEnc.Text = "Client Order"
        '
        'mxAddFromOrc
        '
        Me.mxAddFromOrc.Name = "mxAddFromOrc"
        Me.mxAddFromOrc.Size = New System.Drawing.Size(180, 22)
        Me.mxAddFromOrc.Text = "Quotation"
        '
        'VisualizaDocumentoToolStripMenuItem
        '
        Me.VisualizaDocumentoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxHeader, Me.mxDetails})
        Me.VisualizaDocumentoToolStripMenuItem.Image = CType(resources.GetObject("VisualizaDocumentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizaDocumentoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VisualizaDocumentoToolStripMenuItem.Name = "VisualizaDocumentoToolStripMenuItem"
        Me.VisualizaDocumentoToolStripMenuItem.Size = New System.Drawing.Size(218, 38)
        Me.VisualizaDocumentoToolStripMenuItem.Text = "View a Document"
        '
        'mxHeader
        '
        Me.mxHeader.Name = "mxHeader"
        Me.mxHeader.Size = New System.Drawing.Size(112, 22)
        Me.mxHeader.Text = "Header"
        '
        'mxDetails
        '
        Me.mxDetails.Name = "mxDetails"
        Me.mxDetails.Size = New System.Drawing.Size(112, 22)
        Me.mxDetails.Text = "Details"
        '
        'mxModify
        '
        Me.mxModify.Image = CType(resources.GetObject("mxModify.Image"), System.Drawing.Image)
        Me.mxModify.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxModify.Name = "mxModify"
        Me.mxModify.Size = New System.Drawing.Size(218, 38)
        Me.mxModify.Text = "Modify Invoice"
        '
        'mxPayment
        '
        Me.mxPayment.Image = CType(resources.GetObject("mxPayment.Image"), System.Drawing.Image)
        Me.mxPayment.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPayment.Name = "mxPayment"
        Me.mxPayment.Size = New System.Drawing.Size(218, 38)
        Me.mxPayment.Text = "Register a Payment"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(215, 6)
        '
        'ImprimeToolStripMenuItem
        '
        Me.ImprimeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintFct, Me.ToolStripSeparator10, Me.mxPrintSerie, Me.ToolStripSeparator11, Me.labelsDeCódigosDeBarraToolStripMenuItem, Me.mxPrintConteudo})
        Me.ImprimeToolStripMenuItem.Image = CType(resources.GetObject("ImprimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImprimeToolStripMenuItem.Name = "ImprimeToolStripMenuItem"
        Me.ImprimeToolStripMenuItem.Size = New System.Drawing.Size(218, 38)
        Me.ImprimeToolStripMenuItem.Text = "Print"
        '
        'mxPrintFct
        '
        Me.mxPrintFct.Name = "mxPrintFct"
        Me.mxPrintFct.Size = New System.Drawing.Size(185, 22)
        Me.mxPrintFct.Text = "Document"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(182, 6)
        '
        'mxPrintSerie
        '
        Me.mxPrintSerie.Name = "mxPrintSerie"
        Me.mxPrintSerie.Size = New System.Drawing.Size(185, 22)
        Me.mxPrintSerie.Text = "Range of Documents"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(182, 6)
        '
        'labelsDeCódigosDeBarraToolStripMenuItem
        '
        Me.labelsDeCódigosDeBarraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintBarrasG, Me.mxPrintBarrasP})
        Me.labelsDeCódigosDeBarraToolStripMenuItem.Name = "labelsDeCódigosDeBarraToolStripMenuItem"
        Me.labelsDeCódigosDeBarraToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.labelsDeCódigosDeBarraToolStripMenuItem.Text = "Barcode Labels"
        '
        'mxPrintBarrasG
        '
        Me.mxPrintBarrasG.Name = "mxPrintBarrasG"
        Me.mxPrintBarrasG.Size = New System.Drawing.Size(144, 22)
        Me.mxPrintBarrasG.Text = "Large Format"
        '
        'mxPrintBarrasP
        '
        Me.mxPrintBarrasP.Name = "mxPrintBarrasP"
        Me.mxPrintBarrasP.Size = New System.Drawing.Size(144, 22)
        Me.mxPrintBarrasP.Text = "Small Format"
        '
        'mxPrintConteudo
        '
        Me.mxPrintConteudo.Name = "mxPrintConteudo"
        Me.mxPrintConteudo.Size = New System.Drawing.Size(185, 22)
        Me.mxPrintConteudo.Text = "List of Items"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(215, 6)
        '
        'mxFecha
        '
        Me.mxFecha.Image = CType(resources.GetObject("mxFecha.Image"), System.Drawing.Image)
        Me.mxFecha.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxFecha.Name = "mxFecha"
        Me.mxFecha.Size = New System.Drawing.Size(218, 38)
        Me.mxFecha.Text = "Close a Document"
        '
        'mxReabre
        '
        Me.mxReabre.Image = CType(resources.GetObject("mxReabre.Image"), System.Drawing.Image)
        Me.mxReabre.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxReabre.Name = "mxReabre"
        Me.mxReabre.Size = New System.Drawing.Size(218, 38)
        Me.mxReabre.Text = "Re-open a Document"
        '
        'mxAnula
        '
        Me.mxAnula.Image = CType(resources.GetObject("mxAnula.Image"), System.Drawing.Image)
        Me.mxAnula.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAnula.Name = "mxAnula"
        Me.mxAnula.Size = New System.Drawing.Size(218, 38)
        Me.mxAnula.Text = "Cancel a Document"
        '
        'mxDelete
        '
        Me.mxDelete.Image = CType(resources.GetObject("mxDelete.Image"), System.Drawing.Image)
        Me.mxDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxDelete.Name = "mxDelete"
        Me.mxDelete.Size = New System.Drawing.Size(218, 38)
        Me.mxDelete.Text = "Delete a Document"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(215, 6)
        '
        'mxGraVen
        '
        Me.mxGraVen.Image = CType(resources.GetObject("mxGraVen.Image"), System.Drawing.Image)
        Me.mxGraVen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxGraVen.Name = "mxGraVen"
        Me.mxGraVen.Size = New System.Drawing.Size(218, 38)
        Me.mxGraVen.Text = "Sales Graph Type 1"
        '
        'mxTotVen
        '
        Me.mxTotVen.Image = CType(resources.GetObject("mxTotVen.Image"), System.Drawing.Image)
        Me.mxTotVen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTotVen.Name = "mxTotVen"
        Me.mxTotVen.Size = New System.Drawing.Size(218, 38)
        Me.mxTotVen.Text = "Sales Graph Type 2"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(215, 6)
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxFindNum, Me.mxFindCli, Me.mxFindDate})
        Me.PesquisaToolStripMenuItem.Image = CType(resources.GetObject("PesquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesquisaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(218, 38)
        Me.PesquisaToolStripMenuItem.Text = "Search"
        '
        'mxFindNum
        '
        Me.mxFindNum.Name = "mxFindNum"
        Me.mxFindNum.Size = New System.Drawing.Size(177, 22)
        Me.mxFindNum.Text = "Document Number"
        '
        'mxFindCli
        '
        Me.mxFindCli.Name = "mxFindCli"
        Me.mxFindCli.Size = New System.Drawing.Size(177, 22)
        Me.mxFindCli.Text = "Client Code"
        '
        'mxFindDate
        '
        Me.mxFindDate.Name = "mxFindDate"
        Me.mxFindDate.Size = New System.Drawing.Size(177, 22)
        Me.mxFindDate.Text = "Date"
        '
        'SequênciaDeVisualizaçãoToolStripMenuItem
        '
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqNum, Me.mxSeqCli, Me.mxSeqDate})
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Image = CType(resources.GetObject("SequênciaDeVisualizaçãoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Name = "SequênciaDeVisualizaçãoToolStripMenuItem"
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Size = New System.Drawing.Size(218, 38)
        Me.SequênciaDeVisualizaçãoToolStripMenuItem.Text = "Change Sequence"
        '
        'mxSeqNum
        '
        Me.mxSeqNum.Name = "mxSeqNum"
        Me.mxSeqNum.Size = New System.Drawing.Size(217, 22)
        Me.mxSeqNum.Text = "Sort by Document Number"
        '
        'mxSeqCli
        '
        Me.mxSeqCli.Name = "mxSeqCli"
        Me.mxSeqCli.Size = New System.Drawing.Size(217, 22)
        Me.mxSeqCli.Text = "Sort by Client Code"
        '
        'mxSeqDate
        '
        Me.mxSeqDate.Name = "mxSeqDate"
        Me.mxSeqDate.Size = New System.Drawing.Size(217, 22)
        Me.mxSeqDate.Text = "Sort by Date"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(215, 6)
        '
        'mxContaCorr
        '
        Me.mxContaCorr.Image = CType(resources.GetObject("mxContaCorr.Image"), System.Drawing.Image)
        Me.mxContaCorr.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxContaCorr.Name = "mxContaCorr"
        Me.mxContaCorr.Size = New System.Drawing.Size(218, 38)
        Me.mxContaCorr.Text = "Current Account"
        '
        'mxGenerica
        '
        Me.mxGenerica.Image = CType(resources.GetObject("mxGenerica.Image"), System.Drawing.Image)
        Me.mxGenerica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxGenerica.Name = "mxGenerica"
        Me.mxGenerica.Size = New System.Drawing.Size(218, 38)
        Me.mxGenerica.Text = "Client Information"
        '
        'mxNotes
        '
        Me.mxNotes.Image = CType(resources.GetObject("mxNotes.Image"), System.Drawing.Image)
        Me.mxNotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxNotes.Name = "mxNotes"
        Me.mxNotes.Size = New System.Drawing.Size(218, 38)
        Me.mxNotes.Text = "Notes"
        '
        'mxRecalc
        '
        Me.mxRecalc.Image = CType(resources.GetObject("mxRecalc.Image"), System.Drawing.Image)
        Me.mxRecalc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxRecalc.Name = "mxRecalc"
        Me.mxRecalc.Size = New System.Drawing.Size(218, 38)
        Me.mxRecalc.Text = "Recalculate a Document"
        '
        'mxCopy
        '
        Me.mxCopy.Image = CType(resources.GetObject("mxCopy.Image"), System.Drawing.Image)
        Me.mxCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxCopy.Name = "mxCopy"
        Me.mxCopy.Size = New System.Drawing.Size(218, 38)
        Me.mxCopy.Text = "Copy Invoice"
        '
        'SubMenu3
        '
        Me.SubMenu3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvoiceToolStripMenuItem, Me.GuiaDeRemessaToolStripMenuItem, Me.ToolStripSeparator1, Me.NotaDeCréditoToolStripMenuItem, Me.NotaDeDébitoToolStripMenuItem, Me.GuiaDeTransporteToolStripMenuItem, Me.ToolStripSeparator2, Me.SaleADinheiroToolStripMenuItem})
        Me.SubMenu3.Name = "SubMenu3"
        Me.SubMenu3.Size = New System.Drawing.Size(184, 148)
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.InvoiceToolStripMenuItem.Text = "Invoice"
        '
        'GuiaDeRemessaToolStripMenuItem
        '
        Me.GuiaDeRemessaToolStripMenuItem.Name = "GuiaDeRemessaToolStripMenuItem"
        Me.GuiaDeRemessaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.GuiaDeRemessaToolStripMenuItem.Text = "Shipping Document"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(180, 6)
        '
        'NotaDeCréditoToolStripMenuItem
        '
        Me.NotaDeCréditoToolStripMenuItem.Name = "NotaDeCréditoToolStripMenuItem"
        Me.NotaDeCréditoToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NotaDeCréditoToolStripMenuItem.Text = "Credit Note"
        '
        'NotaDeDébitoToolStripMenuItem
        '
        Me.NotaDeDébitoToolStripMenuItem.Name = "NotaDeDébitoToolStripMenuItem"
        Me.NotaDeDébitoToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NotaDeDébitoToolStripMenuItem.Text = "Debit Note"
        '
        'GuiaDeTransporteToolStripMenuItem
        '
        Me.GuiaDeTransporteToolStripMenuItem.Name = "GuiaDeTransporteToolStripMenuItem"
        Me.GuiaDeTransporteToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.GuiaDeTransporteToolStripMenuItem.Text = "Transport Document"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(180, 6)
        '
        'SaleADinheiroToolStripMenuItem
        '
        Me.SaleADinheiroToolStripMenuItem.Name = "SaleADinheiroToolStripMenuItem"
        Me.SaleADinheiroToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SaleADinheiroToolStripMenuItem.Text = "COD Sale"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Inv_Format_1.jpg")
        '
        'PCF180_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1344, 748)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF180_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalvoTro - Invoicing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCopyes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context180X.ResumeLayout(False)
        Me.SubMenu3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
