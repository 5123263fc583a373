<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_153_Invoices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_153_Invoices))
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim NicePanelStyle2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim NicePanelStyle3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanelStyle4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim NicePanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim NicePanelStyle6 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim NicePanelStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim NicePanelStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Label7 = New System.Windows.Forms.Label
        Me.lStatus = New System.Windows.Forms.GroupBox
        Me.sCancelled = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sStatusX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sOpen = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sContrib = New AxPOWEREDITLib.AxPowerEdit
        Me.lDocTypes = New System.Windows.Forms.GroupBox
        Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGT = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sGR = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lTip = New System.Windows.Forms.Label
        Me.lFrom = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.VendControl = New Infragistics.Win.Misc.UltraButton
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lVend = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.lExtract = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lStatus.SuspendLayout()
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(332, 391)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 21)
        Me.Label7.TabIndex = 363
        Me.Label7.Text = "VAT Id"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sCancelled)
        Me.lStatus.Controls.Add(Me.sStatusX)
        Me.lStatus.Controls.Add(Me.sClosed)
        Me.lStatus.Controls.Add(Me.sPend)
        Me.lStatus.Controls.Add(Me.sOpen)
        Me.lStatus.Location = New System.Drawing.Point(444, 148)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 199)
        Me.lStatus.TabIndex = 8
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Status"
        '
        'sCancelled
        '
        Me.sCancelled.Location = New System.Drawing.Point(24, 113)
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
        Me.sStatusX.Text = "Write Offs"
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
        'sContrib
        '
        Me.sContrib.Location = New System.Drawing.Point(452, 391)
        Me.sContrib.Name = "sContrib"
        Me.sContrib.OcxState = CType(resources.GetObject("sContrib.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContrib.Size = New System.Drawing.Size(88, 22)
        Me.sContrib.TabIndex = 5
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC_VD)
        Me.lDocTypes.Controls.Add(Me.sGT)
        Me.lDocTypes.Controls.Add(Me.sND)
        Me.lDocTypes.Controls.Add(Me.sVD)
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sGR)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(245, 148)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(192, 201)
        Me.lDocTypes.TabIndex = 7
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'sNC_VD
        '
        Me.sNC_VD.Location = New System.Drawing.Point(24, 167)
        Me.sNC_VD.Name = "sNC_VD"
        Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
        Me.sNC_VD.TabIndex = 8
        Me.sNC_VD.Text = "Cash Sales Credits"
        '
        'sGT
        '
        Me.sGT.Location = New System.Drawing.Point(24, 144)
        Me.sGT.Name = "sGT"
        Me.sGT.Size = New System.Drawing.Size(152, 17)
        Me.sGT.TabIndex = 6
        Me.sGT.Text = "Transport Document"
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
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(460, 108)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 5
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(452, 416)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(88, 21)
        Me.sDept.TabIndex = 366
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(332, 416)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 21)
        Me.Label1.TabIndex = 367
        Me.Label1.Text = "Department"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(452, 362)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(88, 21)
        Me.sType.TabIndex = 3
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(332, 362)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(112, 21)
        Me.lTip.TabIndex = 259
        Me.lTip.Text = "Client Type"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(268, 108)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(72, 21)
        Me.lFrom.TabIndex = 239
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(492, 108)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(100, 21)
        Me.sDateTo.TabIndex = 6
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(348, 108)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.sDateFrom.TabIndex = 4
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(460, 84)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 3
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.sVendCode.Location = New System.Drawing.Point(348, 84)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(100, 21)
        Me.sVendCode.TabIndex = 2
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(460, 60)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 1
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.sCliCode.Location = New System.Drawing.Point(348, 60)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(100, 21)
        Me.sCliCode.TabIndex = 0
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(268, 84)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(72, 21)
        Me.lVend.TabIndex = 234
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(268, 60)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(72, 21)
        Me.lCli.TabIndex = 231
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(234, 448)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 239
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(234, 464)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 237
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnCancel
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(49, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 236
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(50, 281)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 234
        Me.btnPrint.Text = "Print"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        NicePanelStyle2.Alignment = System.Drawing.ContentAlignment.BottomRight
        NicePanelStyle2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanelStyle2.Image = Nothing
        NicePanelStyle2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        NicePanelStyle2.Transparency = 50
        Me.NicePanel1.ContainerImage = NicePanelStyle2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        NicePanelStyle3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        NicePanelStyle3.Image = Nothing
        Me.NicePanel1.FooterImage = NicePanelStyle3
        Me.NicePanel1.FooterText = "PCFMAP_153"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        NicePanelStyle4.ClipArt = PureComponents.NicePanel.ImageClipArt.BrownBridge
        NicePanelStyle4.Image = Nothing
        Me.NicePanel1.HeaderImage = NicePanelStyle4
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(3, 60)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 437)
        NicePanelStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        NicePanelStyle6.BaseColor = System.Drawing.Color.Transparent
        NicePanelStyle6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        NicePanelStyle6.BorderStyle = PureComponents.NicePanel.BorderStyle.Outer
        NicePanelStyle6.CaptionAlign = PureComponents.NicePanel.CaptionAlign.LeftTopEdge
        NicePanelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        NicePanelStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        NicePanelStyle6.FlashItemBackColor = System.Drawing.Color.Red
        NicePanelStyle6.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        NicePanelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NicePanelStyle6.ForeColor = System.Drawing.Color.Black
        NicePanelStyle6.Shape = PureComponents.NicePanel.Shape.Rounded
        NicePanelStyle5.ContainerStyle = NicePanelStyle6
        NicePanelStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanelStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanelStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanelStyle7.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        NicePanelStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanelStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanelStyle7.FlashForeColor = System.Drawing.Color.White
        NicePanelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        NicePanelStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        NicePanelStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        NicePanelStyle5.FooterStyle = NicePanelStyle7
        NicePanelStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        NicePanelStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        NicePanelStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        NicePanelStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Horizontal
        NicePanelStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        NicePanelStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        NicePanelStyle8.FlashForeColor = System.Drawing.Color.White
        NicePanelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        NicePanelStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        NicePanelStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        NicePanelStyle5.HeaderStyle = NicePanelStyle8
        Me.NicePanel1.Style = NicePanelStyle5
        Me.NicePanel1.TabIndex = 335
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 214)
        Me.Label2.TabIndex = 0
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 4)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(776, 48)
        Me.UltraLabel1.TabIndex = 334
        Me.UltraLabel1.Text = "List of Invoices"
        '
        'PCFMAP_153_Invoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(783, 504)
        Me.Controls.Add(Me.sDept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.sContrib)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lDocTypes)
        Me.Controls.Add(Me.sType)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lTip)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me.lCli)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.lVend)
        Me.Controls.Add(Me.CliControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_153_Invoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.lStatus.ResumeLayout(False)
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContrib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sStatusX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOpen As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sContrib As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents sGT As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sGR As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sCancelled As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
