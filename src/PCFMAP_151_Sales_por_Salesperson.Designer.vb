<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_151_Sales_por_Salesperson
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_151_Sales_por_Salesperson))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim CircularGauge1 As Dundas.Gauges.WinControl.CircularGauge = New Dundas.Gauges.WinControl.CircularGauge()
        Dim CircularPointer1 As Dundas.Gauges.WinControl.CircularPointer = New Dundas.Gauges.WinControl.CircularPointer()
        Dim CircularRange1 As Dundas.Gauges.WinControl.CircularRange = New Dundas.Gauges.WinControl.CircularRange()
        Dim CircularScale1 As Dundas.Gauges.WinControl.CircularScale = New Dundas.Gauges.WinControl.CircularScale()
        Dim NumericIndicator1 As Dundas.Gauges.WinControl.NumericIndicator = New Dundas.Gauges.WinControl.NumericIndicator()
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge()
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer()
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale()
        Dim InputValue2 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.sLimiteDias = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Gauge1 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.sCliCode = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblVend = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lMapType = New System.Windows.Forms.GroupBox()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.lStatus = New System.Windows.Forms.GroupBox()
        Me.sCancelled = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sStatusX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sOpen = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lDocTypes = New System.Windows.Forms.GroupBox()
        Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lCli = New System.Windows.Forms.Label()
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sReportNm = New AxPOWEREDITLib.AxPowerEdit()
        CType(Me.sLimiteDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sReportNm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Me.btnCancel.Appearance = Appearance5
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(53, 359)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 253
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance6.Image = resources.GetObject("Appearance6.Image")
        Me.btnPrint.Appearance = Appearance6
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(53, 311)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Print"
        '
        'sLimiteDias
        '
        Me.sLimiteDias.BackColor = System.Drawing.Color.Transparent
        Me.sLimiteDias.BackColorInternal = System.Drawing.Color.Transparent
        Me.sLimiteDias.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "All"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Up to 90 days"
        ValueListItem3.DataValue = "ValueListItem1"
        ValueListItem3.DisplayText = "Up to 120 days"
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "Over 120 days"
        Me.sLimiteDias.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.sLimiteDias.ItemSpacingHorizontal = 40
        Me.sLimiteDias.ItemSpacingVertical = 6
        Me.sLimiteDias.Location = New System.Drawing.Point(620, 76)
        Me.sLimiteDias.Name = "sLimiteDias"
        Me.sLimiteDias.Size = New System.Drawing.Size(144, 96)
        Me.sLimiteDias.TabIndex = 254
        '
        'Gauge1
        '
        Me.Gauge1.BackColor = System.Drawing.Color.Transparent
        Me.Gauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.Gauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        CircularGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Circular
        CircularGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edge
        CircularGauge1.Location.X = 0.0!
        CircularGauge1.Location.Y = 0.0!
        CircularGauge1.Name = "Default"
        CircularGauge1.PivotPoint.X = 50.0!
        CircularGauge1.PivotPoint.Y = 50.0!
        CircularPointer1.Name = "Default"
        CircularGauge1.Pointers.Add(CircularPointer1)
        CircularRange1.EndWidth = 20.0!
        CircularRange1.Name = "MaxLimit"
        CircularRange1.StartWidth = 5.0!
        CircularGauge1.Ranges.Add(CircularRange1)
        CircularScale1.Name = "Default"
        CircularScale1.Radius = 36.0!
        CircularScale1.StartAngle = 60.0!
        CircularScale1.SweepAngle = 240.0!
        CircularGauge1.Scales.Add(CircularScale1)
        CircularGauge1.Size.Height = 100.0!
        CircularGauge1.Size.Width = 100.0!
        Me.Gauge1.CircularGauges.Add(CircularGauge1)
        Me.Gauge1.InternalBackgroundPaint = False
        Me.Gauge1.Location = New System.Drawing.Point(392, 192)
        Me.Gauge1.Name = "Gauge1"
        NumericIndicator1.LedDimColor = System.Drawing.Color.Empty
        NumericIndicator1.Location.X = 30.0!
        NumericIndicator1.Location.Y = 72.0!
        NumericIndicator1.Name = "NumericIndicator1"
        NumericIndicator1.Parent = "Default"
        NumericIndicator1.Size.Height = 10.0!
        NumericIndicator1.Size.Width = 40.0!
        NumericIndicator1.Value = 46.28
        Me.Gauge1.NumericIndicators.Add(NumericIndicator1)
        Me.Gauge1.Size = New System.Drawing.Size(160, 136)
        Me.Gauge1.TabIndex = 253
        InputValue1.Name = "Default"
        Me.Gauge1.Values.Add(InputValue1)
        '
        'sCliCode
        '
        Me.sCliCode.CausesValidation = False
        Me.sCliCode.DataSource = Nothing
        Me.sCliCode.Location = New System.Drawing.Point(356, 84)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(92, 21)
        Me.sCliCode.TabIndex = 251
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(252, 108)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(96, 22)
        Me.lblVend.TabIndex = 250
        Me.lblVend.Text = "Salesperson"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(356, 108)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(92, 21)
        Me.sVend.TabIndex = 249
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(248, 392)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(456, 56)
        Me.lMapType.TabIndex = 248
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Map Type"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem5.DataValue = "ValueListItem0"
        ValueListItem5.DisplayText = "Based on Sales"
        ValueListItem6.DataValue = "ValueListItem1"
        ValueListItem6.DisplayText = "Besed on Receivals"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6})
        Me.sMapType.ItemSpacingHorizontal = 40
        Me.sMapType.ItemSpacingVertical = 6
        Me.sMapType.Location = New System.Drawing.Point(72, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(288, 24)
        Me.sMapType.TabIndex = 0
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sCancelled)
        Me.lStatus.Controls.Add(Me.sStatusX)
        Me.lStatus.Controls.Add(Me.sClosed)
        Me.lStatus.Controls.Add(Me.sPend)
        Me.lStatus.Controls.Add(Me.sOpen)
        Me.lStatus.Location = New System.Drawing.Point(508, 172)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 160)
        Me.lStatus.TabIndex = 242
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Status"
        '
        'sCancelled
        '
        Me.sCancelled.Location = New System.Drawing.Point(24, 112)
        Me.sCancelled.Name = "sCancelled"
        Me.sCancelled.Size = New System.Drawing.Size(152, 32)
        Me.sCancelled.TabIndex = 4
        Me.sCancelled.Text = "Cancelled"
        '
        'sStatusX
        '
        Me.sStatusX.Location = New System.Drawing.Point(24, 88)
        Me.sStatusX.Name = "sStatusX"
        Me.sStatusX.Size = New System.Drawing.Size(152, 32)
        Me.sStatusX.TabIndex = 3
        Me.sStatusX.Text = "Written Off"
        '
        'sClosed
        '
        Me.sClosed.Location = New System.Drawing.Point(24, 64)
        Me.sClosed.Name = "sClosed"
        Me.sClosed.Size = New System.Drawing.Size(152, 32)
        Me.sClosed.TabIndex = 2
        Me.sClosed.Text = "Closed"
        '
        'sPend
        '
        Me.sPend.Location = New System.Drawing.Point(24, 40)
        Me.sPend.Name = "sPend"
        Me.sPend.Size = New System.Drawing.Size(152, 32)
        Me.sPend.TabIndex = 1
        Me.sPend.Text = "Pending"
        '
        'sOpen
        '
        Me.sOpen.Location = New System.Drawing.Point(24, 16)
        Me.sOpen.Name = "sOpen"
        Me.sOpen.Size = New System.Drawing.Size(152, 32)
        Me.sOpen.TabIndex = 0
        Me.sOpen.Text = "Open"
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC_VD)
        Me.lDocTypes.Controls.Add(Me.sVD)
        Me.lDocTypes.Controls.Add(Me.sND)
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(244, 172)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 160)
        Me.lDocTypes.TabIndex = 241
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'sNC_VD
        '
        Me.sNC_VD.Location = New System.Drawing.Point(24, 120)
        Me.sNC_VD.Name = "sNC_VD"
        Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
        Me.sNC_VD.TabIndex = 8
        Me.sNC_VD.Text = "Cash Sales Credits"
        '
        'sVD
        '
        Me.sVD.Location = New System.Drawing.Point(24, 88)
        Me.sVD.Name = "sVD"
        Me.sVD.Size = New System.Drawing.Size(152, 32)
        Me.sVD.TabIndex = 4
        Me.sVD.Text = "Cash Sales"
        '
        'sND
        '
        Me.sND.Location = New System.Drawing.Point(24, 64)
        Me.sND.Name = "sND"
        Me.sND.Size = New System.Drawing.Size(152, 32)
        Me.sND.TabIndex = 3
        Me.sND.Text = "Debit Notes"
        '
        'sNC
        '
        Me.sNC.Location = New System.Drawing.Point(24, 40)
        Me.sNC.Name = "sNC"
        Me.sNC.Size = New System.Drawing.Size(152, 32)
        Me.sNC.TabIndex = 2
        Me.sNC.Text = "Credit Notes"
        '
        'sInv
        '
        Me.sInv.Location = New System.Drawing.Point(24, 16)
        Me.sInv.Name = "sInv"
        Me.sInv.Size = New System.Drawing.Size(152, 32)
        Me.sInv.TabIndex = 0
        Me.sInv.Text = "Invoices"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(452, 132)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 240
        Me.lFrom2.Text = "and"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(252, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 21)
        Me.Label2.TabIndex = 239
        Me.Label2.Text = "Between"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(484, 132)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(88, 21)
        Me.sDateTo.TabIndex = 238
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(356, 132)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(88, 21)
        Me.sDateFrom.TabIndex = 237
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(252, 84)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(96, 21)
        Me.lCli.TabIndex = 231
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        Me.Gauge2.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.FrameShape = Dundas.Gauges.WinControl.BackFrameShape.Rectangular
        LinearGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edge
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = CType(1, Dundas.Gauges.WinControl.GaugeOrientation)
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = Dundas.Gauges.WinControl.LinearPointerType.Thermometer
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0.0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(780, 76)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(64, 408)
        Me.Gauge2.TabIndex = 259
        InputValue2.Name = "Default"
        Me.Gauge2.Values.Add(InputValue2)
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_151"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 64)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 448)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 333
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 239)
        Me.Label3.TabIndex = 0
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(856, 48)
        Me.UltraLabel1.TabIndex = 332
        Me.UltraLabel1.Text = "Sales by Salesperson"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(332, 344)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 22)
        Me.Label6.TabIndex = 272
        Me.Label6.Text = "Report Title"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReportNm
        '
        Me.sReportNm.Location = New System.Drawing.Point(332, 368)
        Me.sReportNm.Name = "sReportNm"
        Me.sReportNm.OcxState = CType(resources.GetObject("sReportNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReportNm.Size = New System.Drawing.Size(336, 22)
        Me.sReportNm.TabIndex = 271
        '
        'PCFMAP_151_Sales_por_Salesperson
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.ClientSize = New System.Drawing.Size(878, 522)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.sReportNm)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.sLimiteDias)
        Me.Controls.Add(Me.Gauge1)
        Me.Controls.Add(Me.Gauge2)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.lblVend)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.sVend)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lMapType)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.lFrom2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_151_Sales_por_Salesperson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sLimiteDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sReportNm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sStatusX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOpen As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCliCode As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Gauge1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents sLimiteDias As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCancelled As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sReportNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
