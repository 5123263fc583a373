<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFGRA_160_Melhores_Clients
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series2 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series3 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series4 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series5 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFGRA_160_Melhores_Clients))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gColors")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervals")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondadoInt")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gColors")
        Dim PopupColorPickerTool1 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim PopupColorPickerTool2 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim PopupColorPickerTool3 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim PopupColorPickerTool4 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno1")
        Dim PopupColorPickerTool5 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno2")
        Dim PopupColorPickerTool6 As Infragistics.Win.UltraWinToolbars.PopupColorPickerTool = New Infragistics.Win.UltraWinToolbars.PopupColorPickerTool("gAno3")
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Predefinidos")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Intervals")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MonthTotals")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quarter Totals")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("YearTotals")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("MonthTotals")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quarter Totals")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("YearTotals")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lFam1 = New System.Windows.Forms.Label()
        Me.lMapType = New System.Windows.Forms.GroupBox()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnCopy = New Infragistics.Win.Misc.UltraButton()
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton()
        Me.btnCalcula = New Infragistics.Win.Misc.UltraButton()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sTypes = New AxPOWERCOMBOLib.AxPowerCombo()
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.sPopup = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel = New System.Windows.Forms.Panel()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightSlateGray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.LightBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin1
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.AxisX.LabelStyle.Interval = 0.0R
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.AxisX.MajorGrid.Interval = 0.0R
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.AxisX2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.AxisY.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.Interval = 0.0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0.0R
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.AxisY2.MajorGrid.Interval = 0.0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0.0R
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.Interval = 0.0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0.0R
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.Lavender
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.Enabled = False
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(4, 8)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(5, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series1.Name = "Series1"
        Series1.ShadowOffset = 2
        Series1.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series1.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series2.Name = "Series2"
        Series2.ShadowOffset = 2
        Series2.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series3.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series3.Name = "Series3"
        Series3.ShadowOffset = 2
        Series4.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series4.Name = "Series4"
        Series4.ShadowOffset = 2
        Series5.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series5.Name = "Series5"
        Series5.ShadowOffset = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(832, 384)
        Me.Chart1.TabIndex = 0
        Title1.Name = "Title1"
        Title1.Text = "Sample Charts"
        Me.Chart1.Titles.Add(Title1)
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(240, 456)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 211
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(24, 456)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(88, 21)
        Me.lFrom.TabIndex = 210
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(272, 456)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 209
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(120, 456)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 208
        '
        'lFam1
        '
        Me.lFam1.BackColor = System.Drawing.Color.Transparent
        Me.lFam1.Location = New System.Drawing.Point(24, 480)
        Me.lFam1.Name = "lFam1"
        Me.lFam1.Size = New System.Drawing.Size(88, 21)
        Me.lFam1.TabIndex = 213
        Me.lFam1.Text = "Client Types"
        Me.lFam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(608, 448)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(192, 72)
        Me.lMapType.TabIndex = 215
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(392, 456)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 217
        Me.Label1.Text = "Family"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(112, 512)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 237
        Me.btnPrint.Text = "Print"
        '
        'btnCopy
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnCopy.Appearance = Appearance4
        Me.btnCopy.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCopy.Location = New System.Drawing.Point(8, 512)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(96, 44)
        Me.btnCopy.TabIndex = 236
        Me.btnCopy.Text = "Copy"
        '
        'btnRetorna
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Me.btnRetorna.Appearance = Appearance5
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(320, 512)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(96, 44)
        Me.btnRetorna.TabIndex = 235
        Me.btnRetorna.Text = "Return"
        '
        'btnCalcula
        '
        Appearance6.Image = resources.GetObject("Appearance6.Image")
        Me.btnCalcula.Appearance = Appearance6
        Me.btnCalcula.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalcula.Location = New System.Drawing.Point(216, 512)
        Me.btnCalcula.Name = "btnCalcula"
        Me.btnCalcula.Size = New System.Drawing.Size(96, 44)
        Me.btnCalcula.TabIndex = 238
        Me.btnCalcula.Text = "Compute"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(432, 512)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 240
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(432, 528)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(312, 24)
        Me.UltraProgressBar1.TabIndex = 239
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(448, 456)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(88, 21)
        Me.sFam.TabIndex = 245
        '
        'sTypes
        '
        Me.sTypes.CausesValidation = False
        Me.sTypes.DataSource = Nothing
        Me.sTypes.Location = New System.Drawing.Point(120, 480)
        Me.sTypes.Name = "sTypes"
        Me.sTypes.OcxState = CType(resources.GetObject("sTypes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTypes.Size = New System.Drawing.Size(104, 21)
        Me.sTypes.TabIndex = 246
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(839, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top.ToolbarsManager = Me.sPopup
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
        PopupMenuTool2.SharedPropsInternal.Caption = "Options"
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool3, PopupMenuTool4, PopupMenuTool5, PopupMenuTool6, PopupMenuTool7, PopupMenuTool8, PopupMenuTool9})
        ButtonTool1.SharedPropsInternal.Caption = "6 - Metalic Blue"
        ButtonTool1.SharedPropsInternal.Category = "asp"
        ButtonTool2.SharedPropsInternal.Caption = "3 - Prunes"
        ButtonTool2.SharedPropsInternal.Category = "asp"
        ButtonTool3.SharedPropsInternal.Caption = "5 - Eearth"
        ButtonTool3.SharedPropsInternal.Category = "asp"
        ButtonTool4.SharedPropsInternal.Caption = "2 - Beige"
        ButtonTool4.SharedPropsInternal.Category = "asp"
        PopupMenuTool10.SharedPropsInternal.Caption = "Appearence"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13})
        PopupMenuTool11.SharedPropsInternal.Caption = "Graph Type"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18})
        ButtonTool19.SharedPropsInternal.Caption = "Columns"
        ButtonTool20.SharedPropsInternal.Caption = "Cylinders"
        ButtonTool21.SharedPropsInternal.Caption = "Line"
        ButtonTool22.SharedPropsInternal.Caption = "Curve"
        PopupMenuTool12.SharedPropsInternal.Caption = "Frame"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27})
        ButtonTool28.SharedPropsInternal.Caption = "Emboss"
        ButtonTool29.SharedPropsInternal.Caption = "Destack"
        ButtonTool30.SharedPropsInternal.Caption = "Cavado"
        ButtonTool31.SharedPropsInternal.Caption = "Round"
        ButtonTool32.SharedPropsInternal.Caption = "Square"
        ButtonTool33.SharedPropsInternal.Caption = "Arredondado no Interior"
        ButtonTool34.SharedPropsInternal.Caption = "7 - Grey Tones"
        ButtonTool34.SharedPropsInternal.Category = "asp"
        ButtonTool35.SharedPropsInternal.Caption = "8 - Chocolat"
        ButtonTool35.SharedPropsInternal.Category = "asp"
        ButtonTool36.SharedPropsInternal.Caption = "4 - Aquarium"
        ButtonTool36.SharedPropsInternal.Category = "asp"
        PopupMenuTool13.SharedPropsInternal.Caption = "Colors"
        PopupMenuTool13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupColorPickerTool1, PopupColorPickerTool2, PopupColorPickerTool3})
        PopupColorPickerTool4.AllowTearaway = True
        PopupColorPickerTool4.SharedPropsInternal.Caption = "Year 1"
        PopupColorPickerTool5.SharedPropsInternal.Caption = "Year 2"
        PopupColorPickerTool6.SharedPropsInternal.Caption = "Year 3"
        PopupMenuTool14.SharedPropsInternal.Caption = "Vue"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool37, ButtonTool38})
        PopupMenuTool15.SharedPropsInternal.Caption = "Predefinidos"
        ButtonTool39.SharedPropsInternal.Caption = "2D"
        ButtonTool40.SharedPropsInternal.Caption = "3D"
        PopupMenuTool16.SharedPropsInternal.Caption = "Intervals"
        PopupMenuTool16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool41, ButtonTool42, ButtonTool43})
        ButtonTool44.SharedPropsInternal.Caption = "MonthTotals"
        ButtonTool45.SharedPropsInternal.Caption = "Quarter Totals"
        ButtonTool46.SharedPropsInternal.Caption = "YearTotals"
        PopupMenuTool17.SharedPropsInternal.Caption = "Values"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool47, ButtonTool48})
        ButtonTool49.SharedPropsInternal.Caption = "Show Values"
        ButtonTool50.SharedPropsInternal.Caption = "Hide Values"
        ButtonTool51.SharedPropsInternal.Caption = "1 - Transparent"
        ButtonTool51.SharedPropsInternal.Category = "asp"
        ButtonTool52.SharedPropsInternal.Caption = "9 - Excel Type"
        ButtonTool52.SharedPropsInternal.Category = "asp"
        ButtonTool53.SharedPropsInternal.Caption = "Area"
        Me.sPopup.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, PopupMenuTool10, PopupMenuTool11, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, PopupMenuTool12, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, PopupMenuTool13, PopupColorPickerTool4, PopupColorPickerTool5, PopupColorPickerTool6, PopupMenuTool14, PopupMenuTool15, ButtonTool39, ButtonTool40, PopupMenuTool16, ButtonTool44, ButtonTool45, ButtonTool46, PopupMenuTool17, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53})
        Me.sPopup.Visible = False
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 593)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(839, 0)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 570)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right
        '
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(839, 23)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Name = "_PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right"
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 570)
        Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right.ToolbarsManager = Me.sPopup
        '
        'PCFGRA_160_Melhores_Clients_Fill_Panel
        '
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.sTypes)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.sFam)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.lExtract)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.UltraProgressBar1)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.btnCalcula)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.btnPrint)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.btnCopy)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.btnRetorna)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.Label1)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.lMapType)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.lFam1)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.lFrom2)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.lFrom)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.sDateTo)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.sDateFrom)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Controls.Add(Me.Chart1)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Location = New System.Drawing.Point(0, 23)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Name = "PCFGRA_160_Melhores_Clients_Fill_Panel"
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.Size = New System.Drawing.Size(839, 570)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.TabIndex = 275
        '
        'PCFGRA_160_Melhores_Clients
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(839, 593)
        Me.Controls.Add(Me.PCFGRA_160_Melhores_Clients_Fill_Panel)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFGRA_160_Melhores_Clients"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.ResumeLayout(False)
        Me.PCFGRA_160_Melhores_Clients_Fill_Panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lFam1 As System.Windows.Forms.Label
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCopy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCalcula As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTypes As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sPopup As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents PCFGRA_160_Melhores_Clients_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_162_Totais_de_Sales_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
End Class
