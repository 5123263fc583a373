Partial Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim NavigatorStyle2 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle
        Dim GroupStyle1 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle1 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle1 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim GroupStyle2 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle
        Dim TreeStyle2 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle
        Dim NodeStyle2 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle
        Dim NodeBackgroundStyle1 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle2 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim NodeBackgroundStyle3 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim Clients As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Supplier As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Prod As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Cobrança")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exporta")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF590_Lista))
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Cobrança")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool51_ As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool52_ As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("C/Corr")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool53_ As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exporta")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool198 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim SysName As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Version As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Licence As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Copyright As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0L")
        Dim miEncCli As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim miBase As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim miUtil As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim miHelp As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim miEncCli34 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miEncCli")
        Dim miMapas As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim miReportGen1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim miAddNewCli As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim miAddNewForn As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim miAddNewProd As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim miMapas35 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miContasReceber As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim miContaCorrente As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim miExtrato As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim miSaldos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim miCobranças As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim miPrtRecibos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim miMapTotCob As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim miPrevisao As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim miFolha As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miFolha")
        Dim miPrtItems As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtItems")
        Dim miEnvArm As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEnvArm")
        Dim miAddNewCli38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBase39 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim miBaseCli As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim miBaseSupp As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim miBaseProd As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim miBaseTab As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim miBaseCli40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBaseSupp41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBaseProd42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBaseTab43 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBaseTabFam As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim miBaseTabVend As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim miBaseTabDesc As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim miBaseTabMet As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim miBaseTabReg As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim miBaseTabTipos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim miBaseTabBan As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim miBaseTabRefs As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim miBaseTabDept As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim miBaseTabCreditReason As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim miBaseTabGenericos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim miBaseTabBan44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim miBaseTabVend45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim miBaseTabWareh As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim miBaseTabFam46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim miBaseMemos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim miUtil47 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim miUtilEmail As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim miUtilCalc As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim miUtilCalend As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim miUtilProfile As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim miUtilConfig As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim miDataDict As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim miInternetSpeed As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim miUtilEmail48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miUtilCalc49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miUtilCalend50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miUtilLang As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim miUtilLangPort As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim miUtilLangEng As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim miUtilLangSpa As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim miUtilLangFre As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim miUtilLangPort51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim miUtilLangEng52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim miUtilLangSpa53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim miUtilLangFre54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim miUtilConfig55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miHelp56 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim miHelpManual As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim miWebPage As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim miHelpReadme As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim miHelpVersion As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim miHelpManual57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miWebPage58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miHelpReadme59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miHelpVersion60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miUtilProfile61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miBaseTabReg62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim miBaseTabTipos63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim miBaseTabMet64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim miBaseTabMoe As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim miAddNewForn65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miAddNewProd66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miContasReceber67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContasReceber")
        Dim miCobranças68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCobranças")
        Dim miPrtSales2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtSales2")
        Dim miContasCorrentes As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Contas Correntes")
        Dim miExtrato69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim miContaCorrente70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim miSaldos71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim miBalanceteClientes As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Balancetes")
        Dim miPrintBalClientes As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim BalLetras As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim miPrintCCClientes As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintCCClientes")
        Dim Letras As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Letras")
        Dim Integradas As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Integradas")
        Dim miPrintBalClientes72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrintBalClientes")
        Dim BalLetras73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BalLetras")
        Dim MapLista As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices Atrazadas")
        Dim MapJuros As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Juros em Invoices Atrazadas")
        Dim RiscoCred As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Risco de Crédito")
        Dim MapPay As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pagamentos Atrazados")
        Dim MapCashFlow As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Previsão de Cash Flow")
        Dim miBaseTabRefs77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabRefs")
        Dim miBaseTabDept78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDept")
        Dim miBaseTabGrelha As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGrelha")
        Dim miBaseTabTiposdeObra As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTiposdeObra")
        Dim miBaseTabDesc80 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTabDesc")
        Dim miBaseDesctCli As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim miBaseDesctForn As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim miBaseDesctCli81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctCli")
        Dim miBaseDesctForn82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseDesctForn")
        Dim miMapTotCob83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapTotCob")
        Dim miPrevisao84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrevisao")
        Dim miPrtRecibos85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtRecibos")
        Dim miFolha86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miFolha")
        Dim miUtilMessage As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilMessage")
        Dim miBaseTabCreditReason87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabCredit Reasons")
        Dim miBaseTabGenericos88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabGenericos")
        Dim miPedePag As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPedePag")
        Dim miExtrato89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExtrato")
        Dim miSaldos90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSaldos")
        Dim miContaCorrente91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miContaCorrente")
        Dim miInternetSpeed92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miDataDict93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miReportGen194 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim miSMS As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Node1 = New PureComponents.Navigator.Node
        Me.Node2 = New PureComponents.Navigator.Node
        Me.Node3 = New PureComponents.Navigator.Node
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me._PCFL80_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.MainMenu05 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me._PCFL80_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFL80_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.Context590X = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cbPayment = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.cbDetails = New System.Windows.Forms.ToolStripMenuItem
        Me.cbAccount = New System.Windows.Forms.ToolStripMenuItem
        Me.cbExcel = New System.Windows.Forms.ToolStripMenuItem
        Me.cbTotals = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SequenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cbSeqCli = New System.Windows.Forms.ToolStripMenuItem
        Me.cbSeqDate = New System.Windows.Forms.ToolStripMenuItem
        Me.cbSeqInv = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.Context590X.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 0)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 546)
        NavigatorStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(35, Byte), Integer))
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
        TreeStyle1.LineStyle = PureComponents.Navigator.LineStyle.Dots
        NodeStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer))
        NodeStyle1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        TreeStyle1.NodeStyle = NodeStyle1
        TreeStyle1.Parent = Nothing
        TreeStyle1.ShowPlusMinus = False
        GroupStyle1.TreeStyle = TreeStyle1
        NavigatorStyle2.DefaultGroupStyle = GroupStyle1
        NavigatorStyle2.GroupSize = PureComponents.Navigator.GroupSize.Medium
        NavigatorStyle2.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle2
        Me.eBar.TabIndex = 161
        '
        'Group1
        '
        GroupStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(162, Byte), Integer))
        GroupStyle2.BackFadeColor = System.Drawing.Color.White
        GroupStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle2.HoverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        GroupStyle2.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle2.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(80, Byte), Integer))
        GroupStyle2.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle2.Parent = Nothing
        GroupStyle2.SelectedBackColor = System.Drawing.Color.White
        GroupStyle2.SelectedBackFadeColor = System.Drawing.Color.White
        NodeStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle2.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(125, Byte), Integer))
        NodeStyle2.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(38, Byte), Integer))
        TreeStyle2.NodeStyle = NodeStyle2
        TreeStyle2.Parent = Nothing
        GroupStyle2.TreeStyle = TreeStyle2
        Me.Group1.GroupStyle = GroupStyle2
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Invoicing"
        Me.Group1.UseDefaultStyle = False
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
        Me.Group5.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3})
        Me.Group5.Text = "Receivables"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle1
        Me.Node1.Group = Me.Group5
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "All"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle2
        Me.Node2.Group = Me.Group5
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Past Due"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 2
        Me.Node3.BackgroundStyle = NodeBackgroundStyle3
        Me.Node3.Group = Me.Group5
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Not Due Yet"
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1379, 64)
        Me.Panel1.TabIndex = 160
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
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2003
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Clients, Supplier, Prod, ButtonTool2, ButtonTool8, ButtonTool51, ButtonTool21, ButtonTool22, ButtonTool31, ButtonTool41, ButtonTool42, ButtonTool46, ButtonTool47, ButtonTool19})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Above
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Office2003
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool20.SharedPropsInternal.AllowMultipleInstances = False
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance1
        ButtonTool20.SharedPropsInternal.Caption = "Help"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool52.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool52.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool52.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool53.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool53.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool53.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool54.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool54.SharedPropsInternal.Caption = "Cli"
        ButtonTool54.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool55.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool55.SharedPropsInternal.Caption = "Exit"
        ButtonTool55.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool56.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool56.SharedPropsInternal.Caption = "Supplier"
        ButtonTool56.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool57.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool57.SharedPropsInternal.Caption = "Prod"
        ButtonTool57.SharedPropsInternal.ToolTipText = "Products File"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool58.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool58.SharedPropsInternal.Caption = "Calc"
        ButtonTool58.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool11.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool11.SharedPropsInternal.Caption = "Calº"
        ButtonTool11.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool12.SharedPropsInternal.Caption = "Menu"
        ButtonTool12.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool24.SharedPropsInternal.Caption = "Mail"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool25.SharedPropsInternal.Caption = "Scanner"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool27.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool48.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool48.SharedPropsInternal.Caption = "CRM"
        ButtonTool48.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool50.SharedPropsInternal.Caption = "Cobrança"
        ButtonTool50.SharedPropsInternal.ToolTipText = "Regista a Cobrança de uma ou várias Invoices"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool51_.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool51_.SharedPropsInternal.Caption = "Totais"
        ButtonTool51_.SharedPropsInternal.ToolTipText = "Gráfico de Totais a Receber"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool52_.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool52_.SharedPropsInternal.Caption = "C/Corr"
        ButtonTool52_.SharedPropsInternal.ToolTipText = "Visualiza Conta Corrente de um Cliente"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool53_.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool53_.SharedPropsInternal.Caption = "Exporta"
        ButtonTool53_.SharedPropsInternal.ToolTipText = "Exporta Accounts Receivals para Excel"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool23.SharedPropsInternal.Caption = "Agenda"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool198.SharedPropsInternal.AppearancesLarge.Appearance = Appearance32
        ButtonTool198.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool198.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool20, ButtonTool52, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58, ButtonTool11, ButtonTool12, ButtonTool24, ButtonTool25, ButtonTool27, ButtonTool48, ButtonTool50, ButtonTool51_, ButtonTool52_, ButtonTool53_, ButtonTool23, ButtonTool198})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1379, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1379, 63)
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
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1379, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Detalhes"
        '
        '_Teste2_Toolbars_Dock_Area_Bottom
        '
        Me._Teste2_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Teste2_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 662)
        Me._Teste2_Toolbars_Dock_Area_Bottom.Name = "_Teste2_Toolbars_Dock_Area_Bottom"
        Me._Teste2_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1379, 0)
        Me._Teste2_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Left
        '
        Me._Teste2_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Teste2_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 52)
        Me._Teste2_Toolbars_Dock_Area_Left.Name = "_Teste2_Toolbars_Dock_Area_Left"
        Me._Teste2_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 610)
        Me._Teste2_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_Teste2_Toolbars_Dock_Area_Right
        '
        Me._Teste2_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Teste2_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Teste2_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Teste2_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Teste2_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1379, 52)
        Me._Teste2_Toolbars_Dock_Area_Right.Name = "_Teste2_Toolbars_Dock_Area_Right"
        Me._Teste2_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 610)
        Me._Teste2_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        'miFindCli2
        '
        Me.miFindCli2.Index = 1
        Me.miFindCli2.Text = "Client"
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
        Me.Grid1.BackColor = System.Drawing.Color.Moccasin
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Raised
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(188, 0)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 30
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.Rows.MaxSize = 25
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1173, 546)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 158
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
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
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1361, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 546)
        Me.VScroll1.TabIndex = 159
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 662)
        Me.StatusBar1.Name = "StatusBar1"
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        UltraStatusPanel2.Style = CType(12, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Off
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Off
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        SysName.Key = "SysName"
        SysName.Text = "RobotNet"
        Version.Key = "Version"
        Version.Text = "Ver 1.0"
        Version.Width = 120
        Licence.Key = "Licence"
        Licence.Text = "Licensed to:"
        Licence.Width = 370
        Copyright.Key = "Copyright"
        Copyright.Text = "Copyright RalneDor Software 2017"
        Copyright.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, SysName, Version, Licence, Copyright})
        Me.StatusBar1.Size = New System.Drawing.Size(1379, 24)
        Me.StatusBar1.TabIndex = 166
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCFL80_Toolbars_Dock_Area_Top
        '
        Me._PCFL80_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFL80_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFL80_Toolbars_Dock_Area_Top.Name = "_PCFL80_Toolbars_Dock_Area_Top"
        Me._PCFL80_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1379, 28)
        Me._PCFL80_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu05
        '
        'MainMenu05
        '
        Me.MainMenu05.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenu05.DesignerFlags = 1
        Me.MainMenu05.DockWithinContainer = Me
        Me.MainMenu05.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu05.ImageListLarge = Me.ImageList2
        Me.MainMenu05.LockToolbars = True
        Me.MainMenu05.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Slide
        Me.MainMenu05.ShowFontNamesInFont = False
        Me.MainMenu05.ShowFullMenusDelay = 500
        Me.MainMenu05.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miEncCli, miBase, miUtil, miHelp})
        UltraToolbar2.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar2.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        UltraToolbar2.Text = "Main Menu Clientes"
        Me.MainMenu05.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        Me.MainMenu05.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Solid
        miEncCli34.SharedPropsInternal.AllowMultipleInstances = False
        miEncCli34.SharedPropsInternal.Caption = "Options"
        miEncCli34.SharedPropsInternal.Category = "MainMenu"
        miAddNewCli.InstanceProps.IsFirstInGroup = True
        miEncCli34.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miMapas, miReportGen1, miAddNewCli, miAddNewForn, miAddNewProd})
        Appearance33.Image = "Printer 1.png"
        miMapas35.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        miMapas35.SharedPropsInternal.Caption = "Reporting"
        miMapas35.SharedPropsInternal.Category = "MainMenu"
        miContaCorrente.InstanceProps.IsFirstInGroup = True
        miMapTotCob.InstanceProps.IsFirstInGroup = True
        miMapas35.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miContasReceber, miContaCorrente, miExtrato, miSaldos, miCobranças, miPrtRecibos, miMapTotCob, miPrevisao, miFolha})
        miPrtItems.SharedPropsInternal.Caption = "Accounts Receivals por Salesperson"
        miPrtItems.SharedPropsInternal.Category = "MainMenu"
        miEnvArm.SharedPropsInternal.Caption = "Orders Sent to Warehouse"
        miEnvArm.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = "User Business Male 2 Add.png"
        miAddNewCli38.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        miAddNewCli38.SharedPropsInternal.Caption = "Add a Client"
        miAddNewCli38.SharedPropsInternal.Category = "MainMenu"
        miBase39.SharedPropsInternal.Caption = "Main Files"
        miBase39.SharedPropsInternal.Category = "MainMenu"
        miBaseTab.InstanceProps.IsFirstInGroup = True
        miBase39.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miBaseCli, miBaseSupp, miBaseProd, miBaseTab})
        Appearance35.Image = "Group Workgroup 1.png"
        miBaseCli40.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        miBaseCli40.SharedPropsInternal.Caption = "Clients File"
        miBaseCli40.SharedPropsInternal.Category = "MainMenu"
        miBaseCli40.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance36.Image = "Forn.bmp"
        miBaseSupp41.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        miBaseSupp41.SharedPropsInternal.Caption = "Suppliers File"
        miBaseSupp41.SharedPropsInternal.Category = "MainMenu"
        miBaseSupp41.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance37.Image = "Products32.png"
        miBaseProd42.SharedPropsInternal.AppearancesLarge.Appearance = Appearance37
        miBaseProd42.SharedPropsInternal.Caption = "Products File"
        miBaseProd42.SharedPropsInternal.Category = "MainMenu"
        miBaseProd42.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        Appearance38.Image = "Systems Green.png"
        miBaseTab43.SharedPropsInternal.AppearancesLarge.Appearance = Appearance38
        miBaseTab43.SharedPropsInternal.Caption = "Miscellaneous Tables"
        miBaseTab43.SharedPropsInternal.Category = "MainMenu"
        miBaseTab43.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miBaseTabFam, miBaseTabVend, miBaseTabDesc, miBaseTabMet, miBaseTabReg, miBaseTabTipos, miBaseTabBan, miBaseTabRefs, miBaseTabDept, miBaseTabCreditReason, miBaseTabGenericos})
        miBaseTabBan44.SharedPropsInternal.Caption = "Banks"
        miBaseTabBan44.SharedPropsInternal.Category = "MainMenu"
        miBaseTabVend45.SharedPropsInternal.Caption = "Salespeople"
        miBaseTabVend45.SharedPropsInternal.Category = "MainMenu"
        miBaseTabWareh.SharedPropsInternal.Caption = "Warehouses"
        miBaseTabWareh.SharedPropsInternal.Category = "MainMenu"
        miBaseTabFam46.SharedPropsInternal.Caption = "Families/Classess of Products"
        miBaseTabFam46.SharedPropsInternal.Category = "MainMenu"
        miBaseMemos.SharedPropsInternal.Caption = "Memos/Notes"
        miBaseMemos.SharedPropsInternal.Category = "MainMenu"
        miBaseMemos.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        miUtil47.SharedPropsInternal.Caption = "Utilities"
        miUtil47.SharedPropsInternal.Category = "MainMenu"
        miUtilProfile.InstanceProps.IsFirstInGroup = True
        miInternetSpeed.InstanceProps.IsFirstInGroup = True
        miUtil47.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miUtilEmail, miUtilCalc, miUtilCalend, miUtilProfile, miUtilConfig, miDataDict, miInternetSpeed})
        Appearance39.Image = "Email Outlook.png"
        miUtilEmail48.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        miUtilEmail48.SharedPropsInternal.Caption = "Send Email"
        miUtilEmail48.SharedPropsInternal.Category = "MainMenu"
        Appearance40.Image = "Calculator.png"
        miUtilCalc49.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        miUtilCalc49.SharedPropsInternal.Caption = "Calculator"
        miUtilCalc49.SharedPropsInternal.Category = "MainMenu"
        Appearance41.Image = "Calendar New.png"
        miUtilCalend50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance41
        miUtilCalend50.SharedPropsInternal.Caption = "Calendar"
        miUtilCalend50.SharedPropsInternal.Category = "MainMenu"
        miUtilLang.SharedPropsInternal.Caption = "Liguagem"
        miUtilLang.SharedPropsInternal.Category = "MainMenu"
        miUtilLang.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miUtilLangPort, miUtilLangEng, miUtilLangSpa, miUtilLangFre})
        miUtilLangPort51.SharedPropsInternal.Caption = "Português"
        miUtilLangPort51.SharedPropsInternal.Category = "MainMenu"
        miUtilLangEng52.SharedPropsInternal.Caption = "Inglês"
        miUtilLangEng52.SharedPropsInternal.Category = "MainMenu"
        miUtilLangSpa53.SharedPropsInternal.Caption = "Espanhol"
        miUtilLangSpa53.SharedPropsInternal.Category = "MainMenu"
        miUtilLangFre54.SharedPropsInternal.Caption = "Francês"
        miUtilLangFre54.SharedPropsInternal.Category = "MainMenu"
        Appearance42.Image = "DB1.jpg"
        miUtilConfig55.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        miUtilConfig55.SharedPropsInternal.Caption = "Database Location"
        miUtilConfig55.SharedPropsInternal.Category = "MainMenu"
        miHelp56.SharedPropsInternal.Caption = "Help"
        miHelp56.SharedPropsInternal.Category = "MainMenu"
        miWebPage.InstanceProps.IsFirstInGroup = True
        miHelpVersion.InstanceProps.IsFirstInGroup = True
        miHelp56.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miHelpManual, miWebPage, miHelpReadme, miHelpVersion})
        Appearance43.Image = "Help File.png"
        miHelpManual57.SharedPropsInternal.AppearancesLarge.Appearance = Appearance43
        miHelpManual57.SharedPropsInternal.Caption = "RobotNet Documentation"
        miHelpManual57.SharedPropsInternal.Category = "MainMenu"
        miHelpManual57.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance44.Image = "Globe1.png"
        miWebPage58.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        miWebPage58.SharedPropsInternal.Caption = "Web Page"
        miWebPage58.SharedPropsInternal.Category = "MainMenu"
        Appearance45.Image = "application-form-edit-icon.png"
        miHelpReadme59.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        miHelpReadme59.SharedPropsInternal.Caption = "Read Me"
        miHelpReadme59.SharedPropsInternal.Category = "MainMenu"
        Appearance46.Image = "Information.png"
        miHelpVersion60.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        miHelpVersion60.SharedPropsInternal.Caption = "Version"
        miHelpVersion60.SharedPropsInternal.Category = "MainMenu"
        Appearance47.Image = "Contact Male.png"
        miUtilProfile61.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        miUtilProfile61.SharedPropsInternal.Caption = "My Profile"
        miBaseTabReg62.SharedPropsInternal.Caption = "Regions"
        miBaseTabTipos63.SharedPropsInternal.Caption = "Client Types"
        miBaseTabMet64.SharedPropsInternal.Caption = "Payment Methods"
        miBaseTabMoe.SharedPropsInternal.Caption = "Currencies"
        Appearance48.Image = "Delivery Truck YellowAdd.png"
        miAddNewForn65.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        miAddNewForn65.SharedPropsInternal.Caption = "Add a Supplier"
        Appearance49.Image = "Products32Add.png"
        miAddNewProd66.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        miAddNewProd66.SharedPropsInternal.Caption = "Add a Product"
        miContasReceber67.SharedPropsInternal.Caption = "List of Accounts Receivables"
        miCobranças68.SharedPropsInternal.Caption = "Payments Received"
        miPrtSales2.SharedPropsInternal.Caption = "Extrato de Conta de Clientes"
        miContasCorrentes.SharedPropsInternal.Caption = "Contas Correntes"
        miContasCorrentes.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miExtrato69, miContaCorrente70, miSaldos71})
        miBalanceteClientes.SharedPropsInternal.Caption = "Balancetes"
        miBalanceteClientes.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miPrintBalClientes, BalLetras})
        miPrintCCClientes.SharedPropsInternal.Caption = "Clients"
        Letras.SharedPropsInternal.Caption = "Letras"
        Letras.SharedPropsInternal.Enabled = False
        Integradas.SharedPropsInternal.Caption = "Integradas"
        Integradas.SharedPropsInternal.Enabled = False
        miPrintBalClientes72.SharedPropsInternal.Caption = "Clients"
        miPrintBalClientes72.SharedPropsInternal.Enabled = False
        BalLetras73.SharedPropsInternal.Caption = "Letras"
        BalLetras73.SharedPropsInternal.Enabled = False
        MapLista.SharedPropsInternal.Caption = "Invoices Atrazadas"
        MapJuros.SharedPropsInternal.Caption = "Juros em Invoices Atrazadas"
        RiscoCred.SharedPropsInternal.Caption = "Risco de Crédito"
        MapPay.SharedPropsInternal.Caption = "Pagamentos Atrazados"
        MapCashFlow.SharedPropsInternal.Caption = "Previsão de Cash Flow"
        miBaseTabRefs77.SharedPropsInternal.Caption = "Alternative Product IDs"
        miBaseTabDept78.SharedPropsInternal.Caption = "Departments"
        miBaseTabGrelha.SharedPropsInternal.Caption = "Grid of Discounts"
        miBaseTabTiposdeObra.SharedPropsInternal.Caption = "Work Types"
        miBaseTabDesc80.SharedPropsInternal.Caption = "Discounts"
        miBaseTabDesc80.SharedPropsInternal.Category = "MainMenu"
        miBaseTabDesc80.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miBaseDesctCli, miBaseDesctForn})
        miBaseDesctCli81.SharedPropsInternal.Caption = "Client Discounts"
        miBaseDesctForn82.SharedPropsInternal.Caption = "Supplier Discounts"
        miMapTotCob83.SharedPropsInternal.Caption = "Commissions Special Report"
        miPrevisao84.SharedPropsInternal.Caption = "Scheduled Receivals"
        miPrtRecibos85.SharedPropsInternal.Caption = "List of Receipts"
        miFolha86.SharedPropsInternal.Caption = "Postdated Cheques"
        miUtilMessage.SharedPropsInternal.Caption = "Send SMS"
        miBaseTabCreditReason87.SharedPropsInternal.Caption = "Credit Note Reasons"
        miBaseTabGenericos88.SharedPropsInternal.Caption = "Generic Product Codes"
        miPedePag.SharedPropsInternal.Caption = "Request de Pagamento"
        miExtrato89.SharedPropsInternal.Caption = "Client Account Extracts"
        miSaldos90.SharedPropsInternal.Caption = "List of Account Balances"
        miContaCorrente91.SharedPropsInternal.Caption = "Current Account"
        Appearance50.Image = "dashboard_icon.png"
        miInternetSpeed92.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        miInternetSpeed92.SharedPropsInternal.Caption = "Internet Speed Test"
        Appearance51.Image = "Data_Sheet.png"
        miDataDict93.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        miDataDict93.SharedPropsInternal.Caption = "Data Dictionary"
        Appearance52.Image = "reports.png"
        miReportGen194.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        miReportGen194.SharedPropsInternal.Caption = "Mini Report Generator"
        miSMS.SharedPropsInternal.Caption = "Send SMS"
        Me.MainMenu05.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miEncCli34, miMapas35, miPrtItems, miEnvArm, miAddNewCli38, miBase39, miBaseCli40, miBaseSupp41, miBaseProd42, miBaseTab43, miBaseTabBan44, miBaseTabVend45, miBaseTabWareh, miBaseTabFam46, miBaseMemos, miUtil47, miUtilEmail48, miUtilCalc49, miUtilCalend50, miUtilLang, miUtilLangPort51, miUtilLangEng52, miUtilLangSpa53, miUtilLangFre54, miUtilConfig55, miHelp56, miHelpManual57, miWebPage58, miHelpReadme59, miHelpVersion60, miUtilProfile61, miBaseTabReg62, miBaseTabTipos63, miBaseTabMet64, miBaseTabMoe, miAddNewForn65, miAddNewProd66, miContasReceber67, miCobranças68, miPrtSales2, miContasCorrentes, miBalanceteClientes, miPrintCCClientes, Letras, Integradas, miPrintBalClientes72, BalLetras73, MapLista, MapJuros, RiscoCred, MapPay, MapCashFlow, miBaseTabRefs77, miBaseTabDept78, miBaseTabGrelha, miBaseTabTiposdeObra, miBaseTabDesc80, miBaseDesctCli81, miBaseDesctForn82, miMapTotCob83, miPrevisao84, miPrtRecibos85, miFolha86, miUtilMessage, miBaseTabCreditReason87, miBaseTabGenericos88, miPedePag, miExtrato89, miSaldos90, miContaCorrente91, miInternetSpeed92, miDataDict93, miReportGen194, miSMS})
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
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 662)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Name = "_PCFL80_Toolbars_Dock_Area_Bottom"
        Me._PCFL80_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1379, 0)
        Me._PCFL80_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Left
        '
        Me._PCFL80_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFL80_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 52)
        Me._PCFL80_Toolbars_Dock_Area_Left.Name = "_PCFL80_Toolbars_Dock_Area_Left"
        Me._PCFL80_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 610)
        Me._PCFL80_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu05
        '
        '_PCFL80_Toolbars_Dock_Area_Right
        '
        Me._PCFL80_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFL80_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFL80_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFL80_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFL80_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1379, 52)
        Me._PCFL80_Toolbars_Dock_Area_Right.Name = "_PCFL80_Toolbars_Dock_Area_Right"
        Me._PCFL80_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 610)
        Me._PCFL80_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu05
        '
        'C1Sizer1
        '
        Me.C1Sizer1.ContextMenuStrip = Me.Context590X
        Me.C1Sizer1.Controls.Add(Me.Grid1)
        Me.C1Sizer1.Controls.Add(Me.eBar)
        Me.C1Sizer1.Controls.Add(Me.VScroll1)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.5347985347985:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.4198694706309:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 116)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1379, 546)
        Me.C1Sizer1.TabIndex = 169
        Me.C1Sizer1.TabStop = False
        '
        'Context590X
        '
        Me.Context590X.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.Context590X.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbPayment, Me.ToolStripSeparator1, Me.cbDetails, Me.cbAccount, Me.cbExcel, Me.cbTotals, Me.ToolStripSeparator2, Me.SequenceToolStripMenuItem})
        Me.Context590X.Name = "Context590X"
        Me.Context590X.ShowItemToolTips = False
        Me.Context590X.Size = New System.Drawing.Size(217, 266)
        '
        'cbPayment
        '
        Me.cbPayment.Image = CType(resources.GetObject("cbPayment.Image"), System.Drawing.Image)
        Me.cbPayment.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cbPayment.Name = "cbPayment"
        Me.cbPayment.Size = New System.Drawing.Size(216, 38)
        Me.cbPayment.Text = "Register a new Payment"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(213, 6)
        '
        'cbDetails
        '
        Me.cbDetails.Image = CType(resources.GetObject("cbDetails.Image"), System.Drawing.Image)
        Me.cbDetails.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cbDetails.Name = "cbDetails"
        Me.cbDetails.Size = New System.Drawing.Size(216, 38)
        Me.cbDetails.Text = "View Payment Details"
        '
        'cbAccount
        '
        Me.cbAccount.Image = CType(resources.GetObject("cbAccount.Image"), System.Drawing.Image)
        Me.cbAccount.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cbAccount.Name = "cbAccount"
        Me.cbAccount.Size = New System.Drawing.Size(216, 38)
        Me.cbAccount.Text = "Current Account"
        '
        'cbExcel
        '
        Me.cbExcel.Image = CType(resources.GetObject("cbExcel.Image"), System.Drawing.Image)
        Me.cbExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cbExcel.Name = "cbExcel"
        Me.cbExcel.Size = New System.Drawing.Size(216, 38)
        Me.cbExcel.Text = "Export to Excel"
        '
        'cbTotals
        '
        Me.cbTotals.Image = CType(resources.GetObject("cbTotals.Image"), System.Drawing.Image)
        Me.cbTotals.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cbTotals.Name = "cbTotals"
        Me.cbTotals.Size = New System.Drawing.Size(216, 38)
        Me.cbTotals.Text = "Totals"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(213, 6)
        '
        'SequenceToolStripMenuItem
        '
        Me.SequenceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cbSeqCli, Me.cbSeqDate, Me.cbSeqInv})
        Me.SequenceToolStripMenuItem.Image = CType(resources.GetObject("SequenceToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequenceToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SequenceToolStripMenuItem.Name = "SequenceToolStripMenuItem"
        Me.SequenceToolStripMenuItem.Size = New System.Drawing.Size(216, 38)
        Me.SequenceToolStripMenuItem.Text = "Sequence"
        '
        'cbSeqCli
        '
        Me.cbSeqCli.Name = "cbSeqCli"
        Me.cbSeqCli.Size = New System.Drawing.Size(199, 22)
        Me.cbSeqCli.Text = "Sort by Client Code"
        '
        'cbSeqDate
        '
        Me.cbSeqDate.Name = "cbSeqDate"
        Me.cbSeqDate.Size = New System.Drawing.Size(199, 22)
        Me.cbSeqDate.Text = "Sort by Invoice Date"
        '
        'cbSeqInv
        '
        Me.cbSeqInv.Name = "cbSeqInv"
        Me.cbSeqInv.Size = New System.Drawing.Size(199, 22)
        Me.cbSeqInv.Text = "Sort by Invoice Number"
        '
        'PCF590_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1379, 686)
        Me.Controls.Add(Me.C1Sizer1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFL80_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF590_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Accounts Receivable"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.Context590X.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
