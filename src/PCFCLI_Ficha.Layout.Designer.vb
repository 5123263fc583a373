Partial Class PCFCLI_Ficha
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCLI_Ficha))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage19 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage10 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage20 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage21 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle10 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle10 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage11 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage22 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage23 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle11 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle11 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle21 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle22 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.btnMethods = New Infragistics.Win.Misc.UltraButton
        Me.lblCond = New System.Windows.Forms.Label
        Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sPlafInt = New AxPOWEREDITLib.AxPowerEdit
        Me.lPrazo = New System.Windows.Forms.Label
        Me.lPlafInt = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lPlafond = New System.Windows.Forms.Label
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.sPlafond = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sReg = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit
        Me.lVAT = New System.Windows.Forms.Label
        Me.lCont = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnMoeda = New Infragistics.Win.Misc.UltraButton
        Me.btnDept = New Infragistics.Win.Misc.UltraButton
        Me.btnVend = New Infragistics.Win.Misc.UltraButton
        Me.btnRegion = New Infragistics.Win.Misc.UltraButton
        Me.btnType = New Infragistics.Win.Misc.UltraButton
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lblMoeda = New System.Windows.Forms.Label
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit
        Me.sClass = New AxPOWEREDITLib.AxPowerEdit
        Me.lVend = New System.Windows.Forms.Label
        Me.lGroup = New System.Windows.Forms.Label
        Me.lReg = New System.Windows.Forms.Label
        Me.lClass = New System.Windows.Forms.Label
        Me.lTip = New System.Windows.Forms.Label
        Me.pStatus = New PureComponents.NicePanel.NicePanel
        Me.sEntryDt = New AxPOWEREDITLib.AxPowerEdit
        Me.lDate = New System.Windows.Forms.Label
        Me.sStatus = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.pNotes = New PureComponents.NicePanel.NicePanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit
        Me.pAddress = New PureComponents.NicePanel.NicePanel
        Me.sMobile = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit
        Me.lEmail = New System.Windows.Forms.Label
        Me.lPhone = New System.Windows.Forms.Label
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.lCountry = New System.Windows.Forms.Label
        Me.lPost = New System.Windows.Forms.Label
        Me.lLoc = New System.Windows.Forms.Label
        Me.lEnd = New System.Windows.Forms.Label
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.sMobile1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnFunction1 = New Infragistics.Win.Misc.UltraButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sNome1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sFunction1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel
        Me.btnFunction4 = New Infragistics.Win.Misc.UltraButton
        Me.sMobile4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sFunction4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome4 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel4 = New System.Windows.Forms.Label
        Me.lDept4 = New System.Windows.Forms.Label
        Me.lNome4 = New System.Windows.Forms.Label
        Me.lEmail4 = New System.Windows.Forms.Label
        Me.lTel4 = New System.Windows.Forms.Label
        Me.NicePanel7 = New PureComponents.NicePanel.NicePanel
        Me.btnFunction3 = New Infragistics.Win.Misc.UltraButton
        Me.sMobile3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sFunction3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome3 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel3 = New System.Windows.Forms.Label
        Me.lDept3 = New System.Windows.Forms.Label
        Me.lNome3 = New System.Windows.Forms.Label
        Me.lEmail3 = New System.Windows.Forms.Label
        Me.lTel3 = New System.Windows.Forms.Label
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.btnFunction2 = New Infragistics.Win.Misc.UltraButton
        Me.sMobile2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sFunction2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEmail2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sNome2 = New AxPOWEREDITLib.AxPowerEdit
        Me.lMovel2 = New System.Windows.Forms.Label
        Me.lDept2 = New System.Windows.Forms.Label
        Me.lNome2 = New System.Windows.Forms.Label
        Me.lEmail2 = New System.Windows.Forms.Label
        Me.lTel2 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnMapa = New Infragistics.Win.Misc.UltraButton
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.btnGen = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnFact = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.btnTxn = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOrc = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel9 = New PureComponents.NicePanel.NicePanel
        Me.UltraTabPageControl1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pStatus.SuspendLayout()
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pNotes.SuspendLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pAddress.SuspendLayout()
        CType(Me.sMobile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFunction1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel8.SuspendLayout()
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFunction4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel7.SuspendLayout()
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFunction3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFunction2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel2)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel4)
        Me.UltraTabPageControl1.Controls.Add(Me.NicePanel1)
        Me.UltraTabPageControl1.Controls.Add(Me.pStatus)
        Me.UltraTabPageControl1.Controls.Add(Me.pNotes)
        Me.UltraTabPageControl1.Controls.Add(Me.pAddress)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1037, 598)
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnMethods)
        Me.NicePanel2.Controls.Add(Me.lblCond)
        Me.NicePanel2.Controls.Add(Me.sMethod)
        Me.NicePanel2.Controls.Add(Me.sPlafInt)
        Me.NicePanel2.Controls.Add(Me.lPrazo)
        Me.NicePanel2.Controls.Add(Me.lPlafInt)
        Me.NicePanel2.Controls.Add(Me.Label26)
        Me.NicePanel2.Controls.Add(Me.lPlafond)
        Me.NicePanel2.Controls.Add(Me.sPrazo)
        Me.NicePanel2.Controls.Add(Me.sPlafond)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.DataRecovery
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Finantial"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(626, 401)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(404, 193)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 5
        '
        'btnMethods
        '
        Appearance20.Image = resources.GetObject("Appearance20.Image")
        Me.btnMethods.Appearance = Appearance20
        Me.btnMethods.Location = New System.Drawing.Point(344, 106)
        Me.btnMethods.Name = "btnMethods"
        Me.btnMethods.Size = New System.Drawing.Size(24, 24)
        Me.btnMethods.TabIndex = 5
        Me.btnMethods.TabStop = False
        Me.btnMethods.Text = "?"
        '
        'lblCond
        '
        Me.lblCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCond.Location = New System.Drawing.Point(27, 108)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(165, 22)
        Me.lblCond.TabIndex = 9
        Me.lblCond.Text = "Usual Method of Payment"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMethod
        '
        Me.sMethod.CausesValidation = False
        Me.sMethod.DataSource = Nothing
        Me.sMethod.Location = New System.Drawing.Point(196, 108)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(144, 21)
        Me.sMethod.TabIndex = 4
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(196, 84)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.OcxState = CType(resources.GetObject("sPlafInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt.Size = New System.Drawing.Size(84, 22)
        Me.sPlafInt.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.sPlafInt, "Máximo de crédito atribuído ao cliente")
        '
        'lPrazo
        '
        Me.lPrazo.BackColor = System.Drawing.Color.Transparent
        Me.lPrazo.Location = New System.Drawing.Point(27, 39)
        Me.lPrazo.Name = "lPrazo"
        Me.lPrazo.Size = New System.Drawing.Size(165, 21)
        Me.lPrazo.TabIndex = 6
        Me.lPrazo.Text = "Terms"
        Me.lPrazo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPlafInt
        '
        Me.lPlafInt.BackColor = System.Drawing.Color.Transparent
        Me.lPlafInt.Location = New System.Drawing.Point(27, 87)
        Me.lPlafInt.Name = "lPlafInt"
        Me.lPlafInt.Size = New System.Drawing.Size(165, 21)
        Me.lPlafInt.TabIndex = 8
        Me.lPlafInt.Text = "Extra Credit Limit"
        Me.lPlafInt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(263, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 24)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "days"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPlafond
        '
        Me.lPlafond.BackColor = System.Drawing.Color.Transparent
        Me.lPlafond.Location = New System.Drawing.Point(27, 64)
        Me.lPlafond.Name = "lPlafond"
        Me.lPlafond.Size = New System.Drawing.Size(165, 21)
        Me.lPlafond.TabIndex = 7
        Me.lPlafond.Text = "Standard Credit Limit"
        Me.lPlafond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(196, 36)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(60, 22)
        Me.sPrazo.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sPrazo, "days normalmente concedidos para pagamento de Invoices")
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(196, 61)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.OcxState = CType(resources.GetObject("sPlafond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond.Size = New System.Drawing.Size(84, 22)
        Me.sPlafond.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sPlafond, "Máximo de crédito atribuído ao cliente")
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage2
        Me.NicePanel4.Controls.Add(Me.sReg)
        Me.NicePanel4.Controls.Add(Me.Label6)
        Me.NicePanel4.Controls.Add(Me.sSin)
        Me.NicePanel4.Controls.Add(Me.sContact)
        Me.NicePanel4.Controls.Add(Me.sCliNm)
        Me.NicePanel4.Controls.Add(Me.sCliCode)
        Me.NicePanel4.Controls.Add(Me.lVAT)
        Me.NicePanel4.Controls.Add(Me.lCont)
        Me.NicePanel4.Controls.Add(Me.lName)
        Me.NicePanel4.Controls.Add(Me.lCli)
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage8.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage8
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.BestPractices
        HeaderImage3.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage3
        Me.NicePanel4.HeaderText = "NicePanel4"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(5, 3)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(616, 145)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel4.Style = PanelStyle2
        Me.NicePanel4.TabIndex = 0
        '
        'sReg
        '
        Me.sReg.Location = New System.Drawing.Point(187, 84)
        Me.sReg.Name = "sReg"
        Me.sReg.OcxState = CType(resources.GetObject("sReg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg.Size = New System.Drawing.Size(113, 22)
        Me.sReg.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.sReg, "O número de identificação fiscal")
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(96, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 21)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Registration"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(187, 60)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(112, 22)
        Me.sSin.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sSin, "O número de identificação fiscal")
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(187, 108)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(328, 22)
        Me.sContact.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.sContact, "O contacto principal dentro da empresa")
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(187, 36)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(328, 22)
        Me.sCliNm.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sCliNm, "O Nome do Cliente/Empresa")
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(187, 12)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(64, 22)
        Me.sCliCode.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sCliCode, "O código que identifica o Cliente")
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(96, 60)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(88, 21)
        Me.lVAT.TabIndex = 7
        Me.lVAT.Text = "VAT Number"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(96, 108)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(88, 21)
        Me.lCont.TabIndex = 9
        Me.lCont.Text = "Contact"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(96, 36)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(88, 21)
        Me.lName.TabIndex = 6
        Me.lName.Text = "Client Name"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(96, 12)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(88, 21)
        Me.lCli.TabIndex = 5
        Me.lCli.Text = "Client Code"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnMoeda)
        Me.NicePanel1.Controls.Add(Me.btnDept)
        Me.NicePanel1.Controls.Add(Me.btnVend)
        Me.NicePanel1.Controls.Add(Me.btnRegion)
        Me.NicePanel1.Controls.Add(Me.btnType)
        Me.NicePanel1.Controls.Add(Me.sMoeda)
        Me.NicePanel1.Controls.Add(Me.lblMoeda)
        Me.NicePanel1.Controls.Add(Me.sDept)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sType)
        Me.NicePanel1.Controls.Add(Me.sRegion)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.sGrupo)
        Me.NicePanel1.Controls.Add(Me.sClass)
        Me.NicePanel1.Controls.Add(Me.lVend)
        Me.NicePanel1.Controls.Add(Me.lGroup)
        Me.NicePanel1.Controls.Add(Me.lReg)
        Me.NicePanel1.Controls.Add(Me.lClass)
        Me.NicePanel1.Controls.Add(Me.lTip)
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage4
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.ApplicationArchitecture
        HeaderImage5.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage5
        Me.NicePanel1.HeaderText = "Miscellaneous"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(628, 156)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(404, 240)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 4
        '
        'btnMoeda
        '
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        Me.btnMoeda.Appearance = Appearance14
        Me.btnMoeda.Location = New System.Drawing.Point(300, 191)
        Me.btnMoeda.Name = "btnMoeda"
        Me.btnMoeda.Size = New System.Drawing.Size(24, 24)
        Me.btnMoeda.TabIndex = 11
        Me.btnMoeda.TabStop = False
        Me.btnMoeda.Text = "?"
        '
        'btnDept
        '
        Appearance19.Image = resources.GetObject("Appearance19.Image")
        Me.btnDept.Appearance = Appearance19
        Me.btnDept.Location = New System.Drawing.Point(300, 166)
        Me.btnDept.Name = "btnDept"
        Me.btnDept.Size = New System.Drawing.Size(24, 24)
        Me.btnDept.TabIndex = 10
        Me.btnDept.TabStop = False
        Me.btnDept.Text = "?"
        '
        'btnVend
        '
        Appearance18.Image = resources.GetObject("Appearance18.Image")
        Me.btnVend.Appearance = Appearance18
        Me.btnVend.Location = New System.Drawing.Point(300, 142)
        Me.btnVend.Name = "btnVend"
        Me.btnVend.Size = New System.Drawing.Size(24, 24)
        Me.btnVend.TabIndex = 9
        Me.btnVend.TabStop = False
        Me.btnVend.Text = "?"
        '
        'btnRegion
        '
        Appearance17.Image = resources.GetObject("Appearance17.Image")
        Me.btnRegion.Appearance = Appearance17
        Me.btnRegion.Location = New System.Drawing.Point(300, 94)
        Me.btnRegion.Name = "btnRegion"
        Me.btnRegion.Size = New System.Drawing.Size(24, 24)
        Me.btnRegion.TabIndex = 8
        Me.btnRegion.TabStop = False
        Me.btnRegion.Text = "?"
        '
        'btnType
        '
        Appearance24.Image = resources.GetObject("Appearance24.Image")
        Me.btnType.Appearance = Appearance24
        Me.btnType.Location = New System.Drawing.Point(300, 46)
        Me.btnType.Name = "btnType"
        Me.btnType.Size = New System.Drawing.Size(24, 24)
        Me.btnType.TabIndex = 7
        Me.btnType.TabStop = False
        Me.btnType.Text = "?"
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(208, 193)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 6
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(80, 192)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(123, 22)
        Me.lblMoeda.TabIndex = 18
        Me.lblMoeda.Text = "Currency"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(208, 168)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(88, 21)
        Me.sDept.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(80, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 21)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Department"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(208, 48)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(88, 21)
        Me.sType.TabIndex = 0
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(208, 96)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(88, 21)
        Me.sRegion.TabIndex = 2
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(208, 144)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 4
        '
        'sGrupo
        '
        Me.sGrupo.Location = New System.Drawing.Point(208, 120)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(96, 22)
        Me.sGrupo.TabIndex = 3
        '
        'sClass
        '
        Me.sClass.Location = New System.Drawing.Point(208, 72)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(40, 22)
        Me.sClass.TabIndex = 1
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(80, 144)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(123, 21)
        Me.lVend.TabIndex = 16
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lGroup
        '
        Me.lGroup.BackColor = System.Drawing.Color.Transparent
        Me.lGroup.Location = New System.Drawing.Point(80, 120)
        Me.lGroup.Name = "lGroup"
        Me.lGroup.Size = New System.Drawing.Size(123, 21)
        Me.lGroup.TabIndex = 15
        Me.lGroup.Text = "Group"
        Me.lGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lReg
        '
        Me.lReg.BackColor = System.Drawing.Color.Transparent
        Me.lReg.Location = New System.Drawing.Point(80, 96)
        Me.lReg.Name = "lReg"
        Me.lReg.Size = New System.Drawing.Size(123, 21)
        Me.lReg.TabIndex = 14
        Me.lReg.Text = "Region"
        Me.lReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lClass
        '
        Me.lClass.BackColor = System.Drawing.Color.Transparent
        Me.lClass.Location = New System.Drawing.Point(80, 73)
        Me.lClass.Name = "lClass"
        Me.lClass.Size = New System.Drawing.Size(123, 21)
        Me.lClass.TabIndex = 13
        Me.lClass.Text = "Discount Class"
        Me.lClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(80, 48)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(123, 21)
        Me.lTip.TabIndex = 12
        Me.lTip.Text = "Client Type"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pStatus
        '
        Me.pStatus.BackColor = System.Drawing.Color.Transparent
        Me.pStatus.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage4.Transparency = 50
        Me.pStatus.ContainerImage = ContainerImage4
        Me.pStatus.ContextMenuButton = False
        Me.pStatus.Controls.Add(Me.sEntryDt)
        Me.pStatus.Controls.Add(Me.lDate)
        Me.pStatus.Controls.Add(Me.sStatus)
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = Nothing
        Me.pStatus.FooterImage = HeaderImage6
        Me.pStatus.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pStatus.FooterVisible = False
        Me.pStatus.ForeColor = System.Drawing.Color.Black
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.BestPractices
        HeaderImage7.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.pStatus.HeaderImage = HeaderImage7
        Me.pStatus.HeaderText = "Status"
        Me.pStatus.IsExpanded = True
        Me.pStatus.Location = New System.Drawing.Point(626, 3)
        Me.pStatus.Name = "pStatus"
        Me.pStatus.OriginalFooterVisible = False
        Me.pStatus.OriginalHeight = 0
        Me.pStatus.Resizable = False
        Me.pStatus.Size = New System.Drawing.Size(404, 145)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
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
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.pStatus.Style = PanelStyle4
        Me.pStatus.TabIndex = 3
        '
        'sEntryDt
        '
        Me.sEntryDt.Location = New System.Drawing.Point(212, 96)
        Me.sEntryDt.Name = "sEntryDt"
        Me.sEntryDt.OcxState = CType(resources.GetObject("sEntryDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntryDt.Size = New System.Drawing.Size(88, 24)
        Me.sEntryDt.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.sEntryDt, "Data em que o cliente foi added to the file")
        '
        'lDate
        '
        Me.lDate.BackColor = System.Drawing.Color.Transparent
        Me.lDate.Location = New System.Drawing.Point(92, 96)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(112, 24)
        Me.lDate.TabIndex = 1
        Me.lDate.Text = "Date Added"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatus
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance8.FontData.SizeInPoints = 14.0!
        Me.sStatus.Appearance = Appearance8
        Me.sStatus.BackColor = System.Drawing.Color.Transparent
        Me.sStatus.BackColorInternal = System.Drawing.Color.Transparent
        Me.sStatus.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Active"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Inactive"
        Me.sStatus.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sStatus.ItemSpacingVertical = 3
        Me.sStatus.Location = New System.Drawing.Point(104, 44)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(231, 34)
        Me.sStatus.TabIndex = 0
        Me.sStatus.TextIndentation = 4
        Me.ToolTip1.SetToolTip(Me.sStatus, "Indicador da situação actual do Cliente")
        '
        'pNotes
        '
        Me.pNotes.BackColor = System.Drawing.Color.Transparent
        Me.pNotes.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage5.Transparency = 50
        Me.pNotes.ContainerImage = ContainerImage5
        Me.pNotes.ContextMenuButton = False
        Me.pNotes.Controls.Add(Me.Label9)
        Me.pNotes.Controls.Add(Me.sNotes)
        Me.pNotes.Controls.Add(Me.sObs)
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage10.Image = Nothing
        Me.pNotes.FooterImage = HeaderImage10
        Me.pNotes.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pNotes.FooterVisible = False
        Me.pNotes.ForeColor = System.Drawing.Color.Black
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.CopyToFolder
        HeaderImage11.Image = Nothing
        Me.pNotes.HeaderImage = HeaderImage11
        Me.pNotes.HeaderText = "Notes/Remarks"
        Me.pNotes.IsExpanded = True
        Me.pNotes.Location = New System.Drawing.Point(5, 401)
        Me.pNotes.Name = "pNotes"
        Me.pNotes.OriginalFooterVisible = False
        Me.pNotes.OriginalHeight = 0
        Me.pNotes.Resizable = False
        Me.pNotes.Size = New System.Drawing.Size(616, 193)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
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
        PanelHeaderStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.pNotes.Style = PanelStyle5
        Me.pNotes.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(8, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 21)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Remarks"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNotes
        '
        Me.sNotes.AlwaysInEditMode = True
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(6, 33)
        Me.sNotes.MaxLength = 65518
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(600, 96)
        Me.sNotes.TabIndex = 0
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(8, 152)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(448, 22)
        Me.sObs.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sObs, "Remarks relativos a este cliente")
        '
        'pAddress
        '
        Me.pAddress.BackColor = System.Drawing.Color.Transparent
        Me.pAddress.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage6.Transparency = 50
        Me.pAddress.ContainerImage = ContainerImage6
        Me.pAddress.ContextMenuButton = False
        Me.pAddress.Controls.Add(Me.sMobile)
        Me.pAddress.Controls.Add(Me.Label8)
        Me.pAddress.Controls.Add(Me.sEmail)
        Me.pAddress.Controls.Add(Me.sPhone)
        Me.pAddress.Controls.Add(Me.lEmail)
        Me.pAddress.Controls.Add(Me.lPhone)
        Me.pAddress.Controls.Add(Me.sCountry)
        Me.pAddress.Controls.Add(Me.sPtlNm)
        Me.pAddress.Controls.Add(Me.sPostal)
        Me.pAddress.Controls.Add(Me.sCity)
        Me.pAddress.Controls.Add(Me.sAddr2)
        Me.pAddress.Controls.Add(Me.sAddr1)
        Me.pAddress.Controls.Add(Me.lCountry)
        Me.pAddress.Controls.Add(Me.lPost)
        Me.pAddress.Controls.Add(Me.lLoc)
        Me.pAddress.Controls.Add(Me.lEnd)
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage12.Image = Nothing
        Me.pAddress.FooterImage = HeaderImage12
        Me.pAddress.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.pAddress.FooterVisible = False
        Me.pAddress.ForeColor = System.Drawing.Color.Black
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.BestPractices
        HeaderImage13.Image = CType(resources.GetObject("HeaderImage12.Image"), System.Drawing.Image)
        Me.pAddress.HeaderImage = HeaderImage13
        Me.pAddress.HeaderText = "Address"
        Me.pAddress.IsExpanded = True
        Me.pAddress.Location = New System.Drawing.Point(4, 156)
        Me.pAddress.Name = "pAddress"
        Me.pAddress.OriginalFooterVisible = False
        Me.pAddress.OriginalHeight = 0
        Me.pAddress.Resizable = False
        Me.pAddress.Size = New System.Drawing.Size(616, 240)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle11.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle11.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle11.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle11.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle6.FooterStyle = PanelHeaderStyle11
        PanelHeaderStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle12.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.pAddress.Style = PanelStyle6
        Me.pAddress.TabIndex = 0
        '
        'sMobile
        '
        Me.sMobile.Location = New System.Drawing.Point(120, 180)
        Me.sMobile.Name = "sMobile"
        Me.sMobile.OcxState = CType(resources.GetObject("sMobile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile.Size = New System.Drawing.Size(184, 22)
        Me.sMobile.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(32, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 21)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Mobile"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(120, 204)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(328, 22)
        Me.sEmail.TabIndex = 8
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(120, 156)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(184, 22)
        Me.sPhone.TabIndex = 6
        '
        'lEmail
        '
        Me.lEmail.BackColor = System.Drawing.Color.Transparent
        Me.lEmail.Location = New System.Drawing.Point(32, 204)
        Me.lEmail.Name = "lEmail"
        Me.lEmail.Size = New System.Drawing.Size(80, 21)
        Me.lEmail.TabIndex = 15
        Me.lEmail.Text = "Email"
        Me.lEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPhone
        '
        Me.lPhone.BackColor = System.Drawing.Color.Transparent
        Me.lPhone.Location = New System.Drawing.Point(32, 156)
        Me.lPhone.Name = "lPhone"
        Me.lPhone.Size = New System.Drawing.Size(80, 22)
        Me.lPhone.TabIndex = 13
        Me.lPhone.Text = "Telephone"
        Me.lPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(120, 132)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(280, 22)
        Me.sCountry.TabIndex = 5
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(236, 108)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(210, 22)
        Me.sPtlNm.TabIndex = 4
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(120, 108)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(104, 22)
        Me.sPostal.TabIndex = 3
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(120, 84)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(328, 22)
        Me.sCity.TabIndex = 2
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(120, 60)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(328, 22)
        Me.sAddr2.TabIndex = 1
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(120, 36)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(328, 22)
        Me.sAddr1.TabIndex = 0
        '
        'lCountry
        '
        Me.lCountry.BackColor = System.Drawing.Color.Transparent
        Me.lCountry.Location = New System.Drawing.Point(32, 132)
        Me.lCountry.Name = "lCountry"
        Me.lCountry.Size = New System.Drawing.Size(80, 21)
        Me.lCountry.TabIndex = 12
        Me.lCountry.Text = "Country"
        Me.lCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lPost
        '
        Me.lPost.BackColor = System.Drawing.Color.Transparent
        Me.lPost.Location = New System.Drawing.Point(32, 108)
        Me.lPost.Name = "lPost"
        Me.lPost.Size = New System.Drawing.Size(80, 21)
        Me.lPost.TabIndex = 11
        Me.lPost.Text = "Postal Code"
        Me.lPost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lLoc
        '
        Me.lLoc.BackColor = System.Drawing.Color.Transparent
        Me.lLoc.Location = New System.Drawing.Point(32, 84)
        Me.lLoc.Name = "lLoc"
        Me.lLoc.Size = New System.Drawing.Size(80, 21)
        Me.lLoc.TabIndex = 10
        Me.lLoc.Text = "City"
        Me.lLoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(32, 36)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(80, 21)
        Me.lEnd.TabIndex = 9
        Me.lEnd.Text = "Address"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel8)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel7)
        Me.UltraTabPageControl6.Controls.Add(Me.NicePanel6)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1037, 598)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.sMobile1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.btnFunction1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.sNome1)
        Me.GroupBox1.Controls.Add(Me.sPhone1)
        Me.GroupBox1.Controls.Add(Me.sFunction1)
        Me.GroupBox1.Controls.Add(Me.sEmail1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(142, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(737, 153)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Contact"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(520, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(196, 21)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "(*) From the Details Tab"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMobile1
        '
        Me.sMobile1.Location = New System.Drawing.Point(140, 68)
        Me.sMobile1.Name = "sMobile1"
        Me.sMobile1.OcxState = CType(resources.GetObject("sMobile1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile1.Size = New System.Drawing.Size(184, 22)
        Me.sMobile1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(24, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 21)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Mobile (*)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFunction1
        '
        Appearance23.Image = resources.GetObject("Appearance23.Image")
        Me.btnFunction1.Appearance = Appearance23
        Me.btnFunction1.Location = New System.Drawing.Point(324, 120)
        Me.btnFunction1.Name = "btnFunction1"
        Me.btnFunction1.Size = New System.Drawing.Size(24, 24)
        Me.btnFunction1.TabIndex = 5
        Me.btnFunction1.TabStop = False
        Me.btnFunction1.Text = "?"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(24, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 21)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Contact (*)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(24, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 21)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Function"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(24, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 21)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Email (*)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNome1
        '
        Me.sNome1.Location = New System.Drawing.Point(140, 18)
        Me.sNome1.Name = "sNome1"
        Me.sNome1.OcxState = CType(resources.GetObject("sNome1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome1.Size = New System.Drawing.Size(323, 22)
        Me.sNome1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome1, "O contacto principal dentro da empresa")
        '
        'sPhone1
        '
        Me.sPhone1.Location = New System.Drawing.Point(140, 43)
        Me.sPhone1.Name = "sPhone1"
        Me.sPhone1.OcxState = CType(resources.GetObject("sPhone1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone1.Size = New System.Drawing.Size(184, 22)
        Me.sPhone1.TabIndex = 1
        '
        'sFunction1
        '
        Me.sFunction1.Location = New System.Drawing.Point(140, 121)
        Me.sFunction1.Name = "sFunction1"
        Me.sFunction1.OcxState = CType(resources.GetObject("sFunction1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFunction1.Size = New System.Drawing.Size(179, 22)
        Me.sFunction1.TabIndex = 4
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(140, 95)
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.OcxState = CType(resources.GetObject("sEmail1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail1.Size = New System.Drawing.Size(323, 22)
        Me.sEmail1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(24, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 22)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Telephone (*)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage7.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage7
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.btnFunction4)
        Me.NicePanel8.Controls.Add(Me.sMobile4)
        Me.NicePanel8.Controls.Add(Me.sFunction4)
        Me.NicePanel8.Controls.Add(Me.sPhone4)
        Me.NicePanel8.Controls.Add(Me.sEmail4)
        Me.NicePanel8.Controls.Add(Me.sNome4)
        Me.NicePanel8.Controls.Add(Me.lMovel4)
        Me.NicePanel8.Controls.Add(Me.lDept4)
        Me.NicePanel8.Controls.Add(Me.lNome4)
        Me.NicePanel8.Controls.Add(Me.lEmail4)
        Me.NicePanel8.Controls.Add(Me.lTel4)
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage14.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage14
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.ProcessMonitoring
        HeaderImage15.Image = Nothing
        Me.NicePanel8.HeaderImage = HeaderImage15
        Me.NicePanel8.HeaderText = "Aditional Contact 3"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(139, 447)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(737, 116)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle13.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle13.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle13.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle13.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle7.FooterStyle = PanelHeaderStyle13
        PanelHeaderStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel8.Style = PanelStyle7
        Me.NicePanel8.TabIndex = 3
        '
        'btnFunction4
        '
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        Me.btnFunction4.Appearance = Appearance11
        Me.btnFunction4.Location = New System.Drawing.Point(280, 79)
        Me.btnFunction4.Name = "btnFunction4"
        Me.btnFunction4.Size = New System.Drawing.Size(24, 24)
        Me.btnFunction4.TabIndex = 3
        Me.btnFunction4.TabStop = False
        Me.btnFunction4.Text = "?"
        '
        'sMobile4
        '
        Me.sMobile4.Location = New System.Drawing.Point(528, 80)
        Me.sMobile4.Name = "sMobile4"
        Me.sMobile4.OcxState = CType(resources.GetObject("sMobile4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile4.Size = New System.Drawing.Size(184, 22)
        Me.sMobile4.TabIndex = 5
        '
        'sFunction4
        '
        Me.sFunction4.Location = New System.Drawing.Point(88, 80)
        Me.sFunction4.Name = "sFunction4"
        Me.sFunction4.OcxState = CType(resources.GetObject("sFunction4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFunction4.Size = New System.Drawing.Size(184, 22)
        Me.sFunction4.TabIndex = 2
        '
        'sPhone4
        '
        Me.sPhone4.Location = New System.Drawing.Point(528, 56)
        Me.sPhone4.Name = "sPhone4"
        Me.sPhone4.OcxState = CType(resources.GetObject("sPhone4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone4.Size = New System.Drawing.Size(184, 22)
        Me.sPhone4.TabIndex = 4
        '
        'sEmail4
        '
        Me.sEmail4.Location = New System.Drawing.Point(88, 56)
        Me.sEmail4.Name = "sEmail4"
        Me.sEmail4.OcxState = CType(resources.GetObject("sEmail4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail4.Size = New System.Drawing.Size(304, 22)
        Me.sEmail4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail4, "O Nome do Cliente/Empresa")
        '
        'sNome4
        '
        Me.sNome4.Location = New System.Drawing.Point(88, 32)
        Me.sNome4.Name = "sNome4"
        Me.sNome4.OcxState = CType(resources.GetObject("sNome4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome4.Size = New System.Drawing.Size(304, 22)
        Me.sNome4.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome4, "O Nome do Cliente/Empresa")
        '
        'lMovel4
        '
        Me.lMovel4.BackColor = System.Drawing.Color.Transparent
        Me.lMovel4.Location = New System.Drawing.Point(440, 80)
        Me.lMovel4.Name = "lMovel4"
        Me.lMovel4.Size = New System.Drawing.Size(88, 21)
        Me.lMovel4.TabIndex = 10
        Me.lMovel4.Text = "Mobile"
        Me.lMovel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept4
        '
        Me.lDept4.BackColor = System.Drawing.Color.Transparent
        Me.lDept4.Location = New System.Drawing.Point(16, 80)
        Me.lDept4.Name = "lDept4"
        Me.lDept4.Size = New System.Drawing.Size(72, 21)
        Me.lDept4.TabIndex = 8
        Me.lDept4.Text = "Function"
        Me.lDept4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome4
        '
        Me.lNome4.BackColor = System.Drawing.Color.Transparent
        Me.lNome4.Location = New System.Drawing.Point(16, 32)
        Me.lNome4.Name = "lNome4"
        Me.lNome4.Size = New System.Drawing.Size(72, 21)
        Me.lNome4.TabIndex = 6
        Me.lNome4.Text = "Name"
        Me.lNome4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail4
        '
        Me.lEmail4.BackColor = System.Drawing.Color.Transparent
        Me.lEmail4.Location = New System.Drawing.Point(16, 56)
        Me.lEmail4.Name = "lEmail4"
        Me.lEmail4.Size = New System.Drawing.Size(72, 21)
        Me.lEmail4.TabIndex = 7
        Me.lEmail4.Text = "Email"
        Me.lEmail4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel4
        '
        Me.lTel4.BackColor = System.Drawing.Color.Transparent
        Me.lTel4.Location = New System.Drawing.Point(440, 56)
        Me.lTel4.Name = "lTel4"
        Me.lTel4.Size = New System.Drawing.Size(88, 21)
        Me.lTel4.TabIndex = 9
        Me.lTel4.Text = "Telephone"
        Me.lTel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel7
        '
        Me.NicePanel7.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel7.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage8.Transparency = 50
        Me.NicePanel7.ContainerImage = ContainerImage8
        Me.NicePanel7.ContextMenuButton = False
        Me.NicePanel7.Controls.Add(Me.btnFunction3)
        Me.NicePanel7.Controls.Add(Me.sMobile3)
        Me.NicePanel7.Controls.Add(Me.sFunction3)
        Me.NicePanel7.Controls.Add(Me.sPhone3)
        Me.NicePanel7.Controls.Add(Me.sEmail3)
        Me.NicePanel7.Controls.Add(Me.sNome3)
        Me.NicePanel7.Controls.Add(Me.lMovel3)
        Me.NicePanel7.Controls.Add(Me.lDept3)
        Me.NicePanel7.Controls.Add(Me.lNome3)
        Me.NicePanel7.Controls.Add(Me.lEmail3)
        Me.NicePanel7.Controls.Add(Me.lTel3)
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage16.Image = Nothing
        Me.NicePanel7.FooterImage = HeaderImage16
        Me.NicePanel7.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel7.FooterVisible = False
        Me.NicePanel7.ForeColor = System.Drawing.Color.Black
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.ProcessMonitoring
        HeaderImage17.Image = Nothing
        Me.NicePanel7.HeaderImage = HeaderImage17
        Me.NicePanel7.HeaderText = "Aditional Contact 2"
        Me.NicePanel7.IsExpanded = True
        Me.NicePanel7.Location = New System.Drawing.Point(139, 318)
        Me.NicePanel7.Name = "NicePanel7"
        Me.NicePanel7.OriginalFooterVisible = False
        Me.NicePanel7.OriginalHeight = 0
        Me.NicePanel7.Resizable = False
        Me.NicePanel7.Size = New System.Drawing.Size(737, 116)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle15.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle15.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle15.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle15.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle8.FooterStyle = PanelHeaderStyle15
        PanelHeaderStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle16.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel7.Style = PanelStyle8
        Me.NicePanel7.TabIndex = 2
        '
        'btnFunction3
        '
        Appearance22.Image = resources.GetObject("Appearance22.Image")
        Me.btnFunction3.Appearance = Appearance22
        Me.btnFunction3.Location = New System.Drawing.Point(284, 79)
        Me.btnFunction3.Name = "btnFunction3"
        Me.btnFunction3.Size = New System.Drawing.Size(24, 24)
        Me.btnFunction3.TabIndex = 8
        Me.btnFunction3.TabStop = False
        Me.btnFunction3.Text = "?"
        '
        'sMobile3
        '
        Me.sMobile3.Location = New System.Drawing.Point(536, 80)
        Me.sMobile3.Name = "sMobile3"
        Me.sMobile3.OcxState = CType(resources.GetObject("sMobile3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile3.Size = New System.Drawing.Size(184, 22)
        Me.sMobile3.TabIndex = 4
        '
        'sFunction3
        '
        Me.sFunction3.Location = New System.Drawing.Point(96, 80)
        Me.sFunction3.Name = "sFunction3"
        Me.sFunction3.OcxState = CType(resources.GetObject("sFunction3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFunction3.Size = New System.Drawing.Size(184, 22)
        Me.sFunction3.TabIndex = 2
        '
        'sPhone3
        '
        Me.sPhone3.Location = New System.Drawing.Point(536, 56)
        Me.sPhone3.Name = "sPhone3"
        Me.sPhone3.OcxState = CType(resources.GetObject("sPhone3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone3.Size = New System.Drawing.Size(184, 22)
        Me.sPhone3.TabIndex = 3
        '
        'sEmail3
        '
        Me.sEmail3.Location = New System.Drawing.Point(96, 56)
        Me.sEmail3.Name = "sEmail3"
        Me.sEmail3.OcxState = CType(resources.GetObject("sEmail3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail3.Size = New System.Drawing.Size(304, 22)
        Me.sEmail3.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail3, "O Nome do Cliente/Empresa")
        '
        'sNome3
        '
        Me.sNome3.Location = New System.Drawing.Point(96, 32)
        Me.sNome3.Name = "sNome3"
        Me.sNome3.OcxState = CType(resources.GetObject("sNome3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome3.Size = New System.Drawing.Size(304, 22)
        Me.sNome3.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome3, "O Nome do Cliente/Empresa")
        '
        'lMovel3
        '
        Me.lMovel3.BackColor = System.Drawing.Color.Transparent
        Me.lMovel3.Location = New System.Drawing.Point(448, 80)
        Me.lMovel3.Name = "lMovel3"
        Me.lMovel3.Size = New System.Drawing.Size(80, 21)
        Me.lMovel3.TabIndex = 10
        Me.lMovel3.Text = "Mobile"
        Me.lMovel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept3
        '
        Me.lDept3.BackColor = System.Drawing.Color.Transparent
        Me.lDept3.Location = New System.Drawing.Point(24, 80)
        Me.lDept3.Name = "lDept3"
        Me.lDept3.Size = New System.Drawing.Size(72, 21)
        Me.lDept3.TabIndex = 7
        Me.lDept3.Text = "Function"
        Me.lDept3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome3
        '
        Me.lNome3.BackColor = System.Drawing.Color.Transparent
        Me.lNome3.Location = New System.Drawing.Point(24, 32)
        Me.lNome3.Name = "lNome3"
        Me.lNome3.Size = New System.Drawing.Size(72, 21)
        Me.lNome3.TabIndex = 5
        Me.lNome3.Text = "Name"
        Me.lNome3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail3
        '
        Me.lEmail3.BackColor = System.Drawing.Color.Transparent
        Me.lEmail3.Location = New System.Drawing.Point(24, 56)
        Me.lEmail3.Name = "lEmail3"
        Me.lEmail3.Size = New System.Drawing.Size(72, 21)
        Me.lEmail3.TabIndex = 6
        Me.lEmail3.Text = "Email"
        Me.lEmail3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel3
        '
        Me.lTel3.BackColor = System.Drawing.Color.Transparent
        Me.lTel3.Location = New System.Drawing.Point(448, 56)
        Me.lTel3.Name = "lTel3"
        Me.lTel3.Size = New System.Drawing.Size(80, 21)
        Me.lTel3.TabIndex = 9
        Me.lTel3.Text = "Telephone"
        Me.lTel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage9.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage9
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.btnFunction2)
        Me.NicePanel6.Controls.Add(Me.sMobile2)
        Me.NicePanel6.Controls.Add(Me.sFunction2)
        Me.NicePanel6.Controls.Add(Me.sPhone2)
        Me.NicePanel6.Controls.Add(Me.sEmail2)
        Me.NicePanel6.Controls.Add(Me.sNome2)
        Me.NicePanel6.Controls.Add(Me.lMovel2)
        Me.NicePanel6.Controls.Add(Me.lDept2)
        Me.NicePanel6.Controls.Add(Me.lNome2)
        Me.NicePanel6.Controls.Add(Me.lEmail2)
        Me.NicePanel6.Controls.Add(Me.lTel2)
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage18.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage18
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.ProcessMonitoring
        HeaderImage19.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage19
        Me.NicePanel6.HeaderText = "Aditional Contact 1"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(139, 188)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(737, 116)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle17.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle17.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle17.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle17.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle9.FooterStyle = PanelHeaderStyle17
        PanelHeaderStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle18.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Big
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.NicePanel6.Style = PanelStyle9
        Me.NicePanel6.TabIndex = 1
        '
        'btnFunction2
        '
        Appearance16.Image = resources.GetObject("Appearance16.Image")
        Me.btnFunction2.Appearance = Appearance16
        Me.btnFunction2.Location = New System.Drawing.Point(284, 79)
        Me.btnFunction2.Name = "btnFunction2"
        Me.btnFunction2.Size = New System.Drawing.Size(24, 24)
        Me.btnFunction2.TabIndex = 3
        Me.btnFunction2.TabStop = False
        Me.btnFunction2.Text = "?"
        '
        'sMobile2
        '
        Me.sMobile2.Location = New System.Drawing.Point(536, 80)
        Me.sMobile2.Name = "sMobile2"
        Me.sMobile2.OcxState = CType(resources.GetObject("sMobile2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMobile2.Size = New System.Drawing.Size(184, 22)
        Me.sMobile2.TabIndex = 5
        '
        'sFunction2
        '
        Me.sFunction2.Location = New System.Drawing.Point(96, 80)
        Me.sFunction2.Name = "sFunction2"
        Me.sFunction2.OcxState = CType(resources.GetObject("sFunction2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFunction2.Size = New System.Drawing.Size(184, 22)
        Me.sFunction2.TabIndex = 2
        '
        'sPhone2
        '
        Me.sPhone2.Location = New System.Drawing.Point(536, 56)
        Me.sPhone2.Name = "sPhone2"
        Me.sPhone2.OcxState = CType(resources.GetObject("sPhone2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone2.Size = New System.Drawing.Size(184, 22)
        Me.sPhone2.TabIndex = 4
        '
        'sEmail2
        '
        Me.sEmail2.Location = New System.Drawing.Point(96, 56)
        Me.sEmail2.Name = "sEmail2"
        Me.sEmail2.OcxState = CType(resources.GetObject("sEmail2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail2.Size = New System.Drawing.Size(304, 22)
        Me.sEmail2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.sEmail2, "O Nome do Cliente/Empresa")
        '
        'sNome2
        '
        Me.sNome2.Location = New System.Drawing.Point(96, 32)
        Me.sNome2.Name = "sNome2"
        Me.sNome2.OcxState = CType(resources.GetObject("sNome2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNome2.Size = New System.Drawing.Size(304, 22)
        Me.sNome2.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.sNome2, "O Nome do Cliente/Empresa")
        '
        'lMovel2
        '
        Me.lMovel2.BackColor = System.Drawing.Color.Transparent
        Me.lMovel2.Location = New System.Drawing.Point(448, 80)
        Me.lMovel2.Name = "lMovel2"
        Me.lMovel2.Size = New System.Drawing.Size(80, 21)
        Me.lMovel2.TabIndex = 10
        Me.lMovel2.Text = "Mobile"
        Me.lMovel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDept2
        '
        Me.lDept2.BackColor = System.Drawing.Color.Transparent
        Me.lDept2.Location = New System.Drawing.Point(24, 80)
        Me.lDept2.Name = "lDept2"
        Me.lDept2.Size = New System.Drawing.Size(72, 21)
        Me.lDept2.TabIndex = 8
        Me.lDept2.Text = "Function"
        Me.lDept2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNome2
        '
        Me.lNome2.BackColor = System.Drawing.Color.Transparent
        Me.lNome2.Location = New System.Drawing.Point(24, 32)
        Me.lNome2.Name = "lNome2"
        Me.lNome2.Size = New System.Drawing.Size(72, 21)
        Me.lNome2.TabIndex = 6
        Me.lNome2.Text = "Name"
        Me.lNome2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lEmail2
        '
        Me.lEmail2.BackColor = System.Drawing.Color.Transparent
        Me.lEmail2.Location = New System.Drawing.Point(24, 56)
        Me.lEmail2.Name = "lEmail2"
        Me.lEmail2.Size = New System.Drawing.Size(72, 21)
        Me.lEmail2.TabIndex = 7
        Me.lEmail2.Text = "Email"
        Me.lEmail2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lTel2
        '
        Me.lTel2.BackColor = System.Drawing.Color.Transparent
        Me.lTel2.Location = New System.Drawing.Point(448, 56)
        Me.lTel2.Name = "lTel2"
        Me.lTel2.Size = New System.Drawing.Size(80, 21)
        Me.lTel2.TabIndex = 9
        Me.lTel2.Text = "Telephone"
        Me.lTel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnMapa)
        Me.UltraTabPageControl2.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1037, 598)
        '
        'btnMapa
        '
        Appearance15.Image = resources.GetObject("Appearance15.Image")
        Me.btnMapa.Appearance = Appearance15
        Me.btnMapa.ImageSize = New System.Drawing.Size(38, 38)
        Me.btnMapa.Location = New System.Drawing.Point(948, 530)
        Me.btnMapa.Name = "btnMapa"
        Me.btnMapa.Size = New System.Drawing.Size(53, 46)
        Me.btnMapa.TabIndex = 1
        Me.btnMapa.UseMnemonic = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1037, 598)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'btnGen
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnGen.Appearance = Appearance2
        Me.btnGen.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGen.Location = New System.Drawing.Point(18, 121)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(104, 46)
        Me.btnGen.TabIndex = 8
        Me.btnGen.Text = "Generic"
        '
        'btnPrint
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Me.btnPrint.Appearance = Appearance5
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(18, 366)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 46)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Print"
        '
        'btnReturn
        '
        Appearance6.Image = resources.GetObject("Appearance6.Image")
        Me.btnReturn.Appearance = Appearance6
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(18, 560)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 46)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnFact
        '
        Appearance7.Image = resources.GetObject("Appearance7.Image")
        Me.btnFact.Appearance = Appearance7
        Me.btnFact.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFact.Location = New System.Drawing.Point(18, 221)
        Me.btnFact.Name = "btnFact"
        Me.btnFact.Size = New System.Drawing.Size(104, 46)
        Me.btnFact.TabIndex = 1
        Me.btnFact.Text = "Invoices"
        '
        'btnNext
        '
        Appearance9.Image = resources.GetObject("Appearance9.Image")
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance9
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(74, 610)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 46)
        Me.btnNext.TabIndex = 11
        '
        'btnPrev
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance4
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(18, 610)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 46)
        Me.btnPrev.TabIndex = 10
        '
        'btnSave
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(18, 490)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 46)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'btnCRec
        '
        Appearance12.Image = resources.GetObject("Appearance12.Image")
        Me.btnCRec.Appearance = Appearance12
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(18, 170)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(104, 46)
        Me.btnCRec.TabIndex = 0
        Me.btnCRec.Text = "A/Rec"
        '
        'UltraTabControl1
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Me.UltraTabControl1.Appearance = Appearance1
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(7, 50)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1041, 621)
        Me.UltraTabControl1.TabIndex = 0
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Details"
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "Contacts"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Map"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1037, 598)
        '
        'btnTxn
        '
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        Me.btnTxn.Appearance = Appearance13
        Me.btnTxn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTxn.Location = New System.Drawing.Point(18, 319)
        Me.btnTxn.Name = "btnTxn"
        Me.btnTxn.Size = New System.Drawing.Size(104, 46)
        Me.btnTxn.TabIndex = 4
        Me.btnTxn.Text = "Trans"
        '
        'btnOrc
        '
        Appearance21.Image = resources.GetObject("Appearance21.Image")
        Me.btnOrc.Appearance = Appearance21
        Me.btnOrc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOrc.Location = New System.Drawing.Point(18, 270)
        Me.btnOrc.Name = "btnOrc"
        Me.btnOrc.Size = New System.Drawing.Size(104, 46)
        Me.btnOrc.TabIndex = 2
        Me.btnOrc.Text = "Quotes"
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage10.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage10.Image = Nothing
        ContainerImage10.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage10.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage10
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.UltraTabControl1)
        HeaderImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage20.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage20
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage21.ClipArt = PureComponents.NicePanel.ImageClipArt.BestPractices
        HeaderImage21.Image = CType(resources.GetObject("HeaderImage20.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage21
        Me.NicePanel3.HeaderText = "Client Card"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(148, 3)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(1053, 671)
        ContainerStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle10.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle10.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle10.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle10.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle10.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle10.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle10.ForeColor = System.Drawing.Color.Black
        ContainerStyle10.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle10.ContainerStyle = ContainerStyle10
        PanelHeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle19.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle19.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle19.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle19.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle10.FooterStyle = PanelHeaderStyle19
        PanelHeaderStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle20.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle10.HeaderStyle = PanelHeaderStyle20
        Me.NicePanel3.Style = PanelStyle10
        Me.NicePanel3.TabIndex = 1
        '
        'NicePanel9
        '
        Me.NicePanel9.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel9.CollapseButton = False
        ContainerImage11.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage11.Image = Nothing
        ContainerImage11.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage11.Transparency = 50
        Me.NicePanel9.ContainerImage = ContainerImage11
        Me.NicePanel9.ContextMenuButton = False
        Me.NicePanel9.Controls.Add(Me.btnGen)
        Me.NicePanel9.Controls.Add(Me.btnReturn)
        Me.NicePanel9.Controls.Add(Me.btnCRec)
        Me.NicePanel9.Controls.Add(Me.btnFact)
        Me.NicePanel9.Controls.Add(Me.btnPrint)
        Me.NicePanel9.Controls.Add(Me.btnOrc)
        Me.NicePanel9.Controls.Add(Me.btnPrev)
        Me.NicePanel9.Controls.Add(Me.btnNext)
        Me.NicePanel9.Controls.Add(Me.btnSave)
        Me.NicePanel9.Controls.Add(Me.btnTxn)
        HeaderImage22.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage22.Image = Nothing
        Me.NicePanel9.FooterImage = HeaderImage22
        Me.NicePanel9.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel9.FooterVisible = False
        Me.NicePanel9.ForeColor = System.Drawing.Color.Black
        HeaderImage23.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage23.Image = Nothing
        Me.NicePanel9.HeaderImage = HeaderImage23
        Me.NicePanel9.HeaderText = "Options"
        Me.NicePanel9.IsExpanded = True
        Me.NicePanel9.Location = New System.Drawing.Point(2, 3)
        Me.NicePanel9.Name = "NicePanel9"
        Me.NicePanel9.OriginalFooterVisible = False
        Me.NicePanel9.OriginalHeight = 0
        Me.NicePanel9.Resizable = False
        Me.NicePanel9.Size = New System.Drawing.Size(139, 671)
        ContainerStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle11.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle11.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle11.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftCenter
        ContainerStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle11.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle11.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle11.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle11.ForeColor = System.Drawing.Color.Black
        ContainerStyle11.Shape = PureComponents.NicePanel.Shape.RoundedCorners
        PanelStyle11.ContainerStyle = ContainerStyle11
        PanelHeaderStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle21.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle21.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle21.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle21.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle21.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle21.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle21.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle11.FooterStyle = PanelHeaderStyle21
        PanelHeaderStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle22.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle22.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle22.FillStyle = PureComponents.NicePanel.FillStyle.Glass
        PanelHeaderStyle22.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle22.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle22.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle22.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle11.HeaderStyle = PanelHeaderStyle22
        Me.NicePanel9.Style = PanelStyle11
        Me.NicePanel9.TabIndex = 0
        '
        'PCFCLI_Ficha
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1201, 676)
        Me.Controls.Add(Me.NicePanel9)
        Me.Controls.Add(Me.NicePanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Ficha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pStatus.ResumeLayout(False)
        CType(Me.sEntryDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pNotes.ResumeLayout(False)
        Me.pNotes.PerformLayout()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pAddress.ResumeLayout(False)
        CType(Me.sMobile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sMobile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFunction1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.sMobile4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFunction4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel7.ResumeLayout(False)
        CType(Me.sMobile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFunction3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.sMobile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFunction2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNome2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
