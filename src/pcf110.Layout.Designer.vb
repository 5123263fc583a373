Partial Class pcf110
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pcf110))
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.sStocks = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.btnCurr = New Infragistics.Win.Misc.UltraButton
        Me.btnReasons = New Infragistics.Win.Misc.UltraButton
        Me.btnVend = New Infragistics.Win.Misc.UltraButton
        Me.btnMethods = New Infragistics.Win.Misc.UltraButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.sMotivo = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit
        Me.lblCambio = New System.Windows.Forms.Label
        Me.lblMoeda = New System.Windows.Forms.Label
        Me.cbContasReceber = New System.Windows.Forms.CheckBox
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit
        Me.lblEncDt = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.sDownX = New AxPOWEREDITLib.AxPowerEdit
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.sDown = New AxPOWEREDITLib.AxPowerEdit
        Me.lblPaymt = New System.Windows.Forms.Label
        Me.lblRef = New System.Windows.Forms.Label
        Me.lblCond = New System.Windows.Forms.Label
        Me.lblVend = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sMethod = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label16 = New System.Windows.Forms.Label
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnLocais = New Infragistics.Win.Misc.UltraButton
        Me.sLocal = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lblCliAddr = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnSede = New Infragistics.Win.Misc.UltraButton
        Me.sEntregaLocal = New AxPOWEREDITLib.AxPowerEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.sEntregaPtlNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sEntregaPostal = New AxPOWEREDITLib.AxPowerEdit
        Me.sEntregaCountry = New AxPOWEREDITLib.AxPowerEdit
        Me.sEntregaCity = New AxPOWEREDITLib.AxPowerEdit
        Me.sEntregaAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sEntregaAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.btnRegion = New Infragistics.Win.Misc.UltraButton
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo
        Me.btnDept = New Infragistics.Win.Misc.UltraButton
        Me.Label41 = New System.Windows.Forms.Label
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label35 = New System.Windows.Forms.Label
        Me.sGroup = New AxPOWEREDITLib.AxPowerEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label17 = New System.Windows.Forms.Label
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.sLocDecarg = New AxPOWEREDITLib.AxPowerEdit
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.Label39 = New System.Windows.Forms.Label
        Me.sCargHr = New AxPOWEREDITLib.AxPowerEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.sLocCarga = New AxPOWEREDITLib.AxPowerEdit
        Me.sTransp = New AxPOWEREDITLib.AxPowerEdit
        Me.sCargDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.sComm3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sComm2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sComm1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sMovel = New AxPOWEREDITLib.AxPowerEdit
        Me.lblCliCountry = New System.Windows.Forms.Label
        Me.lblCliCity = New System.Windows.Forms.Label
        Me.sFax = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sEmail = New AxPOWEREDITLib.AxPowerEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.sName = New AxPOWEREDITLib.AxPowerEdit
        Me.sPostal = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPtlNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sCity = New AxPOWEREDITLib.AxPowerEdit
        Me.lblCliPostal = New System.Windows.Forms.Label
        Me.sCountry = New AxPOWEREDITLib.AxPowerEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblContrib = New System.Windows.Forms.Label
        Me.sSin = New AxPOWEREDITLib.AxPowerEdit
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.sPlafond = New AxPOWEREDITLib.AxPowerEdit
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnCliObs = New Infragistics.Win.Misc.UltraButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.sPlafInt = New AxPOWEREDITLib.AxPowerEdit
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sReg = New AxPOWEREDITLib.AxPowerEdit
        Me.lblRegistration = New System.Windows.Forms.Label
        Me.btnSaveCli = New Infragistics.Win.Misc.UltraButton
        Me.sNotesCli = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label18 = New System.Windows.Forms.Label
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMotivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDownX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sEntregaLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEntregaAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocCarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sComm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sComm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMovel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sReg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotesCli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.sStocks)
        Me.UltraTabPageControl1.Controls.Add(Me.btnCurr)
        Me.UltraTabPageControl1.Controls.Add(Me.btnReasons)
        Me.UltraTabPageControl1.Controls.Add(Me.btnVend)
        Me.UltraTabPageControl1.Controls.Add(Me.btnMethods)
        Me.UltraTabPageControl1.Controls.Add(Me.Label2)
        Me.UltraTabPageControl1.Controls.Add(Me.sMotivo)
        Me.UltraTabPageControl1.Controls.Add(Me.sMoeda)
        Me.UltraTabPageControl1.Controls.Add(Me.sCambio)
        Me.UltraTabPageControl1.Controls.Add(Me.lblCambio)
        Me.UltraTabPageControl1.Controls.Add(Me.lblMoeda)
        Me.UltraTabPageControl1.Controls.Add(Me.cbContasReceber)
        Me.UltraTabPageControl1.Controls.Add(Me.sNumber)
        Me.UltraTabPageControl1.Controls.Add(Me.Label28)
        Me.UltraTabPageControl1.Controls.Add(Me.sPrazo)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEncDt)
        Me.UltraTabPageControl1.Controls.Add(Me.sDate)
        Me.UltraTabPageControl1.Controls.Add(Me.sDownX)
        Me.UltraTabPageControl1.Controls.Add(Me.sRef)
        Me.UltraTabPageControl1.Controls.Add(Me.Label15)
        Me.UltraTabPageControl1.Controls.Add(Me.sDown)
        Me.UltraTabPageControl1.Controls.Add(Me.lblPaymt)
        Me.UltraTabPageControl1.Controls.Add(Me.lblRef)
        Me.UltraTabPageControl1.Controls.Add(Me.lblCond)
        Me.UltraTabPageControl1.Controls.Add(Me.lblVend)
        Me.UltraTabPageControl1.Controls.Add(Me.Label20)
        Me.UltraTabPageControl1.Controls.Add(Me.sVend)
        Me.UltraTabPageControl1.Controls.Add(Me.sMethod)
        Me.UltraTabPageControl1.Controls.Add(Me.Label16)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(580, 325)
        '
        'sStocks
        '
        Me.sStocks.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sStocks.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "S"
        ValueListItem1.DisplayText = "Update Stocks"
        ValueListItem2.DataValue = "N"
        ValueListItem2.DisplayText = "No Stocks Update"
        Me.sStocks.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sStocks.ItemSpacingHorizontal = 30
        Me.sStocks.ItemSpacingVertical = 6
        Me.sStocks.Location = New System.Drawing.Point(104, 280)
        Me.sStocks.Name = "sStocks"
        Me.sStocks.Size = New System.Drawing.Size(252, 24)
        Me.sStocks.TabIndex = 30
        '
        'btnCurr
        '
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnCurr.Appearance = Appearance9
        Me.btnCurr.Location = New System.Drawing.Point(300, 99)
        Me.btnCurr.Name = "btnCurr"
        Me.btnCurr.Size = New System.Drawing.Size(24, 24)
        Me.btnCurr.TabIndex = 29
        Me.btnCurr.TabStop = False
        Me.btnCurr.Text = "?"
        '
        'btnReasons
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnReasons.Appearance = Appearance12
        Me.btnReasons.Location = New System.Drawing.Point(372, 218)
        Me.btnReasons.Name = "btnReasons"
        Me.btnReasons.Size = New System.Drawing.Size(24, 24)
        Me.btnReasons.TabIndex = 28
        Me.btnReasons.TabStop = False
        Me.btnReasons.Text = "?"
        '
        'btnVend
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnVend.Appearance = Appearance10
        Me.btnVend.Location = New System.Drawing.Point(304, 196)
        Me.btnVend.Name = "btnVend"
        Me.btnVend.Size = New System.Drawing.Size(24, 24)
        Me.btnVend.TabIndex = 27
        Me.btnVend.TabStop = False
        Me.btnVend.Text = "?"
        '
        'btnMethods
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnMethods.Appearance = Appearance14
        Me.btnMethods.Location = New System.Drawing.Point(304, 172)
        Me.btnMethods.Name = "btnMethods"
        Me.btnMethods.Size = New System.Drawing.Size(24, 24)
        Me.btnMethods.TabIndex = 24
        Me.btnMethods.TabStop = False
        Me.btnMethods.Text = "?"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 22)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Reason for the Credit Note"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMotivo
        '
        Me.sMotivo.CausesValidation = False
        Me.sMotivo.DataSource = Nothing
        Me.sMotivo.Location = New System.Drawing.Point(208, 220)
        Me.sMotivo.Name = "sMotivo"
        Me.sMotivo.OcxState = CType(resources.GetObject("sMotivo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMotivo.Size = New System.Drawing.Size(160, 21)
        Me.sMotivo.TabIndex = 22
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(208, 101)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 3
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(424, 100)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 4
        '
        'lblCambio
        '
        Me.lblCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCambio.Location = New System.Drawing.Point(328, 100)
        Me.lblCambio.Name = "lblCambio"
        Me.lblCambio.Size = New System.Drawing.Size(96, 22)
        Me.lblCambio.TabIndex = 15
        Me.lblCambio.Text = "Exchange Rate"
        Me.lblCambio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(72, 100)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(128, 22)
        Me.lblMoeda.TabIndex = 14
        Me.lblMoeda.Text = "Currency"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbContasReceber
        '
        Me.cbContasReceber.AutoSize = True
        Me.cbContasReceber.Location = New System.Drawing.Point(424, 284)
        Me.cbContasReceber.Name = "cbContasReceber"
        Me.cbContasReceber.Size = New System.Drawing.Size(116, 17)
        Me.cbContasReceber.TabIndex = 10
        Me.cbContasReceber.Text = "Do not post to A/R"
        Me.cbContasReceber.UseVisualStyleBackColor = True
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(208, 29)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(88, 22)
        Me.sNumber.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(72, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 22)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "Number"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(208, 148)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(64, 22)
        Me.sPrazo.TabIndex = 7
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.Location = New System.Drawing.Point(72, 49)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(128, 22)
        Me.lblEncDt.TabIndex = 12
        Me.lblEncDt.Text = "Date"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(208, 52)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 1
        '
        'sDownX
        '
        Me.sDownX.Location = New System.Drawing.Point(268, 124)
        Me.sDownX.Name = "sDownX"
        Me.sDownX.OcxState = CType(resources.GetObject("sDownX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDownX.Size = New System.Drawing.Size(176, 22)
        Me.sDownX.TabIndex = 6
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(208, 76)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(304, 22)
        Me.sRef.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(276, 148)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 22)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "days"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDown
        '
        Me.sDown.Location = New System.Drawing.Point(208, 124)
        Me.sDown.Name = "sDown"
        Me.sDown.OcxState = CType(resources.GetObject("sDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDown.Size = New System.Drawing.Size(56, 22)
        Me.sDown.TabIndex = 5
        '
        'lblPaymt
        '
        Me.lblPaymt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymt.Location = New System.Drawing.Point(72, 148)
        Me.lblPaymt.Name = "lblPaymt"
        Me.lblPaymt.Size = New System.Drawing.Size(128, 22)
        Me.lblPaymt.TabIndex = 17
        Me.lblPaymt.Text = "Terms"
        Me.lblPaymt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRef
        '
        Me.lblRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRef.Location = New System.Drawing.Point(72, 76)
        Me.lblRef.Name = "lblRef"
        Me.lblRef.Size = New System.Drawing.Size(128, 22)
        Me.lblRef.TabIndex = 13
        Me.lblRef.Text = "Reference"
        Me.lblRef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCond
        '
        Me.lblCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCond.Location = New System.Drawing.Point(72, 171)
        Me.lblCond.Name = "lblCond"
        Me.lblCond.Size = New System.Drawing.Size(128, 22)
        Me.lblCond.TabIndex = 18
        Me.lblCond.Text = "Method of Payment"
        Me.lblCond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(72, 195)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(128, 22)
        Me.lblVend.TabIndex = 19
        Me.lblVend.Text = "Operator"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(72, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 22)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Global Discount"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(208, 196)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 9
        '
        'sMethod
        '
        Me.sMethod.CausesValidation = False
        Me.sMethod.DataSource = Nothing
        Me.sMethod.Location = New System.Drawing.Point(208, 172)
        Me.sMethod.Name = "sMethod"
        Me.sMethod.OcxState = CType(resources.GetObject("sMethod.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMethod.Size = New System.Drawing.Size(88, 21)
        Me.sMethod.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 324)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 16)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "PCF110"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnLocais)
        Me.UltraTabPageControl2.Controls.Add(Me.sLocal)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCliAddr)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(580, 325)
        '
        'btnLocais
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnLocais.Appearance = Appearance11
        Me.btnLocais.Location = New System.Drawing.Point(219, 15)
        Me.btnLocais.Name = "btnLocais"
        Me.btnLocais.Size = New System.Drawing.Size(24, 24)
        Me.btnLocais.TabIndex = 25
        Me.btnLocais.TabStop = False
        Me.btnLocais.Text = "?"
        '
        'sLocal
        '
        Me.sLocal.CausesValidation = False
        Me.sLocal.DataSource = Nothing
        Me.sLocal.Location = New System.Drawing.Point(139, 17)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.OcxState = CType(resources.GetObject("sLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal.Size = New System.Drawing.Size(73, 21)
        Me.sLocal.TabIndex = 0
        '
        'lblCliAddr
        '
        Me.lblCliAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliAddr.Location = New System.Drawing.Point(52, 15)
        Me.lblCliAddr.Name = "lblCliAddr"
        Me.lblCliAddr.Size = New System.Drawing.Size(83, 24)
        Me.lblCliAddr.TabIndex = 3
        Me.lblCliAddr.Text = "Address Id"
        Me.lblCliAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LavenderBlush
        Me.GroupBox4.Controls.Add(Me.btnSede)
        Me.GroupBox4.Controls.Add(Me.sEntregaLocal)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.sEntregaPtlNm)
        Me.GroupBox4.Controls.Add(Me.sEntregaPostal)
        Me.GroupBox4.Controls.Add(Me.sEntregaCountry)
        Me.GroupBox4.Controls.Add(Me.sEntregaCity)
        Me.GroupBox4.Controls.Add(Me.sEntregaAddr2)
        Me.GroupBox4.Controls.Add(Me.sEntregaAddr1)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(51, 62)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(440, 179)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Address"
        '
        'btnSede
        '
        Me.btnSede.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnSede.Location = New System.Drawing.Point(300, 21)
        Me.btnSede.Name = "btnSede"
        Me.btnSede.Size = New System.Drawing.Size(97, 24)
        Me.btnSede.TabIndex = 7
        Me.btnSede.Text = "Head Office"
        '
        'sEntregaLocal
        '
        Me.sEntregaLocal.Location = New System.Drawing.Point(131, 26)
        Me.sEntregaLocal.Name = "sEntregaLocal"
        Me.sEntregaLocal.OcxState = CType(resources.GetObject("sEntregaLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaLocal.Size = New System.Drawing.Size(31, 22)
        Me.sEntregaLocal.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(51, 24)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 24)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Address Id"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEntregaPtlNm
        '
        Me.sEntregaPtlNm.Location = New System.Drawing.Point(211, 122)
        Me.sEntregaPtlNm.Name = "sEntregaPtlNm"
        Me.sEntregaPtlNm.OcxState = CType(resources.GetObject("sEntregaPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaPtlNm.Size = New System.Drawing.Size(188, 22)
        Me.sEntregaPtlNm.TabIndex = 5
        '
        'sEntregaPostal
        '
        Me.sEntregaPostal.Location = New System.Drawing.Point(131, 122)
        Me.sEntregaPostal.Name = "sEntregaPostal"
        Me.sEntregaPostal.OcxState = CType(resources.GetObject("sEntregaPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaPostal.Size = New System.Drawing.Size(72, 22)
        Me.sEntregaPostal.TabIndex = 4
        '
        'sEntregaCountry
        '
        Me.sEntregaCountry.Location = New System.Drawing.Point(131, 146)
        Me.sEntregaCountry.Name = "sEntregaCountry"
        Me.sEntregaCountry.OcxState = CType(resources.GetObject("sEntregaCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaCountry.Size = New System.Drawing.Size(268, 22)
        Me.sEntregaCountry.TabIndex = 6
        '
        'sEntregaCity
        '
        Me.sEntregaCity.Location = New System.Drawing.Point(131, 98)
        Me.sEntregaCity.Name = "sEntregaCity"
        Me.sEntregaCity.OcxState = CType(resources.GetObject("sEntregaCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaCity.Size = New System.Drawing.Size(268, 22)
        Me.sEntregaCity.TabIndex = 3
        '
        'sEntregaAddr2
        '
        Me.sEntregaAddr2.Location = New System.Drawing.Point(131, 74)
        Me.sEntregaAddr2.Name = "sEntregaAddr2"
        Me.sEntregaAddr2.OcxState = CType(resources.GetObject("sEntregaAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaAddr2.Size = New System.Drawing.Size(268, 22)
        Me.sEntregaAddr2.TabIndex = 2
        '
        'sEntregaAddr1
        '
        Me.sEntregaAddr1.Location = New System.Drawing.Point(131, 50)
        Me.sEntregaAddr1.Name = "sEntregaAddr1"
        Me.sEntregaAddr1.OcxState = CType(resources.GetObject("sEntregaAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEntregaAddr1.Size = New System.Drawing.Size(268, 22)
        Me.sEntregaAddr1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Address"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "City"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(51, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 24)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Country"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(51, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 24)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Postal Code"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.btnRegion)
        Me.UltraTabPageControl3.Controls.Add(Me.sRegion)
        Me.UltraTabPageControl3.Controls.Add(Me.btnDept)
        Me.UltraTabPageControl3.Controls.Add(Me.Label41)
        Me.UltraTabPageControl3.Controls.Add(Me.sDept)
        Me.UltraTabPageControl3.Controls.Add(Me.Label35)
        Me.UltraTabPageControl3.Controls.Add(Me.sGroup)
        Me.UltraTabPageControl3.Controls.Add(Me.Label30)
        Me.UltraTabPageControl3.Controls.Add(Me.sNotes)
        Me.UltraTabPageControl3.Controls.Add(Me.Label17)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(580, 325)
        '
        'btnRegion
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnRegion.Appearance = Appearance13
        Me.btnRegion.Location = New System.Drawing.Point(336, 82)
        Me.btnRegion.Name = "btnRegion"
        Me.btnRegion.Size = New System.Drawing.Size(24, 24)
        Me.btnRegion.TabIndex = 31
        Me.btnRegion.TabStop = False
        Me.btnRegion.Text = "?"
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(244, 84)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(88, 21)
        Me.sRegion.TabIndex = 30
        '
        'btnDept
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnDept.Appearance = Appearance2
        Me.btnDept.Location = New System.Drawing.Point(336, 26)
        Me.btnDept.Name = "btnDept"
        Me.btnDept.Size = New System.Drawing.Size(24, 24)
        Me.btnDept.TabIndex = 29
        Me.btnDept.TabStop = False
        Me.btnDept.Text = "?"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(148, 79)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 24)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Region"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(244, 28)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(88, 21)
        Me.sDept.TabIndex = 2
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(148, 27)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(87, 22)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Department"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sGroup
        '
        Me.sGroup.Location = New System.Drawing.Point(244, 56)
        Me.sGroup.Name = "sGroup"
        Me.sGroup.OcxState = CType(resources.GetObject("sGroup.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGroup.Size = New System.Drawing.Size(48, 22)
        Me.sGroup.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(148, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(87, 22)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Group"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(48, 212)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(449, 105)
        Me.sNotes.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(48, 195)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(200, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Remarks for Internal use only"
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(164, 48)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(355, 22)
        Me.sContact.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(68, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 22)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Contact"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(68, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 22)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Delivered To"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocDecarg
        '
        Me.sLocDecarg.Location = New System.Drawing.Point(164, 216)
        Me.sLocDecarg.Name = "sLocDecarg"
        Me.sLocDecarg.OcxState = CType(resources.GetObject("sLocDecarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocDecarg.Size = New System.Drawing.Size(268, 22)
        Me.sLocDecarg.TabIndex = 8
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Default
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.UltraTabControl1)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage2
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Box_Closed
        HeaderImage3.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage3
        Me.NicePanel2.HeaderText = "New Document"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(3, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(600, 408)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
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
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Default
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 0
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 48)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(584, 348)
        Me.UltraTabControl1.TabIndex = 0
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance6.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab1.Appearance = Appearance6
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Document Header"
        Appearance7.BackColor = System.Drawing.Color.LavenderBlush
        Appearance7.BackColor2 = System.Drawing.Color.LavenderBlush
        UltraTab2.Appearance = Appearance7
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Delivery Addresses"
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraTab3.Appearance = Appearance8
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Miscellaneous"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(580, 325)
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Default
        ContainerImage2.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage2
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Label39)
        Me.NicePanel3.Controls.Add(Me.sCargHr)
        Me.NicePanel3.Controls.Add(Me.Label36)
        Me.NicePanel3.Controls.Add(Me.sLocCarga)
        Me.NicePanel3.Controls.Add(Me.sTransp)
        Me.NicePanel3.Controls.Add(Me.Label19)
        Me.NicePanel3.Controls.Add(Me.sCargDt)
        Me.NicePanel3.Controls.Add(Me.Label37)
        Me.NicePanel3.Controls.Add(Me.sLocDecarg)
        Me.NicePanel3.Controls.Add(Me.Label38)
        Me.NicePanel3.Controls.Add(Me.sComm3)
        Me.NicePanel3.Controls.Add(Me.sComm2)
        Me.NicePanel3.Controls.Add(Me.sComm1)
        Me.NicePanel3.Controls.Add(Me.sContact)
        Me.NicePanel3.Controls.Add(Me.Label27)
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage4
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.Box_1
        HeaderImage5.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage5
        Me.NicePanel3.HeaderText = "Miscellaneous"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(3, 416)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(600, 259)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded_Rectangle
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
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Default
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 1
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(68, 79)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(91, 22)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Remarks"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCargHr
        '
        Me.sCargHr.Location = New System.Drawing.Point(260, 192)
        Me.sCargHr.Name = "sCargHr"
        Me.sCargHr.OcxState = CType(resources.GetObject("sCargHr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargHr.Size = New System.Drawing.Size(56, 22)
        Me.sCargHr.TabIndex = 7
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(68, 144)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(91, 22)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "Form of Delivery"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocCarga
        '
        Me.sLocCarga.Location = New System.Drawing.Point(164, 168)
        Me.sLocCarga.Name = "sLocCarga"
        Me.sLocCarga.OcxState = CType(resources.GetObject("sLocCarga.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocCarga.Size = New System.Drawing.Size(268, 22)
        Me.sLocCarga.TabIndex = 5
        '
        'sTransp
        '
        Me.sTransp.Location = New System.Drawing.Point(164, 144)
        Me.sTransp.Name = "sTransp"
        Me.sTransp.OcxState = CType(resources.GetObject("sTransp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTransp.Size = New System.Drawing.Size(106, 22)
        Me.sTransp.TabIndex = 4
        '
        'sCargDt
        '
        Me.sCargDt.Location = New System.Drawing.Point(164, 192)
        Me.sCargDt.Name = "sCargDt"
        Me.sCargDt.OcxState = CType(resources.GetObject("sCargDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargDt.Size = New System.Drawing.Size(88, 22)
        Me.sCargDt.TabIndex = 6
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(68, 168)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 22)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "Delivered From"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(68, 192)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 22)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Date/time"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sComm3
        '
        Me.sComm3.Location = New System.Drawing.Point(164, 116)
        Me.sComm3.Name = "sComm3"
        Me.sComm3.OcxState = CType(resources.GetObject("sComm3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm3.Size = New System.Drawing.Size(355, 22)
        Me.sComm3.TabIndex = 3
        '
        'sComm2
        '
        Me.sComm2.Location = New System.Drawing.Point(164, 96)
        Me.sComm2.Name = "sComm2"
        Me.sComm2.OcxState = CType(resources.GetObject("sComm2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm2.Size = New System.Drawing.Size(355, 22)
        Me.sComm2.TabIndex = 2
        '
        'sComm1
        '
        Me.sComm1.Location = New System.Drawing.Point(164, 76)
        Me.sComm1.Name = "sComm1"
        Me.sComm1.OcxState = CType(resources.GetObject("sComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sComm1.Size = New System.Drawing.Size(355, 22)
        Me.sComm1.TabIndex = 1
        '
        'sMovel
        '
        Me.sMovel.Location = New System.Drawing.Point(104, 299)
        Me.sMovel.Name = "sMovel"
        Me.sMovel.OcxState = CType(resources.GetObject("sMovel.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMovel.Size = New System.Drawing.Size(268, 22)
        Me.sMovel.TabIndex = 9
        '
        'lblCliCountry
        '
        Me.lblCliCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCountry.Location = New System.Drawing.Point(16, 184)
        Me.lblCliCountry.Name = "lblCliCountry"
        Me.lblCliCountry.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCountry.TabIndex = 23
        Me.lblCliCountry.Text = "Country"
        Me.lblCliCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliCity
        '
        Me.lblCliCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliCity.Location = New System.Drawing.Point(16, 136)
        Me.lblCliCity.Name = "lblCliCity"
        Me.lblCliCity.Size = New System.Drawing.Size(80, 24)
        Me.lblCliCity.TabIndex = 21
        Me.lblCliCity.Text = "City"
        Me.lblCliCity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFax
        '
        Me.sFax.Location = New System.Drawing.Point(104, 323)
        Me.sFax.Name = "sFax"
        Me.sFax.OcxState = CType(resources.GetObject("sFax.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFax.Size = New System.Drawing.Size(268, 22)
        Me.sFax.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Address"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Telephone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmail
        '
        Me.sEmail.Location = New System.Drawing.Point(104, 347)
        Me.sEmail.Name = "sEmail"
        Me.sEmail.OcxState = CType(resources.GetObject("sEmail.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEmail.Size = New System.Drawing.Size(268, 22)
        Me.sEmail.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 347)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Email"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 299)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Mobile"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sName
        '
        Me.sName.Location = New System.Drawing.Point(104, 56)
        Me.sName.Name = "sName"
        Me.sName.OcxState = CType(resources.GetObject("sName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sName.Size = New System.Drawing.Size(268, 22)
        Me.sName.TabIndex = 0
        '
        'sPostal
        '
        Me.sPostal.Location = New System.Drawing.Point(104, 160)
        Me.sPostal.Name = "sPostal"
        Me.sPostal.OcxState = CType(resources.GetObject("sPostal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPostal.Size = New System.Drawing.Size(72, 22)
        Me.sPostal.TabIndex = 4
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(104, 88)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(268, 22)
        Me.sAddr1.TabIndex = 1
        '
        'sPtlNm
        '
        Me.sPtlNm.Location = New System.Drawing.Point(184, 160)
        Me.sPtlNm.Name = "sPtlNm"
        Me.sPtlNm.OcxState = CType(resources.GetObject("sPtlNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPtlNm.Size = New System.Drawing.Size(188, 22)
        Me.sPtlNm.TabIndex = 5
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(104, 112)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(268, 22)
        Me.sAddr2.TabIndex = 2
        '
        'sCity
        '
        Me.sCity.Location = New System.Drawing.Point(104, 136)
        Me.sCity.Name = "sCity"
        Me.sCity.OcxState = CType(resources.GetObject("sCity.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCity.Size = New System.Drawing.Size(268, 22)
        Me.sCity.TabIndex = 3
        '
        'lblCliPostal
        '
        Me.lblCliPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliPostal.Location = New System.Drawing.Point(16, 160)
        Me.lblCliPostal.Name = "lblCliPostal"
        Me.lblCliPostal.Size = New System.Drawing.Size(80, 24)
        Me.lblCliPostal.TabIndex = 22
        Me.lblCliPostal.Text = "Postal Code"
        Me.lblCliPostal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCountry
        '
        Me.sCountry.Location = New System.Drawing.Point(104, 184)
        Me.sCountry.Name = "sCountry"
        Me.sCountry.OcxState = CType(resources.GetObject("sCountry.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCountry.Size = New System.Drawing.Size(268, 22)
        Me.sCountry.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 323)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Fax"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContrib
        '
        Me.lblContrib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrib.Location = New System.Drawing.Point(16, 216)
        Me.lblContrib.Name = "lblContrib"
        Me.lblContrib.Size = New System.Drawing.Size(80, 24)
        Me.lblContrib.TabIndex = 24
        Me.lblContrib.Text = "VAT Number"
        Me.lblContrib.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSin
        '
        Me.sSin.Location = New System.Drawing.Point(104, 216)
        Me.sSin.Name = "sSin"
        Me.sSin.OcxState = CType(resources.GetObject("sSin.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSin.Size = New System.Drawing.Size(128, 22)
        Me.sSin.TabIndex = 7
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(104, 275)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(268, 22)
        Me.sPhone.TabIndex = 8
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 375)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Plafond"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCancel.Appearance = Appearance4
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(164, 584)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        '
        'sPlafond
        '
        Me.sPlafond.Location = New System.Drawing.Point(104, 375)
        Me.sPlafond.Name = "sPlafond"
        Me.sPlafond.OcxState = CType(resources.GetObject("sPlafond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafond.Size = New System.Drawing.Size(88, 22)
        Me.sPlafond.TabIndex = 12
        '
        'btnSave
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(276, 584)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Proceed"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 430)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 24)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "Remarks"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCliObs
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextHAlignAsString = "Right"
        Me.btnCliObs.Appearance = Appearance1
        Me.btnCliObs.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCliObs.Location = New System.Drawing.Point(52, 584)
        Me.btnCliObs.Name = "btnCliObs"
        Me.btnCliObs.Size = New System.Drawing.Size(96, 44)
        Me.btnCliObs.TabIndex = 16
        Me.btnCliObs.Text = "Cli Info"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 400)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 24)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Extra Plafond"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPlafInt
        '
        Me.sPlafInt.Location = New System.Drawing.Point(104, 400)
        Me.sPlafInt.Name = "sPlafInt"
        Me.sPlafInt.OcxState = CType(resources.GetObject("sPlafInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPlafInt.Size = New System.Drawing.Size(88, 22)
        Me.sPlafInt.TabIndex = 13
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Default
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label18)
        Me.NicePanel1.Controls.Add(Me.sReg)
        Me.NicePanel1.Controls.Add(Me.lblRegistration)
        Me.NicePanel1.Controls.Add(Me.btnSaveCli)
        Me.NicePanel1.Controls.Add(Me.sNotesCli)
        Me.NicePanel1.Controls.Add(Me.sPlafInt)
        Me.NicePanel1.Controls.Add(Me.Label25)
        Me.NicePanel1.Controls.Add(Me.btnCliObs)
        Me.NicePanel1.Controls.Add(Me.Label26)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.sPlafond)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.Label23)
        Me.NicePanel1.Controls.Add(Me.sPhone)
        Me.NicePanel1.Controls.Add(Me.sSin)
        Me.NicePanel1.Controls.Add(Me.lblContrib)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sCountry)
        Me.NicePanel1.Controls.Add(Me.lblCliPostal)
        Me.NicePanel1.Controls.Add(Me.sCity)
        Me.NicePanel1.Controls.Add(Me.sAddr2)
        Me.NicePanel1.Controls.Add(Me.sPtlNm)
        Me.NicePanel1.Controls.Add(Me.sAddr1)
        Me.NicePanel1.Controls.Add(Me.sPostal)
        Me.NicePanel1.Controls.Add(Me.sName)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sEmail)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sFax)
        Me.NicePanel1.Controls.Add(Me.lblCliCity)
        Me.NicePanel1.Controls.Add(Me.lblCliCountry)
        Me.NicePanel1.Controls.Add(Me.sMovel)
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage6
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.Cash
        HeaderImage7.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage7
        Me.NicePanel1.HeaderText = "Client Info"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(608, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(392, 670)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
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
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Default
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 2
        '
        'sReg
        '
        Me.sReg.Location = New System.Drawing.Point(104, 240)
        Me.sReg.Name = "sReg"
        Me.sReg.OcxState = CType(resources.GetObject("sReg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReg.Size = New System.Drawing.Size(128, 22)
        Me.sReg.TabIndex = 32
        '
        'lblRegistration
        '
        Me.lblRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistration.Location = New System.Drawing.Point(16, 240)
        Me.lblRegistration.Name = "lblRegistration"
        Me.lblRegistration.Size = New System.Drawing.Size(80, 24)
        Me.lblRegistration.TabIndex = 33
        Me.lblRegistration.Text = "Registration"
        Me.lblRegistration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSaveCli
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Left
        Appearance5.TextHAlignAsString = "Right"
        Me.btnSaveCli.Appearance = Appearance5
        Me.btnSaveCli.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnSaveCli.Location = New System.Drawing.Point(257, 376)
        Me.btnSaveCli.Name = "btnSaveCli"
        Me.btnSaveCli.Size = New System.Drawing.Size(112, 40)
        Me.btnSaveCli.TabIndex = 15
        Me.btnSaveCli.Text = "Update Client "
        '
        'sNotesCli
        '
        Me.sNotesCli.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotesCli.Location = New System.Drawing.Point(104, 428)
        Me.sNotesCli.MaxLength = 4096
        Me.sNotesCli.Multiline = True
        Me.sNotesCli.Name = "sNotesCli"
        Me.sNotesCli.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotesCli.Size = New System.Drawing.Size(267, 123)
        Me.sNotesCli.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(311, 644)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "PCF110"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pcf110
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1005, 676)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "pcf110"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet "
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMotivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDownX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.sEntregaLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEntregaAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocCarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sComm3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sComm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sComm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMovel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPtlNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPlafInt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sReg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotesCli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
