Imports ElteVan.PCModule
Imports ElteVan.RelatorioModule
Imports System.Data.SqlClient
Imports C1.C1Pdf
Imports C1.Win.C1FlexGrid
Imports PureComponents.Navigator
Imports ElteVan.PC900_AddLine_Tab
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports System.Net.Mail
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic


Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NavigatorStyle5 As PureComponents.Navigator.NavigatorStyle = New PureComponents.Navigator.NavigatorStyle()
        Dim GroupStyle5 As PureComponents.Navigator.GroupStyle = New PureComponents.Navigator.GroupStyle()
        Dim TreeStyle9 As PureComponents.Navigator.TreeStyle = New PureComponents.Navigator.TreeStyle()
        Dim NodeStyle9 As PureComponents.Navigator.NodeStyle = New PureComponents.Navigator.NodeStyle()
        Dim NodeBackgroundStyle17 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle18 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle19 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim NodeBackgroundStyle20 As PureComponents.Navigator.NodeBackgroundStyle = New PureComponents.Navigator.NodeBackgroundStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF770_Lista))
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar27 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Orç Rápido")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Agenda")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolbar28 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu02")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim PopupMenuTool19 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim PopupMenuTool20 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miMapas")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPagar")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool22 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBase")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseCli")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseSupp")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseProd")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool24 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miBaseTab")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim StateButtonTool6 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabBan")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabVend")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabDesc")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabWareh")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabFam")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseMemos")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool25 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim PopupMenuTool26 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool27 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtilLang")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangPort")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangEng")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangSpa")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilLangFre")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool28 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabReg")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabTipos")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBaseTabMet")
        Dim StateButtonTool7 As Infragistics.Win.UltraWinToolbars.StateButtonTool = New Infragistics.Win.UltraWinToolbars.StateButtonTool("miBaseTabMoe", "")
        Dim ButtonTool121 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool122 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool123 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa1")
        Dim ButtonTool124 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPagar")
        Dim ButtonTool125 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miMapa3")
        Dim ButtonTool126 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCForn")
        Dim ButtonTool127 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCLetras")
        Dim ButtonTool128 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miCCDiv")
        Dim ButtonTool129 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalForn")
        Dim ButtonTool130 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalLetras")
        Dim ButtonTool131 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miBalDiv")
        Dim ButtonTool132 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAtrazos")
        Dim ButtonTool133 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim ButtonTool134 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim ButtonTool135 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim ButtonTool136 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miSMS")
        Me.eBar = New PureComponents.Navigator.Navigator()
        Me.Group1 = New PureComponents.Navigator.Group()
        Me.Group2 = New PureComponents.Navigator.Group()
        Me.Group3 = New PureComponents.Navigator.Group()
        Me.Group4 = New PureComponents.Navigator.Group()
        Me.Group5 = New PureComponents.Navigator.Group()
        Me.Group6 = New PureComponents.Navigator.Group()
        Me.Group7 = New PureComponents.Navigator.Group()
        Me.Group8 = New PureComponents.Navigator.Group()
        Me.Group9 = New PureComponents.Navigator.Group()
        Me.Node1 = New PureComponents.Navigator.Node()
        Me.Node2 = New PureComponents.Navigator.Node()
        Me.Node4 = New PureComponents.Navigator.Node()
        Me.Node3 = New PureComponents.Navigator.Node()
        Me.miFindDate2 = New System.Windows.Forms.MenuItem()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context770 = New System.Windows.Forms.ContextMenu()
        Me.miRegPag = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.miAdd = New System.Windows.Forms.MenuItem()
        Me.miView = New System.Windows.Forms.MenuItem()
        Me.miMod = New System.Windows.Forms.MenuItem()
        Me.miDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem79 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.miSoPorPagar = New System.Windows.Forms.MenuItem()
        Me.miSoAsPagas = New System.Windows.Forms.MenuItem()
        Me.miMostraAll = New System.Windows.Forms.MenuItem()
        Me.miFind = New System.Windows.Forms.MenuItem()
        Me.miFindDoc = New System.Windows.Forms.MenuItem()
        Me.miFindFor = New System.Windows.Forms.MenuItem()
        Me.miFindDate = New System.Windows.Forms.MenuItem()
        Me.miSeq = New System.Windows.Forms.MenuItem()
        Me.miSeqDoc = New System.Windows.Forms.MenuItem()
        Me.miSeqFor = New System.Windows.Forms.MenuItem()
        Me.miSeqDate = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.miCCor = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu()
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem()
        Me.miFindCli2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Teste2_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._PCF780_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu07 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF780_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF780_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF780_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Location = New System.Drawing.Point(0, 92)
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        NavigatorStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        GroupStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        GroupStyle5.BackFadeColor = System.Drawing.Color.White
        GroupStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold)
        GroupStyle5.HoverBackFadeColor = System.Drawing.Color.White
        GroupStyle5.IconBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle5.IconBackFadeColor = System.Drawing.Color.White
        GroupStyle5.IconHoverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle5.IconHoverBackFadeColor = System.Drawing.Color.White
        GroupStyle5.IconSelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        GroupStyle5.IconSelectedBackFadeColor = System.Drawing.Color.White
        GroupStyle5.Parent = Nothing
        GroupStyle5.SelectedBackColor = System.Drawing.Color.White
        GroupStyle5.SelectedBackFadeColor = System.Drawing.Color.White
        TreeStyle9.LineColor = System.Drawing.Color.DarkGray
        TreeStyle9.LineStyle = PureComponents.Navigator.LineStyle.Dot
        NodeStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NodeStyle9.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(177, Byte), Integer))
        NodeStyle9.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(122, Byte), Integer))
        TreeStyle9.NodeStyle = NodeStyle9
        TreeStyle9.Parent = Nothing
        TreeStyle9.ShowPlusMinus = False
        GroupStyle5.TreeStyle = TreeStyle9
        NavigatorStyle5.DefaultGroupStyle = GroupStyle5
        NavigatorStyle5.GroupSize = PureComponents.Navigator.GroupSize.Medium
        NavigatorStyle5.Parent = Me.eBar
        Me.eBar.Style = NavigatorStyle5
        Me.eBar.TabIndex = 219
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
        Me.Group8.Text = "Payments"
        '
        'Group9
        '
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node4, Me.Node3})
        Me.Group9.Text = "Payables"
        '
        'Node1
        '
        Me.Node1._Navigator = Me.eBar
        Me.Node1._Order = 0
        Me.Node1.BackgroundStyle = NodeBackgroundStyle17
        Me.Node1.Group = Me.Group9
        Me.Node1.Navigator = Me.eBar
        Me.Node1.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default_
        Me.Node1.Parent = Nothing
        Me.Node1.Text = "All"
        '
        'Node2
        '
        Me.Node2._Navigator = Me.eBar
        Me.Node2._Order = 1
        Me.Node2.BackgroundStyle = NodeBackgroundStyle18
        Me.Node2.Group = Me.Group9
        Me.Node2.Navigator = Me.eBar
        Me.Node2.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default_
        Me.Node2.Parent = Nothing
        Me.Node2.Text = "Suppliers"
        '
        'Node4
        '
        Me.Node4._Navigator = Me.eBar
        Me.Node4._Order = 2
        Me.Node4.BackgroundStyle = NodeBackgroundStyle19
        Me.Node4.Group = Me.Group9
        Me.Node4.Navigator = Me.eBar
        Me.Node4.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default_
        Me.Node4.Parent = Nothing
        Me.Node4.Text = "Letras"
        '
        'Node3
        '
        Me.Node3._Navigator = Me.eBar
        Me.Node3._Order = 3
        Me.Node3.BackgroundStyle = NodeBackgroundStyle20
        Me.Node3.Group = Me.Group9
        Me.Node3.Navigator = Me.eBar
        Me.Node3.NodeStyleSource = PureComponents.Navigator.NodeStyleSource.Default_
        Me.Node3.Parent = Nothing
        Me.Node3.Text = "Miscellaneous"
        '
        'miFindDate2
        '
        Me.miFindDate2.Index = 2
        Me.miFindDate2.Text = "Date"
        '
        'Grid1
        '
        Me.Grid1.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.Grid1.AllowEditing = False
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.BackColor = System.Drawing.Color.LavenderBlush
        Me.Grid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenu = Me.Context770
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
        Me.Grid1.Size = New System.Drawing.Size(1082, 632)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 199
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'Context770
        '
        Me.Context770.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miRegPag, Me.MenuItem8, Me.miAdd, Me.miView, Me.miMod, Me.miDelete, Me.MenuItem79, Me.MenuItem1, Me.miFind, Me.miSeq, Me.MenuItem5, Me.miCCor})
        '
        'miRegPag
        '
        Me.miRegPag.Index = 0
        Me.miRegPag.Text = "Registo de Pagamento"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "-"
        '
        'miAdd
        '
        Me.miAdd.Index = 2
        Me.miAdd.Text = "Add"
        '
        'miView
        '
        Me.miView.Index = 3
        Me.miView.Text = "View"
        '
        'miMod
        '
        Me.miMod.Index = 4
        Me.miMod.Text = "Modify"
        '
        'miDelete
        '
        Me.miDelete.Index = 5
        Me.miDelete.Text = "Delete"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 6
        Me.MenuItem79.Text = "-"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSoPorPagar, Me.miSoAsPagas, Me.miMostraAll})
        Me.MenuItem1.Text = "Filter"
        '
        'miSoPorPagar
        '
        Me.miSoPorPagar.Index = 0
        Me.miSoPorPagar.Text = "Só por Pagar"
        '
        'miSoAsPagas
        '
        Me.miSoAsPagas.Index = 1
        Me.miSoAsPagas.Text = "Só as Pagas"
        '
        'miMostraAll
        '
        Me.miMostraAll.Index = 2
        Me.miMostraAll.Text = "All"
        '
        'miFind
        '
        Me.miFind.Index = 8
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
        Me.miSeq.Index = 9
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
        Me.MenuItem5.Index = 10
        Me.MenuItem5.Text = "-"
        '
        'miCCor
        '
        Me.miCCor.Index = 11
        Me.miCCor.Text = "Conta Corrente"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 724)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance1
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.[Date]
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance2
        UltraStatusPanel2.Style = CType(12, Infragistics.Win.UltraWinStatusBar.PanelStyle)
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Indicator
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Indicator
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
        UltraStatusPanel8.Text = "Copyright RalneDor Software 2013"
        UltraStatusPanel8.Width = 180
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1288, 24)
        Me.StatusBar1.TabIndex = 203
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.VScroll1.Location = New System.Drawing.Point(1270, 92)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(18, 632)
        Me.VScroll1.TabIndex = 200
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
        Me.miFindCli2.Text = "Supplier"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Detalhes"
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
        Me.Panel1.TabIndex = 201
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
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar27.DockedColumn = 0
        UltraToolbar27.DockedRow = 0
        UltraToolbar27.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37})
        UltraToolbar27.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Etched
        UltraToolbar27.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Right
        UltraToolbar27.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar27})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Etched
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Hidden
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        ButtonTool38.SharedPropsInternal.AllowMultipleInstances = False
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool38.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool38.SharedPropsInternal.Caption = "Help"
        ButtonTool38.SharedPropsInternal.ToolTipText = "Documentação online"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool39.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool39.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool39.SharedPropsInternal.ToolTipText = "Page Anterior"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool40.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool40.SharedPropsInternal.ToolTipText = "Page Seguinte"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool41.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool41.SharedPropsInternal.Caption = "Cli"
        ButtonTool41.SharedPropsInternal.ToolTipText = "Clients File"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool42.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool42.SharedPropsInternal.Caption = "Exit"
        ButtonTool42.SharedPropsInternal.ToolTipText = "Saída do programa"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool43.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool43.SharedPropsInternal.Caption = "Supplier"
        ButtonTool43.SharedPropsInternal.ToolTipText = "Suppliers File"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool44.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool44.SharedPropsInternal.Caption = "Prod"
        ButtonTool44.SharedPropsInternal.ToolTipText = "Products File"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool45.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool45.SharedPropsInternal.Caption = "Calc"
        ButtonTool45.SharedPropsInternal.ToolTipText = "Calculadora"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool46.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool46.SharedPropsInternal.Caption = "Calº"
        ButtonTool46.SharedPropsInternal.ToolTipText = "Calendar"
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool47.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool47.SharedPropsInternal.Caption = "Menu"
        ButtonTool47.SharedPropsInternal.ToolTipText = "Menu de opções"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool48.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool48.SharedPropsInternal.Caption = "Mail"
        ButtonTool48.SharedPropsInternal.ToolTipText = "Send Email através do Outlook"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool49.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool49.SharedPropsInternal.Caption = "Scanner"
        ButtonTool49.SharedPropsInternal.ToolTipText = "Arquivo Electronico de Documents"
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool50.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool50.SharedPropsInternal.Caption = "Orç Rápido"
        ButtonTool50.SharedPropsInternal.ToolTipText = "Quick Quotation"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool51.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool51.SharedPropsInternal.Caption = "CRM"
        ButtonTool51.SharedPropsInternal.ToolTipText = "Gestão de Activities de Clientes"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool52.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool52.SharedPropsInternal.Caption = "Agenda"
        ButtonTool52.SharedPropsInternal.ToolTipText = "Agenda Pessoal"
        Appearance48.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool53.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool53.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool53.SharedPropsInternal.ToolTipText = "Teclado Virtual no ecrã"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53})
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
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7})
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 2000
        Me.ToolTip1.InitialDelay = 8000
        Me.ToolTip1.ReshowDelay = 100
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
        Me.MainMenu07.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Random
        Me.MainMenu07.ShowFontNamesInFont = False
        Me.MainMenu07.ShowFullMenusDelay = 500
        Me.MainMenu07.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar28.DockedColumn = 0
        UltraToolbar28.DockedRow = 0
        UltraToolbar28.IsMainMenuBar = True
        UltraToolbar28.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool16, PopupMenuTool17, PopupMenuTool18, PopupMenuTool19})
        UltraToolbar28.Settings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        UltraToolbar28.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Etched
        UltraToolbar28.Text = "Main Menu Suppliers"
        Me.MainMenu07.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar28})
        Me.MainMenu07.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Etched
        PopupMenuTool20.SharedPropsInternal.AllowMultipleInstances = False
        PopupMenuTool20.SharedPropsInternal.Caption = "Options"
        PopupMenuTool20.SharedPropsInternal.Category = "Options"
        ButtonTool55.InstanceProps.IsFirstInGroup = True
        PopupMenuTool20.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool6, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57})
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        PopupMenuTool21.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        PopupMenuTool21.SharedPropsInternal.Caption = "Reporting"
        PopupMenuTool21.SharedPropsInternal.Category = "Options"
        ButtonTool61.InstanceProps.IsFirstInGroup = True
        ButtonTool64.InstanceProps.IsFirstInGroup = True
        ButtonTool67.InstanceProps.IsFirstInGroup = True
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool58, ButtonTool59, ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, ButtonTool67})
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool68.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        ButtonTool68.SharedPropsInternal.Caption = "Add a Client"
        ButtonTool68.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool22.SharedPropsInternal.Caption = "Main Files"
        PopupMenuTool22.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool23.InstanceProps.IsFirstInGroup = True
        PopupMenuTool22.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool69, ButtonTool70, ButtonTool71, PopupMenuTool23})
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool72.SharedPropsInternal.AppearancesSmall.Appearance = Appearance18
        ButtonTool72.SharedPropsInternal.Caption = "Clients File"
        ButtonTool72.SharedPropsInternal.Category = "MainMenu"
        ButtonTool72.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool73.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool73.SharedPropsInternal.Caption = "Suppliers File"
        ButtonTool73.SharedPropsInternal.Category = "MainMenu"
        ButtonTool73.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F6
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool74.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool74.SharedPropsInternal.Caption = "Products File"
        ButtonTool74.SharedPropsInternal.Category = "MainMenu"
        ButtonTool74.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool24.SharedPropsInternal.Caption = "Miscellaneous Tables"
        PopupMenuTool24.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool24.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, StateButtonTool6, ButtonTool82})
        ButtonTool83.SharedPropsInternal.Caption = "Banks"
        ButtonTool83.SharedPropsInternal.Category = "MainMenu"
        ButtonTool84.SharedPropsInternal.Caption = "Salesmen"
        ButtonTool84.SharedPropsInternal.Category = "MainMenu"
        ButtonTool85.SharedPropsInternal.Caption = "Discounts"
        ButtonTool85.SharedPropsInternal.Category = "MainMenu"
        ButtonTool86.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool86.SharedPropsInternal.Category = "MainMenu"
        ButtonTool87.SharedPropsInternal.Caption = "Product Families"
        ButtonTool87.SharedPropsInternal.Category = "MainMenu"
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool88.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool88.SharedPropsInternal.Caption = "Memos/Notes"
        ButtonTool88.SharedPropsInternal.Category = "MainMenu"
        ButtonTool88.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool25.SharedPropsInternal.Caption = "Utilities"
        PopupMenuTool25.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool26.InstanceProps.IsFirstInGroup = True
        ButtonTool92.InstanceProps.IsFirstInGroup = True
        ButtonTool95.InstanceProps.IsFirstInGroup = True
        PopupMenuTool25.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool89, ButtonTool90, ButtonTool91, PopupMenuTool26, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96})
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool97.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool97.SharedPropsInternal.Caption = "Send Email"
        ButtonTool97.SharedPropsInternal.Category = "MainMenu"
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool98.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool98.SharedPropsInternal.Caption = "Calculator"
        ButtonTool98.SharedPropsInternal.Category = "MainMenu"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool99.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool99.SharedPropsInternal.Caption = "Calendar"
        ButtonTool99.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool27.SharedPropsInternal.Caption = "Liguagem"
        PopupMenuTool27.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool27.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103})
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool104.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        ButtonTool104.SharedPropsInternal.Caption = "Português"
        ButtonTool104.SharedPropsInternal.Category = "MainMenu"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool105.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        ButtonTool105.SharedPropsInternal.Caption = "Inglês"
        ButtonTool105.SharedPropsInternal.Category = "MainMenu"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool106.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        ButtonTool106.SharedPropsInternal.Caption = "Espanhol"
        ButtonTool106.SharedPropsInternal.Category = "MainMenu"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool107.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        ButtonTool107.SharedPropsInternal.Caption = "Francês"
        ButtonTool107.SharedPropsInternal.Category = "MainMenu"
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool108.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        ButtonTool108.SharedPropsInternal.Caption = "Database Location"
        ButtonTool108.SharedPropsInternal.Category = "MainMenu"
        PopupMenuTool28.SharedPropsInternal.Caption = "Help"
        PopupMenuTool28.SharedPropsInternal.Category = "MainMenu"
        ButtonTool110.InstanceProps.IsFirstInGroup = True
        ButtonTool112.InstanceProps.IsFirstInGroup = True
        PopupMenuTool28.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112})
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool113.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        ButtonTool113.SharedPropsInternal.Caption = "RobotNet Documentation"
        ButtonTool113.SharedPropsInternal.Category = "MainMenu"
        ButtonTool113.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool114.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        ButtonTool114.SharedPropsInternal.Caption = "Web Page"
        ButtonTool114.SharedPropsInternal.Category = "MainMenu"
        ButtonTool115.SharedPropsInternal.Caption = "Read Me"
        ButtonTool115.SharedPropsInternal.Category = "MainMenu"
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool116.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        ButtonTool116.SharedPropsInternal.Caption = "Version"
        ButtonTool116.SharedPropsInternal.Category = "MainMenu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool117.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        ButtonTool117.SharedPropsInternal.Caption = "My Profile"
        ButtonTool117.SharedPropsInternal.Category = "MainMenu"
        ButtonTool118.SharedPropsInternal.Caption = "Regions"
        ButtonTool118.SharedPropsInternal.Category = "MainMenu"
        ButtonTool119.SharedPropsInternal.Caption = "Client Types"
        ButtonTool119.SharedPropsInternal.Category = "MainMenu"
        ButtonTool120.SharedPropsInternal.Caption = "Payment Methods"
        ButtonTool120.SharedPropsInternal.Category = "MainMenu"
        StateButtonTool7.SharedPropsInternal.Caption = "Currencies"
        StateButtonTool7.SharedPropsInternal.Category = "MainMenu"
        Appearance34.Image = 5
        ButtonTool121.SharedPropsInternal.AppearancesSmall.Appearance = Appearance34
        ButtonTool121.SharedPropsInternal.Caption = "Add a Supplier"
        ButtonTool121.SharedPropsInternal.Category = "MainMenu"
        Appearance35.Image = 14
        ButtonTool122.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        ButtonTool122.SharedPropsInternal.Caption = "Add a Product"
        ButtonTool122.SharedPropsInternal.Category = "MainMenu"
        ButtonTool123.SharedPropsInternal.Caption = "Antiguidade de Saldos a Pagar"
        ButtonTool123.SharedPropsInternal.Category = "Options"
        ButtonTool124.SharedPropsInternal.Caption = "List of Contas a Pagar"
        ButtonTool124.SharedPropsInternal.Category = "Options"
        ButtonTool125.SharedPropsInternal.Caption = "List of Pagamentos Efectuados"
        ButtonTool125.SharedPropsInternal.Category = "Options"
        ButtonTool126.SharedPropsInternal.Caption = "Conta Corrente de Supplier"
        ButtonTool126.SharedPropsInternal.Category = "Options"
        ButtonTool127.SharedPropsInternal.Caption = "Conta Corrente de Letras a Pagar"
        ButtonTool127.SharedPropsInternal.Category = "Options"
        ButtonTool128.SharedPropsInternal.Caption = "Conta Corrente de Diversos"
        ButtonTool128.SharedPropsInternal.Category = "Options"
        ButtonTool129.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Supplier"
        ButtonTool129.SharedPropsInternal.Category = "Options"
        ButtonTool130.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Letras"
        ButtonTool130.SharedPropsInternal.Category = "Options"
        ButtonTool131.SharedPropsInternal.Caption = "Balancete de Suppliers - C/Diversos"
        ButtonTool131.SharedPropsInternal.Category = "Options"
        ButtonTool132.SharedPropsInternal.Caption = "List of Pagamentos Atrazados"
        ButtonTool132.SharedPropsInternal.Category = "Options"
        ButtonTool133.SharedPropsInternal.Caption = "Mini Report Generator"
        ButtonTool134.SharedPropsInternal.Caption = "Data Dictionary"
        ButtonTool135.SharedPropsInternal.Caption = "Internet Speed Test"
        ButtonTool136.SharedPropsInternal.Caption = "Send SMS"
        Me.MainMenu07.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool20, PopupMenuTool21, ButtonTool68, PopupMenuTool22, ButtonTool72, ButtonTool73, ButtonTool74, PopupMenuTool24, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, PopupMenuTool25, ButtonTool97, ButtonTool98, ButtonTool99, PopupMenuTool27, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, PopupMenuTool28, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool118, ButtonTool119, ButtonTool120, StateButtonTool7, ButtonTool121, ButtonTool122, ButtonTool123, ButtonTool124, ButtonTool125, ButtonTool126, ButtonTool127, ButtonTool128, ButtonTool129, ButtonTool130, ButtonTool131, ButtonTool132, ButtonTool133, ButtonTool134, ButtonTool135, ButtonTool136})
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
        'PCF770_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1288, 748)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Teste2_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCF780_Lista_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF770_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Accounts Payable"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
