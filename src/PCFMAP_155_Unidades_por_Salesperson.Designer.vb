<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_155_Unidades_por_Salesperson
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_155_Unidades_por_Salesperson))
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lDocTypes = New System.Windows.Forms.GroupBox
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.sReportNm = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.sFam = New AxPOWEREDITLib.AxPowerEdit
        Me.lblVend = New System.Windows.Forms.Label
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lStatus = New System.Windows.Forms.GroupBox
        Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Gauge2 = New Dundas.Gauges.WinControl.GaugeContainer
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sReportNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(3, 3)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(856, 48)
        Me.UltraLabel1.TabIndex = 336
        Me.UltraLabel1.Text = "Comissions by Unit (Pelrolio report)"
        '
        'sNC
        '
        Me.sNC.Location = New System.Drawing.Point(25, 40)
        Me.sNC.Name = "sNC"
        Me.sNC.Size = New System.Drawing.Size(152, 32)
        Me.sNC.TabIndex = 2
        Me.sNC.Text = "Credit Notes"
        '
        'sInv
        '
        Me.sInv.Location = New System.Drawing.Point(25, 16)
        Me.sInv.Name = "sInv"
        Me.sInv.Size = New System.Drawing.Size(152, 32)
        Me.sInv.TabIndex = 0
        Me.sInv.Text = "Invoices"
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(35, 145)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 83)
        Me.lDocTypes.TabIndex = 241
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(237, 67)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 240
        Me.lFrom2.Text = "and"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(110, 294)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 22)
        Me.Label6.TabIndex = 270
        Me.Label6.Text = "Map Name"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sReportNm
        '
        Me.sReportNm.Location = New System.Drawing.Point(102, 318)
        Me.sReportNm.Name = "sReportNm"
        Me.sReportNm.OcxState = CType(resources.GetObject("sReportNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sReportNm.Size = New System.Drawing.Size(341, 22)
        Me.sReportNm.TabIndex = 269
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(39, 67)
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
        Me.sDateTo.Location = New System.Drawing.Point(269, 67)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(88, 21)
        Me.sDateTo.TabIndex = 238
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(141, 67)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(88, 21)
        Me.sDateFrom.TabIndex = 237
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage2
        Me.NicePanel1.FooterText = "PCFMAP_155"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage1
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(3, 59)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 448)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle2.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle1.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle1
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 337
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 251)
        Me.Label3.TabIndex = 0
        '
        'btnPrint
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnPrint.Appearance = Appearance6
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(51, 319)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnCancel.Appearance = Appearance5
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(51, 367)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 253
        Me.btnCancel.Text = "Return"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(219, 83)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(568, 424)
        Me.TabControl1.TabIndex = 334
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.sFam)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.sReportNm)
        Me.TabPage1.Controls.Add(Me.lblVend)
        Me.TabPage1.Controls.Add(Me.sVend)
        Me.TabPage1.Controls.Add(Me.lStatus)
        Me.TabPage1.Controls.Add(Me.lDocTypes)
        Me.TabPage1.Controls.Add(Me.lFrom2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.sDateTo)
        Me.TabPage1.Controls.Add(Me.sDateFrom)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(560, 398)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Filter"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(39, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 21)
        Me.Label1.TabIndex = 272
        Me.Label1.Text = "Product Families"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFam
        '
        Me.sFam.Location = New System.Drawing.Point(141, 93)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(163, 22)
        Me.sFam.TabIndex = 271
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(39, 43)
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
        Me.sVend.Location = New System.Drawing.Point(141, 43)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 249
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sClosed)
        Me.lStatus.Controls.Add(Me.sPend)
        Me.lStatus.Location = New System.Drawing.Point(247, 145)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 83)
        Me.lStatus.TabIndex = 242
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Status"
        '
        'sClosed
        '
        Me.sClosed.Location = New System.Drawing.Point(22, 40)
        Me.sClosed.Name = "sClosed"
        Me.sClosed.Size = New System.Drawing.Size(152, 32)
        Me.sClosed.TabIndex = 2
        Me.sClosed.Text = "Closed"
        '
        'sPend
        '
        Me.sPend.Location = New System.Drawing.Point(22, 16)
        Me.sPend.Name = "sPend"
        Me.sPend.Size = New System.Drawing.Size(152, 32)
        Me.sPend.TabIndex = 1
        Me.sPend.Text = "Pending"
        '
        'Gauge2
        '
        Me.Gauge2.BackColor = System.Drawing.Color.Transparent
        Me.Gauge2.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge2.BackFrame.FrameStyle = CType(0, Dundas.Gauges.WinControl.BackFrameStyle)
        Me.Gauge2.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        LinearGauge1.BackFrame.FrameStyle = CType(2, Dundas.Gauges.WinControl.BackFrameStyle)
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = CType(1, Dundas.Gauges.WinControl.GaugeOrientation)
        LinearPointer1.Name = "Default"
        LinearPointer1.Placement = CType(2, Dundas.Gauges.WinControl.Placement)
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Type = CType(2, Dundas.Gauges.WinControl.LinearPointerType)
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Name = "Default"
        LinearScale1.TickMarksOnTop = True
        LinearScale1.Width = 0.0!
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge2.LinearGauges.Add(LinearGauge1)
        Me.Gauge2.Location = New System.Drawing.Point(795, 99)
        Me.Gauge2.Name = "Gauge2"
        Me.Gauge2.Size = New System.Drawing.Size(64, 408)
        Me.Gauge2.TabIndex = 335
        InputValue1.Name = "Default"
        Me.Gauge2.Values.Add(InputValue1)
        '
        'PCFMAP_155_Unidades_por_Salesperson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 511)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Gauge2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "PCFMAP_155_Unidades_por_Salesperson"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.TopMost = True
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sReportNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sReportNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Gauge2 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sFam As AxPOWEREDITLib.AxPowerEdit
End Class
