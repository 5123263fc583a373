Partial Class PCF780_Lista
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF780_Lista))
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu02")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa2")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool1 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool2 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa2")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Node1 = New PureComponents.Navigator.Node
        Me.Node2 = New PureComponents.Navigator.Node
        Me.Node3 = New PureComponents.Navigator.Node
        Me.Node4 = New PureComponents.Navigator.Node
        Me.Group9 = New PureComponents.Navigator.Group
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me._PCF780_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu07 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF780_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCF780_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.Context780 = New System.Windows.Forms.ContextMenu
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miMod = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindDoc = New System.Windows.Forms.MenuItem
        Me.miFindFor = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqDoc = New System.Windows.Forms.MenuItem
        Me.miSeqFor = New System.Windows.Forms.MenuItem
        Me.miSeqDate = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.miCCor = New System.Windows.Forms.MenuItem
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 92)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle1.BackFadeColor = System.Drawing.Color.White
        GroupStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle1.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle1.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle1.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle1.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        GroupStyle1.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle1.Parent = Nothing
        GroupStyle1.SelectedBackColor = System.Drawing.Color.White
        GroupStyle1.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle1.AutoCollapse = True
        TreeStyle1.HighlightSelectedPath = True
        TreeStyle1.LineColor = System.Drawing.Color.DarkGray
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dots
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(255, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle1.DefaultGroupStyle = GroupStyle1
        NavigatorStyle1.GroupSize = PureComponents.Navigator.GroupSize.Large
        NavigatorStyle1.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle1
        Me.eBar.TabIndex = 193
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
        Me.Group8.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3, Me.Node4})
        Me.Group8.Text = "Payments"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle1
        Me.Node1.Group = Me.Group8
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "All"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle2
        Me.Node2.Group = Me.Group8
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Suppliers"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 2
        Me.Node3.BackgroundStyle = NodeBackgroundStyle3
        Me.Node3.Group = Me.Group8
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Letras"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 3
        Me.Node4.BackgroundStyle = NodeBackgroundStyle4
        Me.Node4.Group = Me.Group8
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Group
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "Miscellaneous"
        '
        'Group9
        '
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Text = "Payables"
        '
        'miDelete
        '
        Me.miDelete.Index = 2
        Me.miDelete.Text = "Delete"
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
        Me.Grid1.BackColor = System.Drawing.Color.Lavender
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Inset
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(188, 92)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1081, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 182
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Name = "_PCF780_Lista_Toolbars_Dock_Area_Top"
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu07
        '
        'MainMenu07
        '
        Me.MainMenu07.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu07.DesignerFlags = 1
        Me.MainMenu07.DockWithinContainer = Me
        Me.MainMenu07.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu07.LockToolbars = True
        Me.MainMenu07.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.None
        Me.MainMenu07.ShowFontNamesInFont = False
        Me.MainMenu07.ShowFullMenusDelay = 500
        Me.MainMenu07.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.VisualStudio2005
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar1.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar1.Text = "Main Menu Suppliers"
        Me.MainMenu07.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.MainMenu07.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        PopupMenuTool5.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool5.SharedPropsInternal.Caption = "Options"
        PopupMenuTool5.SharedPropsInternal.Category = "Options"
        ButtonTool2.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4})
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        PopupMenuTool7.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        PopupMenuTool7.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool7.SharedPropsInternal.Category = "Options"
        ButtonTool7.InstanceProps.RecentlyUsed = False
        ButtonTool8.InstanceProps.IsFirstInGroup = True
        ButtonTool11.InstanceProps.IsFirstInGroup = True
        ButtonTool14.InstanceProps.IsFirstInGroup = True
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14})
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        ButtonTool15.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool15.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool8.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool8.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool16, ButtonTool17, ButtonTool18, PopupMenuTool9})
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesSmall.Appearance = Appearance18
        ButtonTool19.SharedPropsInternal.Caption = "Clients File"
        ButtonTool19.SharedPropsInternal.Category = "MainMenu"
        ButtonTool19.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool20.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool20.SharedPropsInternal.Category = "MainMenu"
        ButtonTool20.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool21.SharedPropsInternal.Caption = "Products File"
        ButtonTool21.SharedPropsInternal.Category = "MainMenu"
        ButtonTool21.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool10.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool10.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, StateButtonTool1, ButtonTool29})
        ButtonTool30.SharedPropsInternal.Caption = "Banks"
        ButtonTool30.SharedPropsInternal.Category = "MainMenu"
        ButtonTool31.SharedPropsInternal.Caption = "Salesmen"
        ButtonTool31.SharedPropsInternal.Category = "MainMenu"
        ButtonTool32.SharedPropsInternal.Caption = "Discounts"
        ButtonTool32.SharedPropsInternal.Category = "MainMenu"
        ButtonTool33.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool33.SharedPropsInternal.Category = "MainMenu"
        ButtonTool34.SharedPropsInternal.Caption = "Product Families"
        ButtonTool34.SharedPropsInternal.Category = "MainMenu"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool35.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool35.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool35.SharedPropsInternal.Category = "MainMenu"
        ButtonTool35.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool11.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool11.SharedPropsInternal.Category = "MainMenu"
        ButtonTool39.InstanceProps.IsFirstInGroup = True
        ButtonTool42.InstanceProps.IsFirstInGroup = True
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42})
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool43.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool43.SharedPropsInternal.Caption = "Send Email"
        ButtonTool43.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool44.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool44.SharedPropsInternal.Caption = "Calculator"
        ButtonTool44.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool45.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool45.SharedPropsInternal.Caption = "Calendar"
        ButtonTool45.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool12.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool50.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        ButtonTool50.SharedPropsInternal.Caption = "Português"
        ButtonTool50.SharedPropsInternal.Category = "MainMenu"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool51.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        ButtonTool51.SharedPropsInternal.Caption = "Inglês"
        ButtonTool51.SharedPropsInternal.Category = "MainMenu"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool52.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool52.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool52.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool53.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool53.SharedPropsInternal.Caption = "Francês"
        ButtonTool53.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool54.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool54.SharedPropsInternal.Caption = "Database Location"
        ButtonTool54.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool13.SharedPropsInternal.Caption = "Help"
        PopupMenuTool13.SharedPropsInternal.Category = "MainMenu"
        ButtonTool56.InstanceProps.IsFirstInGroup = True
        ButtonTool58.InstanceProps.IsFirstInGroup = True
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58})
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool59.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool59.SharedPropsInternal.Caption = "JalvoTro Documentation"
        ButtonTool59.SharedPropsInternal.Category = "MainMenu"
        ButtonTool59.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool60.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        ButtonTool60.SharedPropsInternal.Caption = "Web Page"
        ButtonTool60.SharedPropsInternal.Category = "MainMenu"
        ButtonTool61.SharedPropsInternal.Caption = "Read Me"
        ButtonTool61.SharedPropsInternal.Category = "MainMenu"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool62.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        ButtonTool62.SharedPropsInternal.Caption = "Version"
        ButtonTool62.SharedPropsInternal.Category = "MainMenu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool63.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        ButtonTool63.SharedPropsInternal.Caption = "My Profile"
        ButtonTool63.SharedPropsInternal.Category = "MainMenu"
        ButtonTool64.SharedPropsInternal.Caption = "Regions"
        ButtonTool64.SharedPropsInternal.Category = "MainMenu"
        ButtonTool65.SharedPropsInternal.Caption = "Client Types"
        ButtonTool65.SharedPropsInternal.Category = "MainMenu"
        ButtonTool66.SharedPropsInternal.Caption = "Payment Methods"
        ButtonTool66.SharedPropsInternal.Category = "MainMenu"
        StateButtonTool2.SharedPropsInternal.Caption = "Currencies"
        StateButtonTool2.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = 5
        ButtonTool67.SharedPropsInternal.AppearancesSmall.Appearance = Appearance34
        ButtonTool67.SharedPropsInternal.Caption = "Add a Supplier"
        ButtonTool67.SharedPropsInternal.Category = "MainMenu"
        Appearance35.Image = 14
        ButtonTool68.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        ButtonTool68.SharedPropsInternal.Caption = "Add a Product"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        ButtonTool69.SharedPropsInternal.Caption = "Antiguidade de Saldos a Pagar"
        ButtonTool69.SharedPropsInternal.Category = "Options"
        ButtonTool70.SharedPropsInternal.Caption = "List of Contas a Pagar"
        ButtonTool70.SharedPropsInternal.Category = "Options"
        ButtonTool71.SharedPropsInternal.Caption = "List of Pagamentos Efectuados"
        ButtonTool71.SharedPropsInternal.Category = "Options"
        ButtonTool72.SharedPropsInternal.Caption = "Conta Corrente de Supplier"
        ButtonTool72.SharedPropsInternal.Category = "Options"
        ButtonTool73.SharedPropsInternal.Caption = "Conta Corrente de Letras a Pagar"
        ButtonTool73.SharedPropsInternal.Category = "Options"
        ButtonTool74.SharedPropsInternal.Caption = "Conta Corrente de Diversos"
        ButtonTool74.SharedPropsInternal.Category = "Options"
        ButtonTool75.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Supplier"
        ButtonTool75.SharedPropsInternal.Category = "Options"
        ButtonTool76.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Letras"
        ButtonTool76.SharedPropsInternal.Category = "Options"
        ButtonTool77.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Diversos"
        ButtonTool77.SharedPropsInternal.Category = "Options"
        ButtonTool78.SharedPropsInternal.Caption = "List of Pagamentos Atrazados"
        ButtonTool78.SharedPropsInternal.Category = "Options"
        ButtonTool79.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool80.SharedPropsInternal.Caption = "MiniReport Generator"
        ButtonTool81.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool82.SharedPropsInternal.Caption = "Send SMS"
        Me.MainMenu07.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool7, ButtonTool15, PopupMenuTool8, ButtonTool19, ButtonTool20, ButtonTool21, PopupMenuTool10, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, PopupMenuTool11, ButtonTool43, ButtonTool44, ButtonTool45, PopupMenuTool12, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54, PopupMenuTool13, ButtonTool59, ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, StateButtonTool2, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82})
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 724)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCF780_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu07
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Name = "_PCF780_Lista_Toolbars_Dock_Area_Left"
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 696)
        Me._PCF780_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu07
        '
        '_PCF780_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Name = "_PCF780_Lista_Toolbars_Dock_Area_Right"
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._PCF780_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu07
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
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92})
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar2.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.BelowImage
        UltraToolbar2.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.None
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool93.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool93.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool93.SharedPropsInternal.Caption = "Help"
        ButtonTool93.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool94.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool94.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool94.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool95.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool95.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool95.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool96.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool96.SharedPropsInternal.Caption = "Cli"
        ButtonTool96.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool97.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool97.SharedPropsInternal.Caption = "Exit"
        ButtonTool97.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool98.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool98.SharedPropsInternal.Caption = "Supplier"
        ButtonTool98.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool99.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool99.SharedPropsInternal.Caption = "Prod"
        ButtonTool99.SharedPropsInternal.ToolTipText = "Products File"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool100.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool100.SharedPropsInternal.Caption = "Calc"
        ButtonTool100.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool101.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool101.SharedPropsInternal.Caption = "Calº"
        ButtonTool101.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool102.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool102.SharedPropsInternal.Caption = "Menu"
        ButtonTool102.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool103.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool103.SharedPropsInternal.Caption = "Email"
        ButtonTool103.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool104.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool104.SharedPropsInternal.Caption = "Scanner"
        ButtonTool104.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool105.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool105.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool105.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance14.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool106.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool106.SharedPropsInternal.Caption = "CRM"
        ButtonTool106.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance15.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool107.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool107.SharedPropsInternal.Caption = "Agenda"
        ButtonTool107.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance36.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool108.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        ButtonTool108.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool108.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108})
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
        Me.Panel1.Size = New System.Drawing.Size(1288, 64)
        Me.Panel1.TabIndex = 185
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
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1288, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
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
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1288, 0)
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
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1288, 28)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 696)
        Me._Teste2_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Supplier"
        '
        'Context780
        '
        Me.Context780.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miView, Me.miMod, Me.miDelete, Me.MenuItem79, Me.miPrint, Me.MenuItem1, Me.miFind, Me.miSeq, Me.MenuItem5, Me.miCCor})
        '
        'miView
        '
        Me.miView.Index = 0
        Me.miView.Text = "Visualiza Details"
        '
        'miMod
        '
        Me.miMod.Index = 1
        Me.miMod.Text = "Modify"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        '
        'miPrint
        '
        Me.miPrint.Index = 4
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.miPrint.Text = "Print Confirmação de Pagamento"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Sem Cheque"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Com Cheque"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 5
        Me.MenuItem1.Text = "-"
        '
        'miFind
        '
        Me.miFind.Index = 6
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindDoc, Me.miFindFor, Me.miFindDate})
        Me.miFind.Text = "Search"
        '
        'miFindDoc
        '
        Me.miFindDoc.Index = 0
        Me.miFindDoc.Text = "Document"
        '
        'miFindFor
        '
        Me.miFindFor.Index = 1
        Me.miFindFor.Text = "Account"
        '
        'miFindDate
        '
        Me.miFindDate.Index = 2
        Me.miFindDate.Text = "Date"
        '
        'miSeq
        '
        Me.miSeq.Index = 7
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqDoc, Me.miSeqFor, Me.miSeqDate})
        Me.miSeq.Text = "&Sequência de Visualização"
        '
        'miSeqDoc
        '
        Me.miSeqDoc.Index = 0
        Me.miSeqDoc.Text = "Document"
        '
        'miSeqFor
        '
        Me.miSeqFor.Index = 1
        Me.miSeqFor.Text = "Account"
        '
        'miSeqDate
        '
        Me.miSeqDate.Index = 2
        Me.miSeqDate.Text = "Date"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 8
        Me.MenuItem5.Text = "-"
        '
        'miCCor
        '
        Me.miCCor.Index = 9
        Me.miCCor.Text = "Conta Corrente"
        '
        'miFindEnc2
        '
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Number"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.miFindCli2, Me.miFindDate2})
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance37.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance37
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        Appearance38.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance38
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Flag
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Flag
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "JalvoTro"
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
        Me.StatusBar1.Size = New System.Drawing.Size(1288, 24)
        Me.StatusBar1.TabIndex = 190
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1269, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(19, 632)
        Me.VScroll1.TabIndex = 184
        '
        'PCF780_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1288, 748)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF780_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalvoTro - Payments"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
