Partial Class PCFGRA_162_Totais_de_Sales
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFGRA_162_Totais_de_Sales))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gColors")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervals")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim PopupMenuTool18 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim PopupMenuTool19 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondadoInt")
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim PopupMenuTool20 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gColors")
        Dim PopupColorPickerTool17 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim PopupColorPickerTool18 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim PopupColorPickerTool19 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim PopupColorPickerTool20 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim PopupColorPickerTool21 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim PopupColorPickerTool22 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim PopupMenuTool21 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool22 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Predefinidos")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool23 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervals")
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MonthTotals")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quarter Totals")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("YearTotals")
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MonthTotals")
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quarter Totals")
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("YearTotals")
        Dim PopupMenuTool24 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.sTodos = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnCopy = New Infragistics.Win.Misc.UltraButton
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton
        Me.sProject = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Teste4_Fill_Panel = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.CliControl = New Infragistics.Win.Misc.UltraButton
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lCli = New System.Windows.Forms.Label
        Me.lMapType = New System.Windows.Forms.GroupBox
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.sPopup = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Teste4_Fill_Panel.SuspendLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightSlateGray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.LightBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameTitle5
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.Area3DStyle.Light = Dundas.Charting.WinControl.LightStyle.Realistic
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.Style = Dundas.Charting.WinControl.TickMarkStyle.None
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.BackColor = System.Drawing.Color.Lavender
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.sPopup.SetContextMenuUltra(Me.Chart1, "gOptionsMenu")
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.DockToChartArea = "Default"
        Legend1.Enabled = False
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(8, 12)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(5, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.CustomAttributes = "LabelStyle=TopRight"
        Series1.Name = "Sales"
        Series1.ShadowOffset = 2
        Series1.ShowLabelAsValue = True
        Series1.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series1.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(888, 440)
        Me.Chart1.TabIndex = 0
        Title1.Name = "Title1"
        Title1.Text = "Contoso Analytics"
        Me.Chart1.Titles.Add(Title1)
        '
        'sTodos
        '
        Me.sTodos.Checked = True
        Me.sTodos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.sTodos.Location = New System.Drawing.Point(576, 536)
        Me.sTodos.Name = "sTodos"
        Me.sTodos.Size = New System.Drawing.Size(120, 16)
        Me.sTodos.TabIndex = 206
        Me.sTodos.Text = "All Clients"
        '
        'btnPrint
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnPrint.Appearance = Appearance4
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(224, 568)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 216
        Me.btnPrint.Text = "Print"
        '
        'btnNext
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(64, 568)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 215
        '
        'btnPrev
        '
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Appearance6.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance6
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(8, 568)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 214
        '
        'btnCopy
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnCopy.Appearance = Appearance7
        Me.btnCopy.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCopy.Location = New System.Drawing.Point(120, 568)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(96, 44)
        Me.btnCopy.TabIndex = 213
        Me.btnCopy.Text = "Copy"
        '
        'btnRetorna
        '
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.btnRetorna.Appearance = Appearance8
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(432, 568)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(96, 44)
        Me.btnRetorna.TabIndex = 212
        Me.btnRetorna.Text = "Return"
        '
        'sProject
        '
        Me.sProject.Location = New System.Drawing.Point(576, 568)
        Me.sProject.Name = "sProject"
        Me.sProject.Size = New System.Drawing.Size(120, 16)
        Me.sProject.TabIndex = 232
        Me.sProject.Text = "Estimate Sales"
        '
        'Teste4_Fill_Panel
        '
        Me.Teste4_Fill_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Teste4_Fill_Panel.Controls.Add(Me.Label2)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnCalc)
        Me.Teste4_Fill_Panel.Controls.Add(Me.CliControl)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sCliCode)
        Me.Teste4_Fill_Panel.Controls.Add(Me.lCli)
        Me.Teste4_Fill_Panel.Controls.Add(Me.lMapType)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sProject)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnPrint)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnNext)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnPrev)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnCopy)
        Me.Teste4_Fill_Panel.Controls.Add(Me.btnRetorna)
        Me.Teste4_Fill_Panel.Controls.Add(Me.sTodos)
        Me.Teste4_Fill_Panel.Controls.Add(Me.Chart1)
        Me.Teste4_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Teste4_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Teste4_Fill_Panel.Location = New System.Drawing.Point(0, 23)
        Me.Teste4_Fill_Panel.Name = "Teste4_Fill_Panel"
        Me.Teste4_Fill_Panel.Size = New System.Drawing.Size(906, 626)
        Me.Teste4_Fill_Panel.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(808, 600)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "PCFGRA_162"
        '
        'btnCalc
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCalc.Appearance = Appearance2
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(328, 568)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 239
        Me.btnCalc.Text = "Compute"
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(208, 528)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 238
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.Location = New System.Drawing.Point(96, 528)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 237
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(16, 528)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(72, 21)
        Me.lCli.TabIndex = 236
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(704, 520)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(192, 72)
        Me.lMapType.TabIndex = 234
        Me.lMapType.TabStop = False
        Me.lMapType.Text = "Map Type"
        '
        'sMapType
        '
        Me.sMapType.BackColor = System.Drawing.Color.Transparent
        Me.sMapType.BackColorInternal = System.Drawing.Color.Transparent
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Sales Volume"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Profit"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sMapType.ItemSpacingHorizontal = 40
        Me.sMapType.ItemSpacingVertical = 6
        Me.sMapType.Location = New System.Drawing.Point(24, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(152, 40)
        Me.sMapType.TabIndex = 0
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 626)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.ToolbarsManager = Me.sPopup
        '
        'sPopup
        '
        Me.sPopup.DesignerFlags = 1
        Me.sPopup.DockWithinContainer = Me
        Me.sPopup.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.sPopup.ShowFullMenusDelay = 500
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1})
        UltraToolbar1.Text = "UltraToolbar1"
        Me.sPopup.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        PopupMenuTool4.SharedProps.Caption = "Options"
        PopupMenuTool4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool6, PopupMenuTool7, PopupMenuTool8, PopupMenuTool9, PopupMenuTool10, PopupMenuTool11})
        ButtonTool45.SharedProps.Caption = "6 - Metalic Blue"
        ButtonTool45.SharedProps.Category = "asp"
        ButtonTool46.SharedProps.Caption = "3 - Prunes"
        ButtonTool46.SharedProps.Category = "asp"
        ButtonTool47.SharedProps.Caption = "5 - Earth"
        ButtonTool47.SharedProps.Category = "asp"
        ButtonTool48.SharedProps.Caption = "2 - Beige"
        ButtonTool48.SharedProps.Category = "asp"
        PopupMenuTool17.SharedProps.Caption = "Appearence"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57})
        PopupMenuTool18.SharedProps.Caption = "Graph Type"
        PopupMenuTool18.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool58, ButtonTool59, ButtonTool60, ButtonTool61, ButtonTool62})
        ButtonTool63.SharedProps.Caption = "Columns"
        ButtonTool64.SharedProps.Caption = "Cylinders"
        ButtonTool65.SharedProps.Caption = "Line"
        ButtonTool66.SharedProps.Caption = "Curve"
        PopupMenuTool19.SharedProps.Caption = "Frame"
        PopupMenuTool19.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71})
        ButtonTool72.SharedProps.Caption = "Emboss"
        ButtonTool73.SharedProps.Caption = "Destacado"
        ButtonTool74.SharedProps.Caption = "Cavado"
        ButtonTool75.SharedProps.Caption = "Arredondado"
        ButtonTool76.SharedProps.Caption = "Quadrado"
        ButtonTool77.SharedProps.Caption = "Arredondado no Interior"
        ButtonTool78.SharedProps.Caption = "7 - Gray Tones"
        ButtonTool78.SharedProps.Category = "asp"
        ButtonTool79.SharedProps.Caption = "8 - Chocolat"
        ButtonTool79.SharedProps.Category = "asp"
        ButtonTool80.SharedProps.Caption = "4 - Aquarium"
        ButtonTool80.SharedProps.Category = "asp"
        PopupMenuTool20.SharedProps.Caption = "Colors"
        PopupMenuTool20.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupColorPickerTool17, PopupColorPickerTool18, PopupColorPickerTool19})
        PopupColorPickerTool20.AllowTearaway = True
        PopupColorPickerTool20.SharedProps.Caption = "Ano 1"
        PopupColorPickerTool21.SharedProps.Caption = "Ano 2"
        PopupColorPickerTool22.SharedProps.Caption = "Ano 3"
        PopupMenuTool21.SharedProps.Caption = "Vue"
        PopupMenuTool21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool81, ButtonTool82})
        PopupMenuTool22.SharedProps.Caption = "Predefinidos"
        ButtonTool83.SharedProps.Caption = "2D"
        ButtonTool84.SharedProps.Caption = "3D"
        PopupMenuTool23.SharedProps.Caption = "Intervals"
        PopupMenuTool23.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool85, ButtonTool86, ButtonTool87})
        ButtonTool88.SharedProps.Caption = "MonthTotals"
        ButtonTool89.SharedProps.Caption = "Quarter Totals"
        ButtonTool90.SharedProps.Caption = "YearTotals"
        PopupMenuTool24.SharedProps.Caption = "Values"
        PopupMenuTool24.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool91, ButtonTool92})
        ButtonTool93.SharedProps.Caption = "Show Values"
        ButtonTool94.SharedProps.Caption = "Hide Values"
        ButtonTool95.SharedProps.Caption = "1 - Transparent"
        ButtonTool95.SharedProps.Category = "asp"
        ButtonTool96.SharedProps.Caption = "9 - Excel Type"
        ButtonTool96.SharedProps.Category = "asp"
        ButtonTool96.SharedProps.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool97.SharedProps.Caption = "Area"
        Me.sPopup.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool4, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, PopupMenuTool17, PopupMenuTool18, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, PopupMenuTool19, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, PopupMenuTool20, PopupColorPickerTool20, PopupColorPickerTool21, PopupColorPickerTool22, PopupMenuTool21, PopupMenuTool22, ButtonTool83, ButtonTool84, PopupMenuTool23, ButtonTool88, ButtonTool89, ButtonTool90, PopupMenuTool24, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97})
        Me.sPopup.Visible = False
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(906, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 626)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(906, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 649)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(906, 0)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.sPopup
        '
        'PCFGRA_162_Totais_de_Sales
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(906, 649)
        Me.sPopup.SetContextMenuUltra(Me, "gOptionsMenu")
        Me.Controls.Add(Me.Teste4_Fill_Panel)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFGRA_162_Totais_de_Sales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTodos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Teste4_Fill_Panel.ResumeLayout(False)
        Me.Teste4_Fill_Panel.PerformLayout()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
