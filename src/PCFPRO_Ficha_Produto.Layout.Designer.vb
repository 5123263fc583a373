Partial Class PCFPRO_Ficha_Produto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Ficha_Produto))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage6 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage11 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage12 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle6 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle11 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle12 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage7 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage13 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage14 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle7 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle7 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle13 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle14 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage8 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage15 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage16 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle8 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle8 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle15 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle16 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage9 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.PFicha = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel
        Me.sStkVirtual = New AxPOWEREDITLib.AxPowerEdit
        Me.sEncFor = New AxPOWEREDITLib.AxPowerEdit
        Me.sEncCli = New AxPOWEREDITLib.AxPowerEdit
        Me.sStkAct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.sPrcMin = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen6E = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen5E = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen4E = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen3E = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen2E = New AxPOWEREDITLib.AxPowerEdit
        Me.sVen1E = New AxPOWEREDITLib.AxPowerEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.sMatSer = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.sGrupo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sAdded = New AxPOWEREDITLib.AxPowerEdit
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sForn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.sStatus = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sNameEng = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sRefGen = New AxPOWEREDITLib.AxPowerEdit
        Me.sBarras = New AxPOWEREDITLib.AxPowerEdit
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.sUltCompraPrc = New AxPOWEREDITLib.AxPowerEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label27 = New System.Windows.Forms.Label
        Me.sIVA = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.sUltSalePrc = New AxPOWEREDITLib.AxPowerEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.sDesctCd = New AxPOWEREDITLib.AxPowerEdit
        Me.Label49 = New System.Windows.Forms.Label
        Me.sUltCompraDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sUltSaleDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.sOrder = New AxPOWEREDITLib.AxPowerEdit
        Me.sVMin = New AxPOWEREDITLib.AxPowerEdit
        Me.sStkMin = New AxPOWEREDITLib.AxPowerEdit
        Me.sCompraMin = New AxPOWEREDITLib.AxPowerEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.sStkIn = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.sStkIni = New AxPOWEREDITLib.AxPowerEdit
        Me.sPMCInit = New AxPOWEREDITLib.AxPowerEdit
        Me.sStkValAct = New AxPOWEREDITLib.AxPowerEdit
        Me.sEPmc = New AxPOWEREDITLib.AxPowerEdit
        Me.sStkOut = New AxPOWEREDITLib.AxPowerEdit
        Me.sPmcDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sLastClo = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.sStkVal = New AxPOWEREDITLib.AxPowerEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.sStkAct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PNotas = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel
        Me.Label42 = New System.Windows.Forms.Label
        Me.sPhoto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.sSpec = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sName4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sName3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sName2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.sWarn = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel9 = New PureComponents.NicePanel.NicePanel
        Me.UltraTextEditor50 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sStatW2 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraTextEditor52 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.sStatW1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatC1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatQ4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatQ3 = New AxPOWEREDITLib.AxPowerEdit
        Me.UltraTextEditor51 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sStatQ2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.sStatQ1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatC4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatW4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatC3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatW3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sStatC2 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.NicePanel8 = New PureComponents.NicePanel.NicePanel
        Me.btnClipBoard = New Infragistics.Win.Misc.UltraButton
        Me.Viewer1 = New AxGdPicturePro4.AxGdViewer
        Me.btnDeletePic = New Infragistics.Win.Misc.UltraButton
        Me.btnGetImage = New Infragistics.Win.Misc.UltraButton
        Me.btnSavePic = New Infragistics.Win.Misc.UltraButton
        Me.btnConnect = New Infragistics.Win.Misc.UltraButton
        Me.UltraPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.NicePanel0 = New PureComponents.NicePanel.NicePanel
        Me.Imaging1 = New AxGdPicturePro4.AxImaging
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.miOrcam = New Infragistics.Win.Misc.UltraButton
        Me.btnTrans = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.Label25 = New System.Windows.Forms.Label
        Me.PFicha.SuspendLayout()
        Me.NicePanel5.SuspendLayout()
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sPrcMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sMatSer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAdded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sForn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sNameEng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sUltCompraPrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUltSalePrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesctCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUltCompraDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUltSaleDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompraMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkIni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPMCInit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkValAct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEPmc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPmcDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLastClo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStkAct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNotas.SuspendLayout()
        Me.NicePanel6.SuspendLayout()
        CType(Me.sPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sWarn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel9.SuspendLayout()
        CType(Me.UltraTextEditor50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatW2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatQ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatQ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatQ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatQ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatW4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatW3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatC2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel8.SuspendLayout()
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPage2.SuspendLayout()
        Me.NicePanel0.SuspendLayout()
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PFicha
        '
        Me.PFicha.Controls.Add(Me.NicePanel5)
        Me.PFicha.Controls.Add(Me.NicePanel4)
        Me.PFicha.Controls.Add(Me.NicePanel3)
        Me.PFicha.Controls.Add(Me.NicePanel1)
        Me.PFicha.Controls.Add(Me.NicePanel2)
        Me.PFicha.Location = New System.Drawing.Point(2, 21)
        Me.PFicha.Name = "PFicha"
        Me.PFicha.Size = New System.Drawing.Size(868, 655)
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage1
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.sStkVirtual)
        Me.NicePanel5.Controls.Add(Me.sEncFor)
        Me.NicePanel5.Controls.Add(Me.sEncCli)
        Me.NicePanel5.Controls.Add(Me.sStkAct2)
        Me.NicePanel5.Controls.Add(Me.Label53)
        Me.NicePanel5.Controls.Add(Me.Label52)
        Me.NicePanel5.Controls.Add(Me.Label38)
        Me.NicePanel5.Controls.Add(Me.Label37)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage1
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.BlueberryChocolateNaturalFoodExtraFresh1
        HeaderImage2.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage2
        Me.NicePanel5.HeaderText = "Stocks / Orders"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(486, 508)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(376, 136)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel5.Style = PanelStyle1
        Me.NicePanel5.TabIndex = 4
        '
        'sStkVirtual
        '
        Me.sStkVirtual.Location = New System.Drawing.Point(184, 104)
        Me.sStkVirtual.Name = "sStkVirtual"
        Me.sStkVirtual.OcxState = CType(resources.GetObject("sStkVirtual.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkVirtual.Size = New System.Drawing.Size(88, 22)
        Me.sStkVirtual.TabIndex = 3
        Me.sStkVirtual.TabStop = False
        '
        'sEncFor
        '
        Me.sEncFor.Location = New System.Drawing.Point(184, 80)
        Me.sEncFor.Name = "sEncFor"
        Me.sEncFor.OcxState = CType(resources.GetObject("sEncFor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncFor.Size = New System.Drawing.Size(88, 22)
        Me.sEncFor.TabIndex = 2
        Me.sEncFor.TabStop = False
        '
        'sEncCli
        '
        Me.sEncCli.Location = New System.Drawing.Point(184, 56)
        Me.sEncCli.Name = "sEncCli"
        Me.sEncCli.OcxState = CType(resources.GetObject("sEncCli.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncCli.Size = New System.Drawing.Size(88, 22)
        Me.sEncCli.TabIndex = 1
        Me.sEncCli.TabStop = False
        '
        'sStkAct2
        '
        Me.sStkAct2.Location = New System.Drawing.Point(184, 32)
        Me.sStkAct2.Name = "sStkAct2"
        Me.sStkAct2.OcxState = CType(resources.GetObject("sStkAct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct2.Size = New System.Drawing.Size(88, 22)
        Me.sStkAct2.TabIndex = 0
        Me.sStkAct2.TabStop = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(24, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 24)
        Me.Label53.TabIndex = 124
        Me.Label53.Text = "Stock on Hand"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(24, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(160, 24)
        Me.Label52.TabIndex = 123
        Me.Label52.Text = "Virtual Stock"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(24, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 24)
        Me.Label38.TabIndex = 122
        Me.Label38.Text = "Supplier Orders"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(24, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 24)
        Me.Label37.TabIndex = 121
        Me.Label37.Text = "Client Orders"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage2
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.sPrcMin)
        Me.NicePanel4.Controls.Add(Me.sVen6E)
        Me.NicePanel4.Controls.Add(Me.Label27)
        Me.NicePanel4.Controls.Add(Me.sIvaTp)
        Me.NicePanel4.Controls.Add(Me.sIVA)
        Me.NicePanel4.Controls.Add(Me.sVen5E)
        Me.NicePanel4.Controls.Add(Me.sVen4E)
        Me.NicePanel4.Controls.Add(Me.sVen3E)
        Me.NicePanel4.Controls.Add(Me.sVen2E)
        Me.NicePanel4.Controls.Add(Me.sVen1E)
        Me.NicePanel4.Controls.Add(Me.Label43)
        Me.NicePanel4.Controls.Add(Me.Label22)
        Me.NicePanel4.Controls.Add(Me.Label23)
        Me.NicePanel4.Controls.Add(Me.Label24)
        Me.NicePanel4.Controls.Add(Me.Label21)
        Me.NicePanel4.Controls.Add(Me.Label20)
        Me.NicePanel4.Controls.Add(Me.Label18)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage3
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.SpecialItem
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage4
        Me.NicePanel4.HeaderText = "Prices"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(488, 248)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(376, 251)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel4.Style = PanelStyle2
        Me.NicePanel4.TabIndex = 3
        '
        'sPrcMin
        '
        Me.sPrcMin.Location = New System.Drawing.Point(184, 176)
        Me.sPrcMin.Name = "sPrcMin"
        Me.sPrcMin.OcxState = CType(resources.GetObject("sPrcMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrcMin.Size = New System.Drawing.Size(88, 22)
        Me.sPrcMin.TabIndex = 6
        '
        'sVen6E
        '
        Me.sVen6E.Location = New System.Drawing.Point(184, 152)
        Me.sVen6E.Name = "sVen6E"
        Me.sVen6E.OcxState = CType(resources.GetObject("sVen6E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen6E.Size = New System.Drawing.Size(88, 22)
        Me.sVen6E.TabIndex = 5
        '
        'sVen5E
        '
        Me.sVen5E.Location = New System.Drawing.Point(184, 128)
        Me.sVen5E.Name = "sVen5E"
        Me.sVen5E.OcxState = CType(resources.GetObject("sVen5E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen5E.Size = New System.Drawing.Size(88, 22)
        Me.sVen5E.TabIndex = 4
        '
        'sVen4E
        '
        Me.sVen4E.Location = New System.Drawing.Point(184, 104)
        Me.sVen4E.Name = "sVen4E"
        Me.sVen4E.OcxState = CType(resources.GetObject("sVen4E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen4E.Size = New System.Drawing.Size(88, 22)
        Me.sVen4E.TabIndex = 3
        '
        'sVen3E
        '
        Me.sVen3E.Location = New System.Drawing.Point(184, 80)
        Me.sVen3E.Name = "sVen3E"
        Me.sVen3E.OcxState = CType(resources.GetObject("sVen3E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen3E.Size = New System.Drawing.Size(88, 22)
        Me.sVen3E.TabIndex = 2
        '
        'sVen2E
        '
        Me.sVen2E.Location = New System.Drawing.Point(184, 56)
        Me.sVen2E.Name = "sVen2E"
        Me.sVen2E.OcxState = CType(resources.GetObject("sVen2E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen2E.Size = New System.Drawing.Size(88, 22)
        Me.sVen2E.TabIndex = 1
        '
        'sVen1E
        '
        Me.sVen1E.Location = New System.Drawing.Point(184, 32)
        Me.sVen1E.Name = "sVen1E"
        Me.sVen1E.OcxState = CType(resources.GetObject("sVen1E.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVen1E.Size = New System.Drawing.Size(88, 22)
        Me.sVen1E.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(75, 177)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(106, 24)
        Me.Label43.TabIndex = 117
        Me.Label43.Text = "Minimum Sale Price"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(75, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 24)
        Me.Label22.TabIndex = 116
        Me.Label22.Text = "Price 6"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(75, 129)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 24)
        Me.Label23.TabIndex = 115
        Me.Label23.Text = "Price 5"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(75, 105)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(106, 24)
        Me.Label24.TabIndex = 114
        Me.Label24.Text = "Price 4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(75, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 24)
        Me.Label21.TabIndex = 113
        Me.Label21.Text = "Price 3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(75, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 24)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "Price 2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(75, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 24)
        Me.Label18.TabIndex = 111
        Me.Label18.Text = "Price 1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.GroupBox2)
        Me.NicePanel3.Controls.Add(Me.GroupBox1)
        Me.NicePanel3.Controls.Add(Me.sGrupo)
        Me.NicePanel3.Controls.Add(Me.Label31)
        Me.NicePanel3.Controls.Add(Me.Label7)
        Me.NicePanel3.Controls.Add(Me.sAdded)
        Me.NicePanel3.Controls.Add(Me.Gauge2)
        Me.NicePanel3.Controls.Add(Me.sVend)
        Me.NicePanel3.Controls.Add(Me.sForn)
        Me.NicePanel3.Controls.Add(Me.Label55)
        Me.NicePanel3.Controls.Add(Me.Label50)
        Me.NicePanel3.Controls.Add(Me.sStatus)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Weather1
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Product Type / Status"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(488, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(376, 232)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sMatSer)
        Me.GroupBox2.Location = New System.Drawing.Point(150, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(143, 80)
        Me.GroupBox2.TabIndex = 118
        Me.GroupBox2.TabStop = False
        '
        'sMatSer
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.sMatSer.Appearance = Appearance1
        Me.sMatSer.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.sMatSer.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.sMatSer.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "Goods"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Services"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Other"
        Me.sMatSer.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sMatSer.ItemSpacingVertical = 3
        Me.sMatSer.Location = New System.Drawing.Point(9, 13)
        Me.sMatSer.Name = "sMatSer"
        Me.sMatSer.Size = New System.Drawing.Size(124, 62)
        Me.sMatSer.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sType)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 80)
        Me.GroupBox1.TabIndex = 117
        Me.GroupBox1.TabStop = False
        '
        'sType
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.sType.Appearance = Appearance2
        Me.sType.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.sType.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.sType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sType.CheckedIndex = 0
        ValueListItem4.DataValue = "Default Item"
        ValueListItem4.DisplayText = "Standard Product"
        ValueListItem5.DataValue = "ValueListItem2"
        ValueListItem5.DisplayText = "Work"
        Me.sType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem5})
        Me.sType.ItemSpacingVertical = 3
        Me.sType.Location = New System.Drawing.Point(6, 15)
        Me.sType.Name = "sType"
        Me.sType.Size = New System.Drawing.Size(124, 58)
        Me.sType.TabIndex = 0
        Me.sType.Text = "Standard Product"
        '
        'sGrupo
        '
        Me.sGrupo.CausesValidation = False
        Me.sGrupo.DataSource = Nothing
        Me.sGrupo.Location = New System.Drawing.Point(184, 178)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(88, 21)
        Me.sGrupo.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(56, 178)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 22)
        Me.Label31.TabIndex = 116
        Me.Label31.Text = "Group"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(56, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Date Added"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAdded
        '
        Me.sAdded.Location = New System.Drawing.Point(184, 202)
        Me.sAdded.Name = "sAdded"
        Me.sAdded.OcxState = CType(resources.GetObject("sAdded.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAdded.Size = New System.Drawing.Size(88, 22)
        Me.sAdded.TabIndex = 5
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Round
        Me.Gauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.BackColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BorderColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.BorderStyle = Dundas.Gauges.WinControl.GaugeDashStyle.NotSet
        LinearGauge1.BackFrame.FrameColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.FrameGradientEndColor = System.Drawing.Color.Transparent
        LinearGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Round
        LinearGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Frame3D
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = Dundas.Gauges.WinControl.GaugeOrientation.Vertical
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = Dundas.Gauges.WinControl.Placement.Outside
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = Dundas.Gauges.WinControl.LinearPointerType.Marker
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0.0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(304, 32)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(56, 192)
        Me.Gauge2.TabIndex = 112
        InputValue1.Name = "Default"
        Me.Gauge2.Values.Add(InputValue1)
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(184, 154)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 3
        '
        'sForn
        '
        Me.sForn.CausesValidation = False
        Me.sForn.DataSource = Nothing
        Me.sForn.Location = New System.Drawing.Point(184, 130)
        Me.sForn.Name = "sForn"
        Me.sForn.OcxState = CType(resources.GetObject("sForn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sForn.Size = New System.Drawing.Size(88, 21)
        Me.sForn.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(56, 130)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(120, 22)
        Me.Label55.TabIndex = 109
        Me.Label55.Text = "Regular Supplier"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(56, 154)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(120, 22)
        Me.Label50.TabIndex = 108
        Me.Label50.Text = "Salesperson"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStatus
        '
        Me.sStatus.BackColor = System.Drawing.Color.Transparent
        Me.sStatus.BackColorInternal = System.Drawing.Color.Transparent
        Me.sStatus.Location = New System.Drawing.Point(123, 106)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.Size = New System.Drawing.Size(109, 24)
        Me.sStatus.TabIndex = 1
        Me.sStatus.Text = "Inactive"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage4.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage4
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sNameEng)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sRefGen)
        Me.NicePanel1.Controls.Add(Me.sBarras)
        Me.NicePanel1.Controls.Add(Me.sRef)
        Me.NicePanel1.Controls.Add(Me.sName)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage7
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.MathematicaDocument
        HeaderImage8.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage8
        Me.NicePanel1.HeaderText = "Identificação do Produto"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(472, 184)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        Me.NicePanel1.Style = PanelStyle4
        Me.NicePanel1.TabIndex = 0
        '
        'sNameEng
        '
        Me.sNameEng.Location = New System.Drawing.Point(168, 152)
        Me.sNameEng.Name = "sNameEng"
        Me.sNameEng.OcxState = CType(resources.GetObject("sNameEng.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNameEng.Size = New System.Drawing.Size(272, 22)
        Me.sNameEng.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 24)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Extended Name "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(8, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Genéric Reference"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Barcode"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Supplier Code"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Product Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Product Code"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRefGen
        '
        Me.sRefGen.Location = New System.Drawing.Point(168, 128)
        Me.sRefGen.Name = "sRefGen"
        Me.sRefGen.OcxState = CType(resources.GetObject("sRefGen.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRefGen.Size = New System.Drawing.Size(160, 22)
        Me.sRefGen.TabIndex = 4
        '
        'sBarras
        '
        Me.sBarras.Location = New System.Drawing.Point(168, 104)
        Me.sBarras.Name = "sBarras"
        Me.sBarras.OcxState = CType(resources.GetObject("sBarras.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBarras.Size = New System.Drawing.Size(160, 22)
        Me.sBarras.TabIndex = 3
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(168, 80)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(272, 22)
        Me.sRef.TabIndex = 2
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(168, 56)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(272, 22)
        Me.sName.TabIndex = 1
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(168, 32)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(104, 22)
        Me.sProduct.TabIndex = 0
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage5.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage5
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Panel1)
        HeaderImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage9.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage9
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = PureComponents.NicePanel.ImageClipArt.BlueBerryPhotoGallery
        HeaderImage10.Image = CType(resources.GetObject("HeaderImage10.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage10
        Me.NicePanel2.HeaderText = "Dados Diversos"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 200)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(472, 445)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle5.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle5.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle5.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle10.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel2.Style = PanelStyle5
        Me.NicePanel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.sUltCompraPrc)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.sUltSalePrc)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.sDesctCd)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.sUltCompraDt)
        Me.Panel1.Controls.Add(Me.sUltSaleDt)
        Me.Panel1.Controls.Add(Me.sCusto)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.sOrder)
        Me.Panel1.Controls.Add(Me.sVMin)
        Me.Panel1.Controls.Add(Me.sStkMin)
        Me.Panel1.Controls.Add(Me.sCompraMin)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.sUn)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.sStkIn)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.sStkIni)
        Me.Panel1.Controls.Add(Me.sPMCInit)
        Me.Panel1.Controls.Add(Me.sStkValAct)
        Me.Panel1.Controls.Add(Me.sEPmc)
        Me.Panel1.Controls.Add(Me.sStkOut)
        Me.Panel1.Controls.Add(Me.sPmcDt)
        Me.Panel1.Controls.Add(Me.sLastClo)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.sStkVal)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.sStkAct)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(1, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 402)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Tag = "NicePanelAutoScroll"
        Me.Panel1.Text = "NicePanelAutoScroll"
        '
        'sUltCompraPrc
        '
        Me.sUltCompraPrc.Location = New System.Drawing.Point(337, 369)
        Me.sUltCompraPrc.Name = "sUltCompraPrc"
        Me.sUltCompraPrc.OcxState = CType(resources.GetObject("sUltCompraPrc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUltCompraPrc.Size = New System.Drawing.Size(80, 22)
        Me.sUltCompraPrc.TabIndex = 152
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(305, 369)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 24)
        Me.Label40.TabIndex = 153
        Me.Label40.Text = "by"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sIvaTp
        '
        Me.sIvaTp.BackColor = System.Drawing.Color.Transparent
        Me.sIvaTp.BackColorInternal = System.Drawing.Color.Transparent
        Me.sIvaTp.Location = New System.Drawing.Point(130, 222)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(142, 24)
        Me.sIvaTp.TabIndex = 17
        Me.sIvaTp.Text = "VAT Included on price"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(75, 202)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 24)
        Me.Label27.TabIndex = 151
        Me.Label27.Text = "VAT Rate"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sIVA
        '
        Appearance3.TextHAlignAsString = "Right"
        Me.sIVA.Appearance = Appearance3
        Me.sIVA.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Percent
        Me.sIVA.InputMask = "nn"
        Me.sIVA.Location = New System.Drawing.Point(184, 201)
        Me.sIVA.Name = "sIVA"
        Me.sIVA.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.sIVA.Size = New System.Drawing.Size(44, 20)
        Me.sIVA.TabIndex = 16
        Me.sIVA.Text = "0"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(9, 393)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(176, 24)
        Me.Label34.TabIndex = 147
        Me.Label34.Text = "Last Sale on"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUltSalePrc
        '
        Me.sUltSalePrc.Location = New System.Drawing.Point(337, 393)
        Me.sUltSalePrc.Name = "sUltSalePrc"
        Me.sUltSalePrc.OcxState = CType(resources.GetObject("sUltSalePrc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUltSalePrc.Size = New System.Drawing.Size(80, 22)
        Me.sUltSalePrc.TabIndex = 15
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(305, 393)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(30, 24)
        Me.Label33.TabIndex = 148
        Me.Label33.Text = "for"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(9, 369)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(176, 24)
        Me.Label32.TabIndex = 145
        Me.Label32.Text = "Last Purchase on"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesctCd
        '
        Me.sDesctCd.Location = New System.Drawing.Point(201, 345)
        Me.sDesctCd.Name = "sDesctCd"
        Me.sDesctCd.OcxState = CType(resources.GetObject("sDesctCd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesctCd.Size = New System.Drawing.Size(54, 22)
        Me.sDesctCd.TabIndex = 12
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(9, 345)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(176, 22)
        Me.Label49.TabIndex = 150
        Me.Label49.Text = "Discount Group"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUltCompraDt
        '
        Me.sUltCompraDt.Location = New System.Drawing.Point(201, 369)
        Me.sUltCompraDt.Name = "sUltCompraDt"
        Me.sUltCompraDt.OcxState = CType(resources.GetObject("sUltCompraDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUltCompraDt.Size = New System.Drawing.Size(88, 22)
        Me.sUltCompraDt.TabIndex = 13
        '
        'sUltSaleDt
        '
        Me.sUltSaleDt.Location = New System.Drawing.Point(201, 393)
        Me.sUltSaleDt.Name = "sUltSaleDt"
        Me.sUltSaleDt.OcxState = CType(resources.GetObject("sUltSaleDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUltSaleDt.Size = New System.Drawing.Size(88, 22)
        Me.sUltSaleDt.TabIndex = 14
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(200, 320)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(88, 22)
        Me.sCusto.TabIndex = 7
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(8, 320)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(176, 24)
        Me.Label41.TabIndex = 130
        Me.Label41.Text = "Unit Cost"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrder
        '
        Me.sOrder.Location = New System.Drawing.Point(200, 272)
        Me.sOrder.Name = "sOrder"
        Me.sOrder.OcxState = CType(resources.GetObject("sOrder.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrder.Size = New System.Drawing.Size(88, 22)
        Me.sOrder.TabIndex = 5
        '
        'sVMin
        '
        Me.sVMin.Location = New System.Drawing.Point(200, 200)
        Me.sVMin.Name = "sVMin"
        Me.sVMin.OcxState = CType(resources.GetObject("sVMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVMin.Size = New System.Drawing.Size(88, 22)
        Me.sVMin.TabIndex = 2
        '
        'sStkMin
        '
        Me.sStkMin.Location = New System.Drawing.Point(200, 248)
        Me.sStkMin.Name = "sStkMin"
        Me.sStkMin.OcxState = CType(resources.GetObject("sStkMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkMin.Size = New System.Drawing.Size(88, 21)
        Me.sStkMin.TabIndex = 4
        '
        'sCompraMin
        '
        Me.sCompraMin.Location = New System.Drawing.Point(200, 224)
        Me.sCompraMin.Name = "sCompraMin"
        Me.sCompraMin.OcxState = CType(resources.GetObject("sCompraMin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompraMin.Size = New System.Drawing.Size(88, 22)
        Me.sCompraMin.TabIndex = 3
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(8, 224)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(176, 21)
        Me.Label44.TabIndex = 126
        Me.Label44.Text = "Minimum Purchase Quant"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(8, 272)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(176, 21)
        Me.Label30.TabIndex = 124
        Me.Label30.Text = "Re-order Level"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(8, 248)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(176, 21)
        Me.Label29.TabIndex = 123
        Me.Label29.Text = "Minimum Stock"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(8, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(176, 21)
        Me.Label28.TabIndex = 122
        Me.Label28.Text = "Minimum Sale Quant"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUn
        '
        Me.sUn.CausesValidation = False
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(200, 296)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(88, 21)
        Me.sUn.TabIndex = 6
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 296)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(176, 22)
        Me.Label35.TabIndex = 121
        Me.Label35.Text = "Units"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(8, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 24)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Purchases (inputs)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStkIn
        '
        Me.sStkIn.Location = New System.Drawing.Point(200, 80)
        Me.sStkIn.Name = "sStkIn"
        Me.sStkIn.OcxState = CType(resources.GetObject("sStkIn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkIn.Size = New System.Drawing.Size(88, 22)
        Me.sStkIn.TabIndex = 4
        Me.sStkIn.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(8, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Initial Stock"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStkIni
        '
        Me.sStkIni.Location = New System.Drawing.Point(200, 8)
        Me.sStkIni.Name = "sStkIni"
        Me.sStkIni.OcxState = CType(resources.GetObject("sStkIni.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkIni.Size = New System.Drawing.Size(88, 22)
        Me.sStkIni.TabIndex = 1
        '
        'sPMCInit
        '
        Me.sPMCInit.Location = New System.Drawing.Point(200, 32)
        Me.sPMCInit.Name = "sPMCInit"
        Me.sPMCInit.OcxState = CType(resources.GetObject("sPMCInit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPMCInit.Size = New System.Drawing.Size(88, 22)
        Me.sPMCInit.TabIndex = 2
        Me.sPMCInit.TabStop = False
        '
        'sStkValAct
        '
        Me.sStkValAct.Location = New System.Drawing.Point(200, 176)
        Me.sStkValAct.Name = "sStkValAct"
        Me.sStkValAct.OcxState = CType(resources.GetObject("sStkValAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkValAct.Size = New System.Drawing.Size(88, 22)
        Me.sStkValAct.TabIndex = 1
        Me.sStkValAct.TabStop = False
        '
        'sEPmc
        '
        Me.sEPmc.Location = New System.Drawing.Point(200, 152)
        Me.sEPmc.Name = "sEPmc"
        Me.sEPmc.OcxState = CType(resources.GetObject("sEPmc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEPmc.Size = New System.Drawing.Size(88, 22)
        Me.sEPmc.TabIndex = 7
        Me.sEPmc.TabStop = False
        '
        'sStkOut
        '
        Me.sStkOut.Location = New System.Drawing.Point(200, 104)
        Me.sStkOut.Name = "sStkOut"
        Me.sStkOut.OcxState = CType(resources.GetObject("sStkOut.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkOut.Size = New System.Drawing.Size(88, 22)
        Me.sStkOut.TabIndex = 5
        Me.sStkOut.TabStop = False
        '
        'sPmcDt
        '
        Me.sPmcDt.Location = New System.Drawing.Point(352, 152)
        Me.sPmcDt.Name = "sPmcDt"
        Me.sPmcDt.OcxState = CType(resources.GetObject("sPmcDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPmcDt.Size = New System.Drawing.Size(88, 22)
        Me.sPmcDt.TabIndex = 8
        Me.sPmcDt.TabStop = False
        '
        'sLastClo
        '
        Me.sLastClo.Location = New System.Drawing.Point(352, 56)
        Me.sLastClo.Name = "sLastClo"
        Me.sLastClo.OcxState = CType(resources.GetObject("sLastClo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLastClo.Size = New System.Drawing.Size(88, 22)
        Me.sLastClo.TabIndex = 3
        Me.sLastClo.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(312, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 24)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "on"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStkVal
        '
        Me.sStkVal.Location = New System.Drawing.Point(200, 56)
        Me.sStkVal.Name = "sStkVal"
        Me.sStkVal.OcxState = CType(resources.GetObject("sStkVal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkVal.Size = New System.Drawing.Size(88, 22)
        Me.sStkVal.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(8, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(176, 24)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Initial Stock Value"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStkAct
        '
        Me.sStkAct.Location = New System.Drawing.Point(200, 128)
        Me.sStkAct.Name = "sStkAct"
        Me.sStkAct.OcxState = CType(resources.GetObject("sStkAct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStkAct.Size = New System.Drawing.Size(88, 22)
        Me.sStkAct.TabIndex = 6
        Me.sStkAct.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(8, 176)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 24)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Stock Value"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(312, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 24)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "on"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(8, 152)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Average Cost Price"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(8, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(176, 24)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Unit Cost"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(8, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(176, 24)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Stock on Hand"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 24)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Sales (outputs)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PNotas
        '
        Me.PNotas.Controls.Add(Me.NicePanel6)
        Me.PNotas.Controls.Add(Me.NicePanel9)
        Me.PNotas.Controls.Add(Me.NicePanel8)
        Me.PNotas.Location = New System.Drawing.Point(-10000, -10000)
        Me.PNotas.Name = "PNotas"
        Me.PNotas.Size = New System.Drawing.Size(868, 606)
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage6.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage6.Image = Nothing
        ContainerImage6.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage6.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage6
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.Label42)
        Me.NicePanel6.Controls.Add(Me.sPhoto)
        Me.NicePanel6.Controls.Add(Me.Label8)
        Me.NicePanel6.Controls.Add(Me.sSpec)
        Me.NicePanel6.Controls.Add(Me.sNotes)
        Me.NicePanel6.Controls.Add(Me.sName4)
        Me.NicePanel6.Controls.Add(Me.sName3)
        Me.NicePanel6.Controls.Add(Me.sName2)
        Me.NicePanel6.Controls.Add(Me.Label10)
        Me.NicePanel6.Controls.Add(Me.Label9)
        Me.NicePanel6.Controls.Add(Me.sWarn)
        HeaderImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage11.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage11
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.FolderDocuments
        HeaderImage12.Image = Nothing
        Me.NicePanel6.HeaderImage = HeaderImage12
        Me.NicePanel6.HeaderText = "Remarks / Warnings"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(16, 9)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(434, 390)
        ContainerStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle6.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle6.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle6.ForeColor = System.Drawing.Color.Black
        ContainerStyle6.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle6.ContainerStyle = ContainerStyle6
        PanelHeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle11.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle12.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle12.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle12.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle12.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle12.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle6.HeaderStyle = PanelHeaderStyle12
        Me.NicePanel6.Style = PanelStyle6
        Me.NicePanel6.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(10, 339)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 22)
        Me.Label42.TabIndex = 242
        Me.Label42.Text = "Photo file"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPhoto
        '
        Me.sPhoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sPhoto.Enabled = False
        Me.sPhoto.Location = New System.Drawing.Point(76, 339)
        Me.sPhoto.MaxLength = 4096
        Me.sPhoto.Multiline = True
        Me.sPhoto.Name = "sPhoto"
        Me.sPhoto.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sPhoto.Size = New System.Drawing.Size(328, 22)
        Me.sPhoto.TabIndex = 239
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(38, 281)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 241
        Me.Label8.Text = "Description"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSpec
        '
        Me.sSpec.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sSpec.Location = New System.Drawing.Point(131, 281)
        Me.sSpec.MaxLength = 254
        Me.sSpec.Multiline = True
        Me.sSpec.Name = "sSpec"
        Me.sSpec.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sSpec.Size = New System.Drawing.Size(273, 46)
        Me.sSpec.TabIndex = 240
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(19, 46)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(384, 118)
        Me.sNotes.TabIndex = 238
        '
        'sName4
        '
        Me.sName4.Location = New System.Drawing.Point(131, 250)
        Me.sName4.Name = "sName4"
        Me.sName4.OcxState = CType(resources.GetObject("sName4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName4.Size = New System.Drawing.Size(272, 22)
        Me.sName4.TabIndex = 4
        '
        'sName3
        '
        Me.sName3.Location = New System.Drawing.Point(131, 226)
        Me.sName3.Name = "sName3"
        Me.sName3.OcxState = CType(resources.GetObject("sName3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName3.Size = New System.Drawing.Size(272, 22)
        Me.sName3.TabIndex = 3
        '
        'sName2
        '
        Me.sName2.Location = New System.Drawing.Point(131, 202)
        Me.sName2.Name = "sName2"
        Me.sName2.OcxState = CType(resources.GetObject("sName2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName2.Size = New System.Drawing.Size(272, 22)
        Me.sName2.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(38, 202)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Specifications"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(38, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Remarks"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sWarn
        '
        Me.sWarn.Location = New System.Drawing.Point(131, 171)
        Me.sWarn.Name = "sWarn"
        Me.sWarn.OcxState = CType(resources.GetObject("sWarn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sWarn.Size = New System.Drawing.Size(272, 24)
        Me.sWarn.TabIndex = 1
        '
        'NicePanel9
        '
        Me.NicePanel9.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel9.CollapseButton = False
        ContainerImage7.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage7.Image = Nothing
        ContainerImage7.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage7.Transparency = 50
        Me.NicePanel9.ContainerImage = ContainerImage7
        Me.NicePanel9.ContextMenuButton = False
        Me.NicePanel9.Controls.Add(Me.UltraTextEditor50)
        Me.NicePanel9.Controls.Add(Me.sStatW2)
        Me.NicePanel9.Controls.Add(Me.UltraTextEditor52)
        Me.NicePanel9.Controls.Add(Me.Label45)
        Me.NicePanel9.Controls.Add(Me.Label48)
        Me.NicePanel9.Controls.Add(Me.sStatW1)
        Me.NicePanel9.Controls.Add(Me.sStatC1)
        Me.NicePanel9.Controls.Add(Me.sStatQ4)
        Me.NicePanel9.Controls.Add(Me.sStatQ3)
        Me.NicePanel9.Controls.Add(Me.UltraTextEditor51)
        Me.NicePanel9.Controls.Add(Me.sStatQ2)
        Me.NicePanel9.Controls.Add(Me.Label46)
        Me.NicePanel9.Controls.Add(Me.sStatQ1)
        Me.NicePanel9.Controls.Add(Me.sStatC4)
        Me.NicePanel9.Controls.Add(Me.sStatW4)
        Me.NicePanel9.Controls.Add(Me.sStatC3)
        Me.NicePanel9.Controls.Add(Me.sStatW3)
        Me.NicePanel9.Controls.Add(Me.sStatC2)
        Me.NicePanel9.Controls.Add(Me.Label47)
        HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage13.Image = Nothing
        Me.NicePanel9.FooterImage = HeaderImage13
        Me.NicePanel9.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel9.FooterVisible = False
        Me.NicePanel9.ForeColor = System.Drawing.Color.Black
        HeaderImage14.ClipArt = PureComponents.NicePanel.ImageClipArt.SpecialItem
        HeaderImage14.Image = CType(resources.GetObject("HeaderImage14.Image"), System.Drawing.Image)
        Me.NicePanel9.HeaderImage = HeaderImage14
        Me.NicePanel9.HeaderText = "Statistical Codes"
        Me.NicePanel9.IsExpanded = True
        Me.NicePanel9.Location = New System.Drawing.Point(16, 406)
        Me.NicePanel9.Name = "NicePanel9"
        Me.NicePanel9.OriginalFooterVisible = False
        Me.NicePanel9.OriginalHeight = 0
        Me.NicePanel9.Resizable = False
        Me.NicePanel9.Size = New System.Drawing.Size(433, 193)
        ContainerStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle7.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle7.ForeColor = System.Drawing.Color.Black
        ContainerStyle7.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle7.ContainerStyle = ContainerStyle7
        PanelHeaderStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle13.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle14.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle14.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle14.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle14.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle14.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle7.HeaderStyle = PanelHeaderStyle14
        Me.NicePanel9.Style = PanelStyle7
        Me.NicePanel9.TabIndex = 1
        '
        'UltraTextEditor50
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance4.TextHAlignAsString = "Center"
        Me.UltraTextEditor50.Appearance = Appearance4
        Me.UltraTextEditor50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UltraTextEditor50.Location = New System.Drawing.Point(320, 41)
        Me.UltraTextEditor50.Name = "UltraTextEditor50"
        Me.UltraTextEditor50.Size = New System.Drawing.Size(88, 21)
        Me.UltraTextEditor50.TabIndex = 48
        Me.UltraTextEditor50.TabStop = False
        Me.UltraTextEditor50.Text = "Weight"
        '
        'sStatW2
        '
        Me.sStatW2.Location = New System.Drawing.Point(320, 89)
        Me.sStatW2.Name = "sStatW2"
        Me.sStatW2.OcxState = CType(resources.GetObject("sStatW2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatW2.Size = New System.Drawing.Size(88, 22)
        Me.sStatW2.TabIndex = 5
        '
        'UltraTextEditor52
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.TextHAlignAsString = "Center"
        Me.UltraTextEditor52.Appearance = Appearance5
        Me.UltraTextEditor52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UltraTextEditor52.Location = New System.Drawing.Point(104, 41)
        Me.UltraTextEditor52.Name = "UltraTextEditor52"
        Me.UltraTextEditor52.Size = New System.Drawing.Size(112, 21)
        Me.UltraTextEditor52.TabIndex = 46
        Me.UltraTextEditor52.TabStop = False
        Me.UltraTextEditor52.Text = "Stat Code"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(32, 137)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 21)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "Line 4"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(32, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 21)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "Line 1"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatW1
        '
        Me.sStatW1.Location = New System.Drawing.Point(320, 65)
        Me.sStatW1.Name = "sStatW1"
        Me.sStatW1.OcxState = CType(resources.GetObject("sStatW1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatW1.Size = New System.Drawing.Size(88, 22)
        Me.sStatW1.TabIndex = 2
        '
        'sStatC1
        '
        Me.sStatC1.Location = New System.Drawing.Point(104, 65)
        Me.sStatC1.Name = "sStatC1"
        Me.sStatC1.OcxState = CType(resources.GetObject("sStatC1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatC1.Size = New System.Drawing.Size(110, 22)
        Me.sStatC1.TabIndex = 0
        '
        'sStatQ4
        '
        Me.sStatQ4.Location = New System.Drawing.Point(224, 137)
        Me.sStatQ4.Name = "sStatQ4"
        Me.sStatQ4.OcxState = CType(resources.GetObject("sStatQ4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatQ4.Size = New System.Drawing.Size(88, 22)
        Me.sStatQ4.TabIndex = 10
        '
        'sStatQ3
        '
        Me.sStatQ3.Location = New System.Drawing.Point(224, 113)
        Me.sStatQ3.Name = "sStatQ3"
        Me.sStatQ3.OcxState = CType(resources.GetObject("sStatQ3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatQ3.Size = New System.Drawing.Size(88, 22)
        Me.sStatQ3.TabIndex = 7
        '
        'UltraTextEditor51
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.TextHAlignAsString = "Center"
        Me.UltraTextEditor51.Appearance = Appearance6
        Me.UltraTextEditor51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UltraTextEditor51.Location = New System.Drawing.Point(224, 41)
        Me.UltraTextEditor51.Name = "UltraTextEditor51"
        Me.UltraTextEditor51.Size = New System.Drawing.Size(88, 21)
        Me.UltraTextEditor51.TabIndex = 47
        Me.UltraTextEditor51.TabStop = False
        Me.UltraTextEditor51.Text = "Quant"
        '
        'sStatQ2
        '
        Me.sStatQ2.Location = New System.Drawing.Point(224, 89)
        Me.sStatQ2.Name = "sStatQ2"
        Me.sStatQ2.OcxState = CType(resources.GetObject("sStatQ2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatQ2.Size = New System.Drawing.Size(88, 22)
        Me.sStatQ2.TabIndex = 4
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(32, 113)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 21)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Line 3"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStatQ1
        '
        Me.sStatQ1.Location = New System.Drawing.Point(224, 65)
        Me.sStatQ1.Name = "sStatQ1"
        Me.sStatQ1.OcxState = CType(resources.GetObject("sStatQ1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatQ1.Size = New System.Drawing.Size(88, 22)
        Me.sStatQ1.TabIndex = 1
        '
        'sStatC4
        '
        Me.sStatC4.Location = New System.Drawing.Point(104, 137)
        Me.sStatC4.Name = "sStatC4"
        Me.sStatC4.OcxState = CType(resources.GetObject("sStatC4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatC4.Size = New System.Drawing.Size(110, 22)
        Me.sStatC4.TabIndex = 9
        '
        'sStatW4
        '
        Me.sStatW4.Location = New System.Drawing.Point(320, 137)
        Me.sStatW4.Name = "sStatW4"
        Me.sStatW4.OcxState = CType(resources.GetObject("sStatW4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatW4.Size = New System.Drawing.Size(88, 22)
        Me.sStatW4.TabIndex = 11
        '
        'sStatC3
        '
        Me.sStatC3.Location = New System.Drawing.Point(104, 113)
        Me.sStatC3.Name = "sStatC3"
        Me.sStatC3.OcxState = CType(resources.GetObject("sStatC3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatC3.Size = New System.Drawing.Size(110, 22)
        Me.sStatC3.TabIndex = 6
        '
        'sStatW3
        '
        Me.sStatW3.Location = New System.Drawing.Point(320, 113)
        Me.sStatW3.Name = "sStatW3"
        Me.sStatW3.OcxState = CType(resources.GetObject("sStatW3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatW3.Size = New System.Drawing.Size(88, 22)
        Me.sStatW3.TabIndex = 8
        '
        'sStatC2
        '
        Me.sStatC2.Location = New System.Drawing.Point(104, 89)
        Me.sStatC2.Name = "sStatC2"
        Me.sStatC2.OcxState = CType(resources.GetObject("sStatC2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatC2.Size = New System.Drawing.Size(110, 22)
        Me.sStatC2.TabIndex = 3
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(32, 89)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 21)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Line 2"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel8
        '
        Me.NicePanel8.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel8.CollapseButton = False
        ContainerImage8.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage8.Image = Nothing
        ContainerImage8.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage8.Transparency = 50
        Me.NicePanel8.ContainerImage = ContainerImage8
        Me.NicePanel8.ContextMenuButton = False
        Me.NicePanel8.Controls.Add(Me.btnClipBoard)
        Me.NicePanel8.Controls.Add(Me.Viewer1)
        Me.NicePanel8.Controls.Add(Me.btnDeletePic)
        Me.NicePanel8.Controls.Add(Me.btnGetImage)
        Me.NicePanel8.Controls.Add(Me.btnSavePic)
        Me.NicePanel8.Controls.Add(Me.btnConnect)
        HeaderImage15.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage15.Image = Nothing
        Me.NicePanel8.FooterImage = HeaderImage15
        Me.NicePanel8.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel8.FooterVisible = False
        Me.NicePanel8.ForeColor = System.Drawing.Color.Black
        HeaderImage16.ClipArt = PureComponents.NicePanel.ImageClipArt.SpecialItem
        HeaderImage16.Image = CType(resources.GetObject("HeaderImage16.Image"), System.Drawing.Image)
        Me.NicePanel8.HeaderImage = HeaderImage16
        Me.NicePanel8.HeaderText = "Image"
        Me.NicePanel8.IsExpanded = True
        Me.NicePanel8.Location = New System.Drawing.Point(457, 8)
        Me.NicePanel8.Name = "NicePanel8"
        Me.NicePanel8.OriginalFooterVisible = False
        Me.NicePanel8.OriginalHeight = 0
        Me.NicePanel8.Resizable = False
        Me.NicePanel8.Size = New System.Drawing.Size(406, 592)
        ContainerStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle8.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle8.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle8.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle8.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle8.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle8.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle8.ForeColor = System.Drawing.Color.Black
        ContainerStyle8.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle8.ContainerStyle = ContainerStyle8
        PanelHeaderStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle15.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle15.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle16.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle16.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle16.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle16.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle16.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle8.HeaderStyle = PanelHeaderStyle16
        Me.NicePanel8.Style = PanelStyle8
        Me.NicePanel8.TabIndex = 2
        '
        'btnClipBoard
        '
        Appearance7.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Appearance7.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnClipBoard.Appearance = Appearance7
        Me.btnClipBoard.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnClipBoard.Location = New System.Drawing.Point(269, 492)
        Me.btnClipBoard.Name = "btnClipBoard"
        Me.btnClipBoard.Size = New System.Drawing.Size(108, 44)
        Me.btnClipBoard.TabIndex = 36
        Me.btnClipBoard.Text = "From Clipboard"
        '
        'Viewer1
        '
        Me.Viewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Viewer1.Enabled = True
        Me.Viewer1.Location = New System.Drawing.Point(54, 31)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.OcxState = CType(resources.GetObject("Viewer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Viewer1.Size = New System.Drawing.Size(300, 450)
        Me.Viewer1.TabIndex = 35
        '
        'btnDeletePic
        '
        Appearance8.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Appearance8.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnDeletePic.Appearance = Appearance8
        Me.btnDeletePic.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnDeletePic.Location = New System.Drawing.Point(94, 540)
        Me.btnDeletePic.Name = "btnDeletePic"
        Me.btnDeletePic.Size = New System.Drawing.Size(108, 44)
        Me.btnDeletePic.TabIndex = 34
        Me.btnDeletePic.Text = "Clear Image"
        '
        'btnGetImage
        '
        Appearance9.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnGetImage.Appearance = Appearance9
        Me.btnGetImage.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGetImage.Location = New System.Drawing.Point(149, 491)
        Me.btnGetImage.Name = "btnGetImage"
        Me.btnGetImage.Size = New System.Drawing.Size(108, 44)
        Me.btnGetImage.TabIndex = 33
        Me.btnGetImage.Text = "Select Image"
        '
        'btnSavePic
        '
        Appearance10.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Appearance10.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnSavePic.Appearance = Appearance10
        Me.btnSavePic.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSavePic.Location = New System.Drawing.Point(213, 540)
        Me.btnSavePic.Name = "btnSavePic"
        Me.btnSavePic.Size = New System.Drawing.Size(108, 44)
        Me.btnSavePic.TabIndex = 5
        Me.btnSavePic.Text = "Save Image"
        '
        'btnConnect
        '
        Appearance11.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Left
        Me.btnConnect.Appearance = Appearance11
        Me.btnConnect.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConnect.Location = New System.Drawing.Point(30, 491)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(108, 44)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "Capture Image"
        '
        'UltraPage2
        '
        Me.UltraPage2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraPage2.Controls.Add(Me.PFicha)
        Me.UltraPage2.Controls.Add(Me.PNotas)
        Me.UltraPage2.Location = New System.Drawing.Point(8, 48)
        Me.UltraPage2.Name = "UltraPage2"
        Me.UltraPage2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraPage2.Size = New System.Drawing.Size(872, 678)
        Me.UltraPage2.TabIndex = 0
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance12.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab1.Appearance = Appearance12
        UltraTab1.Key = "PFicha"
        UltraTab1.TabPage = Me.PFicha
        UltraTab1.Text = "Product Data"
        Appearance13.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance13.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab2.Appearance = Appearance13
        UltraTab2.Key = "PNotas"
        UltraTab2.TabPage = Me.PNotas
        UltraTab2.Text = "Miscellaneous / Image"
        Me.UltraPage2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraPage2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(868, 655)
        '
        'NicePanel0
        '
        Me.NicePanel0.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel0.CollapseButton = False
        ContainerImage9.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage9.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage9.Image = Nothing
        ContainerImage9.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage9.Transparency = 50
        Me.NicePanel0.ContainerImage = ContainerImage9
        Me.NicePanel0.ContextMenuButton = False
        Me.NicePanel0.Controls.Add(Me.Label25)
        Me.NicePanel0.Controls.Add(Me.Imaging1)
        Me.NicePanel0.Controls.Add(Me.UltraPage2)
        Me.NicePanel0.Controls.Add(Me.btnSave)
        Me.NicePanel0.Controls.Add(Me.btnPrint)
        Me.NicePanel0.Controls.Add(Me.miOrcam)
        Me.NicePanel0.Controls.Add(Me.btnTrans)
        Me.NicePanel0.Controls.Add(Me.btnReturn)
        Me.NicePanel0.Controls.Add(Me.btnNext)
        Me.NicePanel0.Controls.Add(Me.btnPrev)
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage17.Image = Nothing
        Me.NicePanel0.FooterImage = HeaderImage17
        Me.NicePanel0.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel0.FooterVisible = False
        Me.NicePanel0.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.SpecialItem
        HeaderImage18.Image = CType(resources.GetObject("HeaderImage18.Image"), System.Drawing.Image)
        Me.NicePanel0.HeaderImage = HeaderImage18
        Me.NicePanel0.HeaderText = "Product Data"
        Me.NicePanel0.IsExpanded = True
        Me.NicePanel0.Location = New System.Drawing.Point(1, 1)
        Me.NicePanel0.Name = "NicePanel0"
        Me.NicePanel0.OriginalFooterVisible = False
        Me.NicePanel0.OriginalHeight = 0
        Me.NicePanel0.Resizable = False
        Me.NicePanel0.Size = New System.Drawing.Size(1008, 740)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Rounded2
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.NonRounded
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Xtra
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.NicePanel0.Style = PanelStyle9
        Me.NicePanel0.TabIndex = 0
        '
        'Imaging1
        '
        Me.Imaging1.Enabled = True
        Me.Imaging1.Location = New System.Drawing.Point(920, 398)
        Me.Imaging1.Name = "Imaging1"
        Me.Imaging1.OcxState = CType(resources.GetObject("Imaging1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Imaging1.Size = New System.Drawing.Size(28, 28)
        Me.Imaging1.TabIndex = 14
        '
        'btnSave
        '
        Appearance14.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnSave.Appearance = Appearance14
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(887, 87)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(110, 44)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        '
        'btnPrint
        '
        Appearance15.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.btnPrint.Appearance = Appearance15
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(887, 133)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(110, 44)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        '
        'miOrcam
        '
        Appearance16.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        Me.miOrcam.Appearance = Appearance16
        Me.miOrcam.ImageSize = New System.Drawing.Size(32, 32)
        Me.miOrcam.Location = New System.Drawing.Point(887, 181)
        Me.miOrcam.Name = "miOrcam"
        Me.miOrcam.Size = New System.Drawing.Size(110, 44)
        Me.miOrcam.TabIndex = 8
        Me.miOrcam.Text = "Quotations"
        '
        'btnTrans
        '
        Appearance17.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        Me.btnTrans.Appearance = Appearance17
        Me.btnTrans.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTrans.Location = New System.Drawing.Point(887, 229)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(110, 44)
        Me.btnTrans.TabIndex = 9
        Me.btnTrans.Text = "Trans"
        '
        'btnReturn
        '
        Appearance18.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        Me.btnReturn.Appearance = Appearance18
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(896, 520)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 11
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance19.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Appearance19.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance19
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(944, 569)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 13
        '
        'btnPrev
        '
        Appearance20.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Appearance20.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance20
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(896, 569)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(900, 702)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 19)
        Me.Label25.TabIndex = 231
        Me.Label25.Text = "PCFPRO Card"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFPRO_Ficha_Produto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1010, 741)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicePanel0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "PCFPRO_Ficha_Produto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Data"
        Me.PFicha.ResumeLayout(False)
        Me.NicePanel5.ResumeLayout(False)
        CType(Me.sStkVirtual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkAct2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel4.ResumeLayout(False)
        Me.NicePanel4.PerformLayout()
        CType(Me.sPrcMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVen1E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sMatSer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAdded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sForn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sNameEng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRefGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBarras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.sUltCompraPrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUltSalePrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesctCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUltCompraDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUltSaleDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompraMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkIni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPMCInit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkValAct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEPmc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPmcDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLastClo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStkAct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNotas.ResumeLayout(False)
        Me.NicePanel6.ResumeLayout(False)
        Me.NicePanel6.PerformLayout()
        CType(Me.sPhoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sWarn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel9.ResumeLayout(False)
        Me.NicePanel9.PerformLayout()
        CType(Me.UltraTextEditor50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatW2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatQ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatQ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatQ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatQ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatW3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatC2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel8.ResumeLayout(False)
        CType(Me.Viewer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPage2.ResumeLayout(False)
        Me.NicePanel0.ResumeLayout(False)
        CType(Me.Imaging1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
