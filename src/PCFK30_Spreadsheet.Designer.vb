<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK30_Spreadsheet
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SheetView1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Lucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Custo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotDesct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotGross As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Margem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TotSemDesconto As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnExport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRepoe As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents miRecalc As System.Windows.Forms.MenuItem
    Friend WithEvents miRepoe As System.Windows.Forms.MenuItem
    Friend WithEvents miExport As System.Windows.Forms.MenuItem
    Friend WithEvents miPrint As System.Windows.Forms.MenuItem
    Friend WithEvents btnRecalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sVaria As System.Windows.Forms.RadioButton
    Friend WithEvents sMargem As System.Windows.Forms.RadioButton
    Friend WithEvents btnPMC As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Gauge1 As Dundas.Gauges.WinControl.GaugeContainer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As PureComponents.EntrySet.Controls.GroupBox
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents Label4 As PureComponents.EntrySet.Controls.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance
        Dim ContainerImage17 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage17 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle9 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle9 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle17 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle18 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage18 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage19 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage20 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle10 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle10 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle19 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle20 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK30_Spreadsheet))
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LinearGauge1 As Dundas.Gauges.WinControl.LinearGauge = New Dundas.Gauges.WinControl.LinearGauge
        Dim LinearPointer1 As Dundas.Gauges.WinControl.LinearPointer = New Dundas.Gauges.WinControl.LinearPointer
        Dim LinearScale1 As Dundas.Gauges.WinControl.LinearScale = New Dundas.Gauges.WinControl.LinearScale
        Dim InputValue1 As Dundas.Gauges.WinControl.InputValue = New Dundas.Gauges.WinControl.InputValue
        Dim GroupBoxStyle1 As PureComponents.EntrySet.Controls.GroupBoxStyle = New PureComponents.EntrySet.Controls.GroupBoxStyle
        Dim GroupBoxHeaderStyle1 As PureComponents.EntrySet.Controls.GroupBoxHeaderStyle = New PureComponents.EntrySet.Controls.GroupBoxHeaderStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Me.FpSpread1 = New FarPoint.Win.Spread.FpSpread
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.miRecalc = New System.Windows.Forms.MenuItem
        Me.miRepoe = New System.Windows.Forms.MenuItem
        Me.miExport = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.SheetView1 = New FarPoint.Win.Spread.SheetView
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.Lucro = New Infragistics.Win.Misc.UltraLabel
        Me.Custo = New Infragistics.Win.Misc.UltraLabel
        Me.TotComIva = New Infragistics.Win.Misc.UltraLabel
        Me.Iva = New Infragistics.Win.Misc.UltraLabel
        Me.TotLiq = New Infragistics.Win.Misc.UltraLabel
        Me.TotDesct = New Infragistics.Win.Misc.UltraLabel
        Me.TotGross = New Infragistics.Win.Misc.UltraLabel
        Me.Margem = New Infragistics.Win.Misc.UltraLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.TotSemDesconto = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnExport = New Infragistics.Win.Misc.UltraButton
        Me.btnRepoe = New Infragistics.Win.Misc.UltraButton
        Me.btnRecalc = New Infragistics.Win.Misc.UltraButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.sVaria = New System.Windows.Forms.RadioButton
        Me.sMargem = New System.Windows.Forms.RadioButton
        Me.btnPMC = New Infragistics.Win.Misc.UltraButton
        Me.Gauge1 = New Dundas.Gauges.WinControl.GaugeContainer
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New PureComponents.EntrySet.Controls.GroupBox
        Me.Label4 = New PureComponents.EntrySet.Controls.Label
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FpSpread1
        '
        Me.FpSpread1.About = "2.0.7.0"
        Me.FpSpread1.AccessibleDescription = ""
        Me.FpSpread1.BackColor = System.Drawing.Color.Transparent
        Me.FpSpread1.ContextMenu = Me.ContextMenu1
        Me.FpSpread1.EditModePermanent = True
        Me.FpSpread1.Location = New System.Drawing.Point(8, 48)
        Me.FpSpread1.Name = "FpSpread1"
        Me.FpSpread1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SheetView1})
        Me.FpSpread1.Size = New System.Drawing.Size(1048, 321)
        Me.FpSpread1.TabIndex = 0
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.FpSpread1.TextTipAppearance = TipAppearance1
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miRecalc, Me.miRepoe, Me.miExport, Me.miPrint})
        '
        'miRecalc
        '
        Me.miRecalc.Index = 0
        Me.miRecalc.Text = "Recalculate"
        '
        'miRepoe
        '
        Me.miRepoe.Index = 1
        Me.miRepoe.Text = "Return to Original Values"
        '
        'miExport
        '
        Me.miExport.Index = 2
        Me.miExport.Text = "Export to Excel"
        '
        'miPrint
        '
        Me.miPrint.Index = 3
        Me.miPrint.Text = "Print"
        '
        'SheetView1
        '
        Me.SheetView1.Reset()
        Me.SheetView1.SheetName = "Quotation"
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.SheetView1.RowHeader.Columns.Default.Resizable = False
        Me.SheetView1.RowHeader.Columns.Get(0).Width = 39.0!
        Me.SheetView1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage17.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        ContainerImage17.Image = Nothing
        ContainerImage17.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage17.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage17
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.FpSpread1)
        HeaderImage17.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        HeaderImage17.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage17
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.User
        HeaderImage18.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage18
        Me.NicePanel1.HeaderText = "Quotation Number"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(1064, 378)
        ContainerStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle9.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle9.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle9.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle9.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle9.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle9.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle9.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle9.ForeColor = System.Drawing.Color.Black
        ContainerStyle9.Shape = PureComponents.NicePanel.Shape.[Default]
        PanelStyle9.ContainerStyle = ContainerStyle9
        PanelHeaderStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle17.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle17.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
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
        PanelHeaderStyle18.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle18.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle18.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle18.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle18.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle9.HeaderStyle = PanelHeaderStyle18
        Me.NicePanel1.Style = PanelStyle9
        Me.NicePanel1.TabIndex = 1
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage18.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage18.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        ContainerImage18.Image = Nothing
        ContainerImage18.Size = PureComponents.NicePanel.ContainerImageSize.Auto
        ContainerImage18.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage18
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Lucro)
        Me.NicePanel2.Controls.Add(Me.Custo)
        Me.NicePanel2.Controls.Add(Me.TotComIva)
        Me.NicePanel2.Controls.Add(Me.Iva)
        Me.NicePanel2.Controls.Add(Me.TotLiq)
        Me.NicePanel2.Controls.Add(Me.TotDesct)
        Me.NicePanel2.Controls.Add(Me.TotGross)
        Me.NicePanel2.Controls.Add(Me.Margem)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.TotSemDesconto)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.Label10)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.Label1)
        HeaderImage19.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        HeaderImage19.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage19
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage20.ClipArt = PureComponents.NicePanel.ImageClipArt.Sigma
        HeaderImage20.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage20
        Me.NicePanel2.HeaderText = "Quotation Totals"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(541, 392)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(264, 224)
        ContainerStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle10.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle10.BorderStyle = PureComponents.NicePanel.BorderStyle.Inset
        ContainerStyle10.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle10.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle10.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle10.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle10.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle10.ForeColor = System.Drawing.Color.Black
        ContainerStyle10.Shape = PureComponents.NicePanel.Shape.[Default]
        PanelStyle10.ContainerStyle = ContainerStyle10
        PanelHeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle19.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle19.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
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
        PanelHeaderStyle20.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle20.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle20.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle20.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle20.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle10.HeaderStyle = PanelHeaderStyle20
        Me.NicePanel2.Style = PanelStyle10
        Me.NicePanel2.TabIndex = 51
        '
        'Lucro
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.Lucro.Appearance = Appearance14
        Me.Lucro.BackColorInternal = System.Drawing.Color.LightGreen
        Me.Lucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.Lucro.Location = New System.Drawing.Point(144, 176)
        Me.Lucro.Name = "Lucro"
        Me.Lucro.Size = New System.Drawing.Size(104, 20)
        Me.Lucro.TabIndex = 64
        Me.Lucro.Text = "UltraLabel1"
        '
        'Custo
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.Custo.Appearance = Appearance15
        Me.Custo.BackColorInternal = System.Drawing.Color.Honeydew
        Me.Custo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.Custo.Location = New System.Drawing.Point(144, 152)
        Me.Custo.Name = "Custo"
        Me.Custo.Size = New System.Drawing.Size(104, 20)
        Me.Custo.TabIndex = 63
        Me.Custo.Text = "UltraLabel1"
        '
        'TotComIva
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.TotComIva.Appearance = Appearance16
        Me.TotComIva.BackColorInternal = System.Drawing.Color.MistyRose
        Me.TotComIva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.TotComIva.Location = New System.Drawing.Point(144, 128)
        Me.TotComIva.Name = "TotComIva"
        Me.TotComIva.Size = New System.Drawing.Size(104, 20)
        Me.TotComIva.TabIndex = 62
        Me.TotComIva.Text = "UltraLabel1"
        '
        'Iva
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.Iva.Appearance = Appearance17
        Me.Iva.BackColorInternal = System.Drawing.Color.LightGray
        Me.Iva.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.Iva.Location = New System.Drawing.Point(144, 104)
        Me.Iva.Name = "Iva"
        Me.Iva.Size = New System.Drawing.Size(104, 20)
        Me.Iva.TabIndex = 61
        Me.Iva.Text = "UltraLabel1"
        '
        'TotLiq
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.TotLiq.Appearance = Appearance18
        Me.TotLiq.BackColorInternal = System.Drawing.Color.LemonChiffon
        Me.TotLiq.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.TotLiq.Location = New System.Drawing.Point(144, 80)
        Me.TotLiq.Name = "TotLiq"
        Me.TotLiq.Size = New System.Drawing.Size(104, 20)
        Me.TotLiq.TabIndex = 60
        Me.TotLiq.Text = "UltraLabel1"
        '
        'TotDesct
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.TotDesct.Appearance = Appearance19
        Me.TotDesct.BackColorInternal = System.Drawing.Color.LavenderBlush
        Me.TotDesct.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.TotDesct.Location = New System.Drawing.Point(144, 56)
        Me.TotDesct.Name = "TotDesct"
        Me.TotDesct.Size = New System.Drawing.Size(104, 20)
        Me.TotDesct.TabIndex = 59
        Me.TotDesct.Text = "UltraLabel1"
        '
        'TotGross
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.TotGross.Appearance = Appearance20
        Me.TotGross.BackColorInternal = System.Drawing.Color.LightCyan
        Me.TotGross.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.TotGross.Location = New System.Drawing.Point(144, 32)
        Me.TotGross.Name = "TotGross"
        Me.TotGross.Size = New System.Drawing.Size(104, 20)
        Me.TotGross.TabIndex = 58
        Me.TotGross.Text = "UltraLabel1"
        '
        'Margem
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.Margem.Appearance = Appearance21
        Me.Margem.BackColorInternal = System.Drawing.Color.Gold
        Me.Margem.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.Margem.Location = New System.Drawing.Point(144, 200)
        Me.Margem.Name = "Margem"
        Me.Margem.Size = New System.Drawing.Size(72, 20)
        Me.Margem.TabIndex = 57
        Me.Margem.Text = "UltraLabel1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Discount"
        '
        'TotSemDesconto
        '
        Me.TotSemDesconto.Location = New System.Drawing.Point(16, 32)
        Me.TotSemDesconto.Name = "TotSemDesconto"
        Me.TotSemDesconto.Size = New System.Drawing.Size(128, 16)
        Me.TotSemDesconto.TabIndex = 55
        Me.TotSemDesconto.Text = "Value without Discount"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Margin"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Profit"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Cost"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Total with Tax"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "VAT"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Value after Discount"
        '
        'btnReturn
        '
        Appearance22.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnReturn.Appearance = Appearance22
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(389, 624)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 32
        Me.btnReturn.Text = "Return"
        '
        'btnSave
        '
        Appearance23.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnSave.Appearance = Appearance23
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(613, 624)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 53
        Me.btnSave.Text = "Save"
        '
        'btnExport
        '
        Appearance6.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Me.btnExport.Appearance = Appearance6
        Me.btnExport.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnExport.Location = New System.Drawing.Point(501, 624)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(96, 44)
        Me.btnExport.TabIndex = 54
        Me.btnExport.Text = "Excel"
        '
        'btnRepoe
        '
        Appearance24.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnRepoe.Appearance = Appearance24
        Me.btnRepoe.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRepoe.Location = New System.Drawing.Point(837, 624)
        Me.btnRepoe.Name = "btnRepoe"
        Me.btnRepoe.Size = New System.Drawing.Size(96, 44)
        Me.btnRepoe.TabIndex = 57
        Me.btnRepoe.Text = "Undo"
        '
        'btnRecalc
        '
        Appearance25.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnRecalc.Appearance = Appearance25
        Me.btnRecalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRecalc.Location = New System.Drawing.Point(949, 624)
        Me.btnRecalc.Name = "btnRecalc"
        Me.btnRecalc.Size = New System.Drawing.Size(96, 44)
        Me.btnRecalc.TabIndex = 59
        Me.btnRecalc.Text = "Recalc"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(13, 640)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 16)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "PCFK30_Spreadsheet"
        '
        'sVaria
        '
        Me.sVaria.Location = New System.Drawing.Point(83, 96)
        Me.sVaria.Name = "sVaria"
        Me.sVaria.Size = New System.Drawing.Size(141, 21)
        Me.sVaria.TabIndex = 62
        Me.sVaria.Text = "Adjust Prices"
        '
        'sMargem
        '
        Me.sMargem.Location = New System.Drawing.Point(240, 96)
        Me.sMargem.Name = "sMargem"
        Me.sMargem.Size = New System.Drawing.Size(140, 21)
        Me.sMargem.TabIndex = 63
        Me.sMargem.Text = "Adjust Margin"
        '
        'btnPMC
        '
        Appearance26.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnPMC.Appearance = Appearance26
        Me.btnPMC.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPMC.Location = New System.Drawing.Point(725, 624)
        Me.btnPMC.Name = "btnPMC"
        Me.btnPMC.Size = New System.Drawing.Size(96, 44)
        Me.btnPMC.TabIndex = 64
        Me.btnPMC.Text = "ACP"
        '
        'Gauge1
        '
        Me.Gauge1.AutoLayout = False
        Me.Gauge1.BackColor = System.Drawing.Color.Transparent
        Me.Gauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        Me.Gauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.None
        Me.Gauge1.InternalBackgroundPaint = False
        LinearGauge1.BackFrame.FrameShape = CType(1, Dundas.Gauges.WinControl.BackFrameShape)
        LinearGauge1.BackFrame.FrameStyle = Dundas.Gauges.WinControl.BackFrameStyle.Edged
        LinearGauge1.Location.X = 0.0!
        LinearGauge1.Location.Y = 0.0!
        LinearGauge1.Name = "Default"
        LinearGauge1.Orientation = CType(0, Dundas.Gauges.WinControl.GaugeOrientation)
        LinearPointer1.Name = "Default"
        LinearPointer1.ThermometerBackColor = System.Drawing.Color.Empty
        LinearPointer1.ThermometerBackGradientEndColor = System.Drawing.Color.Empty
        LinearPointer1.Value = 0.0R
        LinearGauge1.Pointers.Add(LinearPointer1)
        LinearScale1.Minimum = -100.0R
        LinearScale1.Name = "Default"
        LinearGauge1.Scales.Add(LinearScale1)
        LinearGauge1.Size.Height = 100.0!
        LinearGauge1.Size.Width = 100.0!
        Me.Gauge1.LinearGauges.Add(LinearGauge1)
        Me.Gauge1.Location = New System.Drawing.Point(13, 552)
        Me.Gauge1.Name = "Gauge1"
        Me.Gauge1.Size = New System.Drawing.Size(480, 56)
        Me.Gauge1.TabIndex = 318
        InputValue1.Name = "Default"
        Me.Gauge1.Values.Add(InputValue1)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(53, 520)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 24)
        Me.Label7.TabIndex = 323
        Me.Label7.Text = "Adjusting percentage"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(349, 520)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 24)
        Me.Label8.TabIndex = 322
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sMargem)
        Me.GroupBox1.Controls.Add(Me.sVaria)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 392)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 120)
        GroupBoxStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(141, Byte), Integer))
        GroupBoxStyle1.FillStyle = PureComponents.EntrySet.FillStyle.VerticalGradient
        GroupBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        GroupBoxStyle1.HeaderStyle = GroupBoxHeaderStyle1
        Me.GroupBox1.Style = GroupBoxStyle1
        Me.GroupBox1.TabIndex = 325
        Me.GroupBox1.Text = "Type of Adjustment"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 64)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Style = LabelStyle2
        Me.Label4.TabIndex = 65
        Me.Label4.TabStop = False
        Me.Label4.Text = "Label4"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Azure
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.SkyBlue
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightGray
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 0
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.LightSkyBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DodgerBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin3
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderColor = System.Drawing.Color.Transparent
        Legend1.Name = "Default"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(821, 392)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = Dundas.Charting.WinControl.ChartColorPalette.SemiTransparent
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(248, 228)
        Me.Chart1.TabIndex = 326
        Me.Chart1.Text = "Chart1"
        Title1.Name = "Title1"
        Title1.Text = "Rentability"
        Me.Chart1.Titles.Add(Title1)
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFK30_Spreadsheet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1080, 676)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnPMC)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnRecalc)
        Me.Controls.Add(Me.btnRepoe)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.Gauge1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFK30_Spreadsheet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.FpSpread1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SheetView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.Gauge1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
