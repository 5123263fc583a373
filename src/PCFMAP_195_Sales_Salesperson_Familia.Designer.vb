<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_195_Sales_Salesperson_Familia
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCancelled As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_195_Sales_Salesperson_Familia))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.sExclude = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lExclude = New System.Windows.Forms.Label()
        Me.lDocTypes = New System.Windows.Forms.GroupBox()
        Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sGR = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lStatus = New System.Windows.Forms.GroupBox()
        Me.sCancelled = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sStatusX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sOpen = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lVend2 = New System.Windows.Forms.Label()
        Me.lFam2 = New System.Windows.Forms.Label()
        Me.lMapType = New System.Windows.Forms.GroupBox()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.lVend1 = New System.Windows.Forms.Label()
        Me.lFam1 = New System.Windows.Forms.Label()
        Me.sSummary = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sFamFrom = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sFamTo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sVendFrom = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sVendTo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(48, 332)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(48, 284)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(296, 440)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(480, 24)
        Me.UltraProgressBar1.TabIndex = 185
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'sExclude
        '
        Me.sExclude.AcceptsReturn = True
        Me.sExclude.Location = New System.Drawing.Point(240, 184)
        Me.sExclude.Multiline = True
        Me.sExclude.Name = "sExclude"
        Me.sExclude.Size = New System.Drawing.Size(153, 192)
        Me.sExclude.TabIndex = 7
        '
        'lExclude
        '
        Me.lExclude.BackColor = System.Drawing.Color.Transparent
        Me.lExclude.Location = New System.Drawing.Point(240, 168)
        Me.lExclude.Name = "lExclude"
        Me.lExclude.Size = New System.Drawing.Size(153, 13)
        Me.lExclude.TabIndex = 210
        Me.lExclude.Text = "Exlude these Families"
        Me.lExclude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC_VD)
        Me.lDocTypes.Controls.Add(Me.sND)
        Me.lDocTypes.Controls.Add(Me.sVD)
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sGR)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(405, 168)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 176)
        Me.lDocTypes.TabIndex = 209
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'sNC_VD
        '
        Me.sNC_VD.Location = New System.Drawing.Point(24, 144)
        Me.sNC_VD.Name = "sNC_VD"
        Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
        Me.sNC_VD.TabIndex = 9
        Me.sNC_VD.Text = "Cash Sales Credits"
        '
        'sND
        '
        Me.sND.Location = New System.Drawing.Point(24, 88)
        Me.sND.Name = "sND"
        Me.sND.Size = New System.Drawing.Size(152, 32)
        Me.sND.TabIndex = 3
        Me.sND.Text = "Debit Notes"
        '
        'sVD
        '
        Me.sVD.Location = New System.Drawing.Point(24, 112)
        Me.sVD.Name = "sVD"
        Me.sVD.Size = New System.Drawing.Size(152, 32)
        Me.sVD.TabIndex = 4
        Me.sVD.Text = "Cash Sales"
        '
        'sNC
        '
        Me.sNC.Location = New System.Drawing.Point(24, 64)
        Me.sNC.Name = "sNC"
        Me.sNC.Size = New System.Drawing.Size(152, 32)
        Me.sNC.TabIndex = 2
        Me.sNC.Text = "Credit Notes"
        '
        'sGR
        '
        Me.sGR.Location = New System.Drawing.Point(24, 40)
        Me.sGR.Name = "sGR"
        Me.sGR.Size = New System.Drawing.Size(152, 32)
        Me.sGR.TabIndex = 1
        Me.sGR.Text = "Shipping Documents"
        '
        'sInv
        '
        Me.sInv.Location = New System.Drawing.Point(24, 16)
        Me.sInv.Name = "sInv"
        Me.sInv.Size = New System.Drawing.Size(152, 32)
        Me.sInv.TabIndex = 0
        Me.sInv.Text = "Invoices"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sCancelled)
        Me.lStatus.Controls.Add(Me.sStatusX)
        Me.lStatus.Controls.Add(Me.sClosed)
        Me.lStatus.Controls.Add(Me.sPend)
        Me.lStatus.Controls.Add(Me.sOpen)
        Me.lStatus.Location = New System.Drawing.Point(636, 168)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 160)
        Me.lStatus.TabIndex = 208
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Status"
        '
        'sCancelled
        '
        Me.sCancelled.Location = New System.Drawing.Point(24, 112)
        Me.sCancelled.Name = "sCancelled"
        Me.sCancelled.Size = New System.Drawing.Size(152, 32)
        Me.sCancelled.TabIndex = 4
        Me.sCancelled.Text = "Cancelled (Stat D)"
        '
        'sStatusX
        '
        Me.sStatusX.Location = New System.Drawing.Point(24, 88)
        Me.sStatusX.Name = "sStatusX"
        Me.sStatusX.Size = New System.Drawing.Size(152, 32)
        Me.sStatusX.TabIndex = 3
        Me.sStatusX.Text = "Write Offs (Stat X)"
        '
        'sClosed
        '
        Me.sClosed.Location = New System.Drawing.Point(24, 64)
        Me.sClosed.Name = "sClosed"
        Me.sClosed.Size = New System.Drawing.Size(152, 32)
        Me.sClosed.TabIndex = 2
        Me.sClosed.Text = "Closed (Stat C)"
        '
        'sPend
        '
        Me.sPend.Location = New System.Drawing.Point(24, 40)
        Me.sPend.Name = "sPend"
        Me.sPend.Size = New System.Drawing.Size(152, 32)
        Me.sPend.TabIndex = 1
        Me.sPend.Text = "Pending (Stat B)"
        '
        'sOpen
        '
        Me.sOpen.Location = New System.Drawing.Point(24, 16)
        Me.sOpen.Name = "sOpen"
        Me.sOpen.Size = New System.Drawing.Size(152, 32)
        Me.sOpen.TabIndex = 0
        Me.sOpen.Text = "Open (Stat A)"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(445, 129)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 207
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(240, 128)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(80, 21)
        Me.lFrom.TabIndex = 206
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(477, 129)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 5
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(320, 128)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 4
        '
        'lVend2
        '
        Me.lVend2.BackColor = System.Drawing.Color.Transparent
        Me.lVend2.Location = New System.Drawing.Point(445, 105)
        Me.lVend2.Name = "lVend2"
        Me.lVend2.Size = New System.Drawing.Size(32, 21)
        Me.lVend2.TabIndex = 202
        Me.lVend2.Text = "to"
        Me.lVend2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFam2
        '
        Me.lFam2.BackColor = System.Drawing.Color.Transparent
        Me.lFam2.Location = New System.Drawing.Point(445, 81)
        Me.lFam2.Name = "lFam2"
        Me.lFam2.Size = New System.Drawing.Size(32, 21)
        Me.lFam2.TabIndex = 200
        Me.lFam2.Text = "to"
        Me.lFam2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(636, 348)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(192, 72)
        Me.lMapType.TabIndex = 199
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Map Type"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = CType(1, Infragistics.Win.UIElementBorderStyle)
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "By Sales Volume"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "By Profit"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sMapType.ItemSpacingHorizontal = 40
        Me.sMapType.ItemSpacingVertical = 6
        Me.sMapType.Location = New System.Drawing.Point(24, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(152, 40)
        Me.sMapType.TabIndex = 0
        '
        'lVend1
        '
        Me.lVend1.BackColor = System.Drawing.Color.Transparent
        Me.lVend1.Location = New System.Drawing.Point(240, 104)
        Me.lVend1.Name = "lVend1"
        Me.lVend1.Size = New System.Drawing.Size(80, 21)
        Me.lVend1.TabIndex = 198
        Me.lVend1.Text = "Salesperson"
        Me.lVend1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFam1
        '
        Me.lFam1.BackColor = System.Drawing.Color.Transparent
        Me.lFam1.Location = New System.Drawing.Point(240, 80)
        Me.lFam1.Name = "lFam1"
        Me.lFam1.Size = New System.Drawing.Size(80, 21)
        Me.lFam1.TabIndex = 196
        Me.lFam1.Text = "Product Families"
        Me.lFam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSummary
        '
        Me.sSummary.Location = New System.Drawing.Point(448, 368)
        Me.sSummary.Name = "sSummary"
        Me.sSummary.Size = New System.Drawing.Size(112, 24)
        Me.sSummary.TabIndex = 6
        Me.sSummary.Text = "Information"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(296, 424)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 211
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'sFamFrom
        '
        Me.sFamFrom.CausesValidation = False
        Me.sFamFrom.DataSource = Nothing
        Me.sFamFrom.Location = New System.Drawing.Point(320, 80)
        Me.sFamFrom.Name = "sFamFrom"
        Me.sFamFrom.OcxState = CType(resources.GetObject("sFamFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamFrom.Size = New System.Drawing.Size(88, 21)
        Me.sFamFrom.TabIndex = 246
        '
        'sFamTo
        '
        Me.sFamTo.CausesValidation = False
        Me.sFamTo.DataSource = Nothing
        Me.sFamTo.Location = New System.Drawing.Point(477, 81)
        Me.sFamTo.Name = "sFamTo"
        Me.sFamTo.OcxState = CType(resources.GetObject("sFamTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamTo.Size = New System.Drawing.Size(88, 21)
        Me.sFamTo.TabIndex = 247
        '
        'sVendFrom
        '
        Me.sVendFrom.CausesValidation = False
        Me.sVendFrom.DataSource = Nothing
        Me.sVendFrom.Location = New System.Drawing.Point(320, 104)
        Me.sVendFrom.Name = "sVendFrom"
        Me.sVendFrom.OcxState = CType(resources.GetObject("sVendFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVendFrom.Size = New System.Drawing.Size(88, 21)
        Me.sVendFrom.TabIndex = 248
        '
        'sVendTo
        '
        Me.sVendTo.CausesValidation = False
        Me.sVendTo.DataSource = Nothing
        Me.sVendTo.Location = New System.Drawing.Point(477, 105)
        Me.sVendTo.Name = "sVendTo"
        Me.sVendTo.OcxState = CType(resources.GetObject("sVendTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVendTo.Size = New System.Drawing.Size(88, 21)
        Me.sVendTo.TabIndex = 249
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
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_195"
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
        Me.NicePanel1.Size = New System.Drawing.Size(216, 416)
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
        Me.NicePanel1.TabIndex = 335
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 216)
        Me.Label6.TabIndex = 0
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
        Me.UltraLabel1.Location = New System.Drawing.Point(4, 10)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(833, 48)
        Me.UltraLabel1.TabIndex = 334
        Me.UltraLabel1.Text = "Sales by Salesperson and Family"
        '
        'PCFMAP_195_Sales_Salesperson_Familia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.ClientSize = New System.Drawing.Size(849, 492)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.sVendTo)
        Me.Controls.Add(Me.sVendFrom)
        Me.Controls.Add(Me.sFamTo)
        Me.Controls.Add(Me.sFamFrom)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.sSummary)
        Me.Controls.Add(Me.sExclude)
        Me.Controls.Add(Me.lExclude)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lVend2)
        Me.Controls.Add(Me.lFam2)
        Me.Controls.Add(Me.lMapType)
        Me.Controls.Add(Me.lVend1)
        Me.Controls.Add(Me.lFam1)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_195_Sales_Salesperson_Familia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents sExclude As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lExclude As System.Windows.Forms.Label
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sGR As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sStatusX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOpen As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lVend2 As System.Windows.Forms.Label
    Friend WithEvents lFam2 As System.Windows.Forms.Label
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lVend1 As System.Windows.Forms.Label
    Friend WithEvents lFam1 As System.Windows.Forms.Label
    Friend WithEvents sSummary As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sFamFrom As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sFamTo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sVendFrom As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sVendTo As AxPOWERCOMBOLib.AxPowerCombo

End Class
