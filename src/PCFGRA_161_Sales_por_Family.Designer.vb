<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFGRA_161_Sales_por_Family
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

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCalcula As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCopy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents lMapType As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sPopup As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents sFamLen As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFGRA_161_Sales_por_Family))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim CalendarCombo_DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim CalendarCombo_DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Legenda")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gPie")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurve")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFrame")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gEmboss")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gDestacado")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCavado")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondado")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gQuadrado")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArredondadoInt")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vue")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Predefinidos")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valuees")
        Dim Show_Values As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim Show_Values1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim Hide_Values As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gPie")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Legenda")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mostra Legenda")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Esconde Legenda")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mostra Legenda")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Esconde Legenda")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Dim Title2 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title
        Me.btnCalcula = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnCopy = New Infragistics.Win.Misc.UltraButton
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton
        Me.lExtract = New System.Windows.Forms.Label
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar
        Me.lMapType = New System.Windows.Forms.GroupBox
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lFrom2 = New System.Windows.Forms.Label
        Me.lFrom = New System.Windows.Forms.Label
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.sPopup = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.sFamLen = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Label10 = New System.Windows.Forms.Label
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        Me.lMapType.SuspendLayout()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCalcula
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnCalcula.Appearance = Appearance2
        Me.btnCalcula.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalcula.Location = New System.Drawing.Point(212, 520)
        Me.btnCalcula.Name = "btnCalcula"
        Me.btnCalcula.Size = New System.Drawing.Size(96, 44)
        Me.btnCalcula.TabIndex = 242
        Me.btnCalcula.Text = "Compute"
        '
        'btnPrint
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(108, 520)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 241
        Me.btnPrint.Text = "Print"
        '
        'btnCopy
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCopy.Appearance = Appearance4
        Me.btnCopy.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCopy.Location = New System.Drawing.Point(4, 520)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(96, 44)
        Me.btnCopy.TabIndex = 240
        Me.btnCopy.Text = "Copy"
        '
        'btnRetorna
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnRetorna.Appearance = Appearance5
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(324, 520)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(96, 44)
        Me.btnRetorna.TabIndex = 239
        Me.btnRetorna.Text = "Return"
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(452, 520)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(168, 16)
        Me.lExtract.TabIndex = 245
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(452, 536)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(304, 24)
        Me.UltraProgressBar1.TabIndex = 244
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'lMapType
        '
        Me.lMapType.BackColor = System.Drawing.Color.Transparent
        Me.lMapType.Controls.Add(Me.sMapType)
        Me.lMapType.Location = New System.Drawing.Point(644, 456)
        Me.lMapType.Name = "lMapType"
        Me.lMapType.Size = New System.Drawing.Size(176, 72)
        Me.lMapType.TabIndex = 243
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
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(172, 464)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 249
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(12, 464)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(40, 21)
        Me.lFrom.TabIndex = 248
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.sDateTo.DateButtons.Add(CalendarCombo_DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(204, 464)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(104, 21)
        Me.sDateTo.TabIndex = 247
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.sDateFrom.DateButtons.Add(CalendarCombo_DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(60, 464)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(104, 21)
        Me.sDateFrom.TabIndex = 246
        '
        '_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top
        '
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.Name = "_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top"
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(838, 23)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top.ToolbarsManager = Me.sPopup
        '
        'sPopup
        '
        Me.sPopup.DesignerFlags = 1
        Me.sPopup.DockWithinContainer = Me
        Me.sPopup.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.sPopup.ShowFullMenusDelay = 500
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool3})
        UltraToolbar1.Text = "UltraToolbar1"
        Me.sPopup.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Appearance6.BackColor = System.Drawing.Color.AliceBlue
        PopupMenuTool4.Settings.SideStripAppearance = Appearance6
        PopupMenuTool4.Settings.SideStripText = "RobotNet"
        PopupMenuTool4.Settings.SideStripWidth = 20
        PopupMenuTool4.SharedPropsInternal.Caption = "Options"
        PopupMenuTool4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool5, PopupMenuTool6, PopupMenuTool7, PopupMenuTool8, PopupMenuTool9, PopupMenuTool10})
        ButtonTool1.SharedPropsInternal.Caption = "7 - Metalic Blue"
        ButtonTool2.SharedPropsInternal.Caption = "4 - Prunes"
        ButtonTool3.SharedPropsInternal.Caption = "6 - Earth"
        ButtonTool4.SharedPropsInternal.Caption = "3 - Beige"
        Appearance7.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        PopupMenuTool1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance7
        PopupMenuTool1.SharedPropsInternal.Caption = "Appearence"
        PopupMenuTool1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13})
        PopupMenuTool2.SharedPropsInternal.Caption = "Graph Type"
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19})
        Appearance8.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesSmall.Appearance = Appearance8
        ButtonTool20.SharedPropsInternal.Caption = "Columns"
        ButtonTool21.SharedPropsInternal.Caption = "Cylinders"
        ButtonTool22.SharedPropsInternal.Caption = "Line"
        ButtonTool23.SharedPropsInternal.Caption = "Curve"
        Appearance9.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        PopupMenuTool11.SharedPropsInternal.AppearancesSmall.Appearance = Appearance9
        PopupMenuTool11.SharedPropsInternal.Caption = "Frame"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28})
        ButtonTool29.SharedPropsInternal.Caption = "Emboss"
        ButtonTool30.SharedPropsInternal.Caption = "Destacado"
        ButtonTool31.SharedPropsInternal.Caption = "Cavado"
        ButtonTool32.SharedPropsInternal.Caption = "Round"
        ButtonTool33.SharedPropsInternal.Caption = "Square"
        ButtonTool34.SharedPropsInternal.Caption = "Arredondado no Interior"
        ButtonTool35.SharedPropsInternal.Caption = "8 - Grey Tones"
        ButtonTool36.SharedPropsInternal.Caption = "9 - Chocolat"
        ButtonTool37.SharedPropsInternal.Caption = "5 - Aquarium"
        Appearance10.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        PopupMenuTool12.SharedPropsInternal.AppearancesSmall.Appearance = Appearance10
        PopupMenuTool12.SharedPropsInternal.Caption = "Vue"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool38, ButtonTool39})
        Appearance11.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        PopupMenuTool13.SharedPropsInternal.AppearancesSmall.Appearance = Appearance11
        PopupMenuTool13.SharedPropsInternal.Caption = "Predefinidos"
        Appearance12.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool40.SharedPropsInternal.AppearancesSmall.Appearance = Appearance12
        ButtonTool40.SharedPropsInternal.Caption = "2D"
        Appearance13.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool41.SharedPropsInternal.AppearancesSmall.Appearance = Appearance13
        ButtonTool41.SharedPropsInternal.Caption = "3D"
        PopupMenuTool14.SharedPropsInternal.Caption = "Values"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Show_Values, ButtonTool42})
        Show_Values1.SharedPropsInternal.Caption = "Show Values"
        Hide_Values.SharedPropsInternal.Caption = "Hide Values"
        ButtonTool43.SharedPropsInternal.Caption = "1 - Transparent"
        ButtonTool44.SharedPropsInternal.Caption = "10 - Excel Type"
        Appearance14.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool45.SharedPropsInternal.AppearancesSmall.Appearance = Appearance14
        ButtonTool45.SharedPropsInternal.Caption = "Area"
        Appearance15.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool46.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        ButtonTool46.SharedPropsInternal.Caption = "Pie"
        PopupMenuTool15.SharedPropsInternal.Caption = "Legenda"
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool47, ButtonTool48})
        ButtonTool49.SharedPropsInternal.Caption = "Mostra Legenda"
        ButtonTool50.SharedPropsInternal.Caption = "Esconde Legenda"
        Me.sPopup.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool4, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, PopupMenuTool1, PopupMenuTool2, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, PopupMenuTool11, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, PopupMenuTool12, PopupMenuTool13, ButtonTool40, ButtonTool41, PopupMenuTool14, Show_Values1, Hide_Values, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, PopupMenuTool15, ButtonTool49, ButtonTool50})
        Me.sPopup.Visible = False
        '
        '_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom
        '
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 681)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.Name = "_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom"
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(838, 0)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left
        '
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 23)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.Name = "_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left"
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 658)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left.ToolbarsManager = Me.sPopup
        '
        '_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right
        '
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(838, 23)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.Name = "_PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right"
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 658)
        Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right.ToolbarsManager = Me.sPopup
        '
        'sFamLen
        '
        Appearance16.FontData.BoldAsString = "False"
        Me.sFamLen.Appearance = Appearance16
        ValueListItem3.DataValue = "ValueListItem0"
        ValueListItem3.DisplayText = "1"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "2"
        ValueListItem5.DataValue = "ValueListItem2"
        ValueListItem5.DisplayText = "3"
        ValueListItem6.DataValue = "ValueListItem3"
        ValueListItem6.DisplayText = "4"
        ValueListItem7.DataValue = "ValueListItem4"
        ValueListItem7.DisplayText = "5"
        Me.sFamLen.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7})
        Me.sFamLen.Location = New System.Drawing.Point(580, 464)
        Me.sFamLen.Name = "sFamLen"
        Me.sFamLen.Size = New System.Drawing.Size(56, 21)
        Me.sFamLen.TabIndex = 255
        Me.sFamLen.Text = "1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(476, 464)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 21)
        Me.Label10.TabIndex = 256
        Me.Label10.Text = "Family Len"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(388, 464)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(88, 21)
        Me.sFam.TabIndex = 258
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(324, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 21)
        Me.Label1.TabIndex = 257
        Me.Label1.Text = "Family"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(756, 544)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 21)
        Me.Label2.TabIndex = 263
        Me.Label2.Text = "PCFGRA_161"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        ChartArea1.AxisX.Interval = 1
        ChartArea1.AxisX.LabelStyle.Interval = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.Interval = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.Interval = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.MajorTickMark.Style = Dundas.Charting.WinControl.TickMarkStyle.None
        ChartArea1.AxisX2.LabelStyle.Interval = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX2.MajorGrid.Interval = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisX2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.Interval = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisX2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.Interval = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.Interval = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightSteelBlue
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.Interval = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.Interval = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisY2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY2.MajorGrid.Interval = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.Interval = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.DockToChartArea = "Default"
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(4, 24)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = CType(5, Dundas.Charting.WinControl.ChartColorPalette)
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.CustomAttributes = "LabelStyle=TopRight"
        Series1.Name = "Series1"
        Series1.ShadowOffset = 2
        Series1.ShowLabelAsValue = True
        Series1.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series1.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(832, 416)
        Me.Chart1.TabIndex = 250
        Title2.Name = "Title2"
        Title2.Text = "RobotNet"
        Title1.Name = "Title1"
        Title1.Text = "Sales by Family"
        Me.Chart1.Titles.Add(Title2)
        Me.Chart1.Titles.Add(Title1)
        '
        'PCFGRA_161_Sales_por_Family
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(838, 681)
        Me.sPopup.SetContextMenuUltra(Me, "gOptionsMenu")
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sFam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sFamLen)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.lFrom2)
        Me.Controls.Add(Me.lFrom)
        Me.Controls.Add(Me.sDateTo)
        Me.Controls.Add(Me.sDateFrom)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.Controls.Add(Me.lMapType)
        Me.Controls.Add(Me.btnCalcula)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnRetorna)
        Me.Controls.Add(Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFGRA_161_Sales_por_Family_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFGRA_161_Sales_por_Family"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet "
        Me.lMapType.ResumeLayout(False)
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart

End Class
