<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFGRA_182_Total_Invoices
    Inherits System.Windows.Forms.Form

    'Form esta substituindo Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFGRA_182_Total_Invoices))
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea()
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend()
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Series2 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series()
        Dim Title1 As Dundas.Charting.WinControl.Title = New Dundas.Charting.WinControl.Title()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gOptionsMenu")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gMoldura")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vista")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valores")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Legendas")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gFormato")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("BG")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AM")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AQ")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TB")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AZ")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TC")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CH")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gTipo")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCircular")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurva")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gBarras")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCilindros")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gLinhas")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCurva")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("gMoldura")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Vista")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Predefinidos")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("2D")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("3D")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Valores")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Values")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Values")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("TR")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("EX")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gArea")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("gCircular")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Legendas")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Legends")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Legends")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Show Legends")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Hide Legends")
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VendControl = New Infragistics.Win.Misc.UltraButton()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cbTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.btnCopy = New Infragistics.Win.Misc.UltraButton()
        Me.btnRetorna = New Infragistics.Win.Misc.UltraButton()
        Me.btnCalcula = New Infragistics.Win.Misc.UltraButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chart1 = New Dundas.Charting.WinControl.Chart()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.sPopup = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
        Me.UltraLabel1.TabIndex = 184
        Me.UltraLabel1.Text = "Total Sales"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(184, 504)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 183
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(184, 480)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 182
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sCliCode.Location = New System.Drawing.Point(72, 480)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(104, 21)
        Me.sCliCode.TabIndex = 169
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 504)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 21)
        Me.Label11.TabIndex = 181
        Me.Label11.Text = "Salesperson"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 480)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 21)
        Me.Label12.TabIndex = 180
        Me.Label12.Text = "Client"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbFrom
        '
        Me.cbFrom.DateButtons.Add(DateButton1)
        Me.cbFrom.Location = New System.Drawing.Point(72, 456)
        Me.cbFrom.Name = "cbFrom"
        Me.cbFrom.NonAutoSizeHeight = 16
        Me.cbFrom.Size = New System.Drawing.Size(104, 21)
        Me.cbFrom.TabIndex = 167
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Me.sVendCode.Location = New System.Drawing.Point(72, 504)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(104, 21)
        Me.sVendCode.TabIndex = 170
        '
        'cbTo
        '
        Me.cbTo.DateButtons.Add(DateButton2)
        Me.cbTo.Location = New System.Drawing.Point(208, 456)
        Me.cbTo.Name = "cbTo"
        Me.cbTo.NonAutoSizeHeight = 24
        Me.cbTo.Size = New System.Drawing.Size(104, 21)
        Me.cbTo.TabIndex = 168
        '
        'btnCopy
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCopy.Appearance = Appearance2
        Me.btnCopy.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCopy.Location = New System.Drawing.Point(384, 480)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(96, 44)
        Me.btnCopy.TabIndex = 173
        Me.btnCopy.Text = "Copy"
        '
        'btnRetorna
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnRetorna.Appearance = Appearance3
        Me.btnRetorna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnRetorna.Location = New System.Drawing.Point(592, 480)
        Me.btnRetorna.Name = "btnRetorna"
        Me.btnRetorna.Size = New System.Drawing.Size(96, 44)
        Me.btnRetorna.TabIndex = 172
        Me.btnRetorna.Text = "Return"
        '
        'btnCalcula
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnCalcula.Appearance = Appearance4
        Me.btnCalcula.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalcula.Location = New System.Drawing.Point(488, 480)
        Me.btnCalcula.Name = "btnCalcula"
        Me.btnCalcula.Size = New System.Drawing.Size(96, 44)
        Me.btnCalcula.TabIndex = 171
        Me.btnCalcula.Text = "Compute"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(176, 456)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 21)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "to"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 456)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 21)
        Me.Label1.TabIndex = 175
        Me.Label1.Text = "From"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightSlateGray
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.LightBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin6
        ChartArea1.Area3DStyle.Enable3D = True
        ChartArea1.AxisX.LabelStyle.Interval = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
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
        ChartArea1.AxisX2.LabelStyle.Interval = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffset = 0
        ChartArea1.AxisX2.LabelStyle.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LabelStyle.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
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
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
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
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.AxisY2.MajorGrid.Interval = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffset = 0
        ChartArea1.AxisY2.MajorGrid.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorGrid.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.Interval = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffset = 0
        ChartArea1.AxisY2.MajorTickMark.IntervalOffsetType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.AxisY2.MajorTickMark.IntervalType = Dundas.Charting.WinControl.DateTimeIntervalType.Auto
        ChartArea1.BackColor = System.Drawing.Color.Lavender
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(120, 64, 64, 64)
        ChartArea1.BorderStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        ChartArea1.Name = "Default"
        ChartArea1.ShadowOffset = 2
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.sPopup.SetContextMenuUltra(Me.Chart1, "gOptionsMenu")
        Legend1.BackColor = System.Drawing.Color.Lavender
        Legend1.BorderColor = System.Drawing.Color.Gray
        Legend1.Name = "Default"
        Legend1.ShadowOffset = 2
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(1, 56)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = Dundas.Charting.WinControl.ChartColorPalette.Pastel
        Series1.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series1.Name = "Sales"
        Series1.ShadowOffset = 2
        Series1.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series1.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Series2.Name = "Profit"
        Series2.ShadowOffset = 2
        Series2.XValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Series2.YValueType = Dundas.Charting.WinControl.ChartValueTypes.Double
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(688, 376)
        Me.Chart1.TabIndex = 185
        Title1.Name = "Title1"
        Me.Chart1.Titles.Add(Title1)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(548, 456)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "Label2"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(240, 512)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 16)
        Me.Label17.TabIndex = 195
        Me.Label17.Text = "PCFGRA_182"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_PCF182_Total_Invoices_Toolbars_Dock_Area_Top
        '
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.Name = "_PCF182_Total_Invoices_Toolbars_Dock_Area_Top"
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(696, 0)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top.ToolbarsManager = Me.sPopup
        '
        'sPopup
        '
        Me.sPopup.DesignerFlags = 0
        Me.sPopup.DockWithinContainer = Me
        Me.sPopup.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.sPopup.ShowFullMenusDelay = 500
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Floating
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(410, 322)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(130, 44)
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1})
        UltraToolbar1.Text = "UltraToolbar1"
        UltraToolbar1.Visible = False
        Me.sPopup.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Appearance5.BackColor = System.Drawing.Color.AliceBlue
        PopupMenuTool2.Settings.SideStripAppearance = Appearance5
        PopupMenuTool2.Settings.SideStripWidth = 20
        PopupMenuTool2.SharedPropsInternal.Caption = "Opções para Gráfico"
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool3, PopupMenuTool4, PopupMenuTool5, PopupMenuTool6, PopupMenuTool7, PopupMenuTool8})
        ButtonTool1.SharedPropsInternal.Caption = "7 - Blue Metalic"
        ButtonTool2.SharedPropsInternal.Caption = "4 - Prunes"
        ButtonTool3.SharedPropsInternal.Caption = "6 - Hearth Tones"
        ButtonTool4.SharedPropsInternal.Caption = "3 - Beige"
        Appearance6.Image = resources.GetObject("Appearance6.Image")
        PopupMenuTool9.SharedPropsInternal.AppearancesSmall.Appearance = Appearance6
        PopupMenuTool9.SharedPropsInternal.Caption = "Aspect"
        PopupMenuTool9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13})
        PopupMenuTool10.SharedPropsInternal.Caption = "Graph Type"
        PopupMenuTool10.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19})
        Appearance7.Image = resources.GetObject("Appearance7.Image")
        ButtonTool20.SharedPropsInternal.AppearancesSmall.Appearance = Appearance7
        ButtonTool20.SharedPropsInternal.Caption = "Columns"
        ButtonTool21.SharedPropsInternal.Caption = "Cylinders"
        ButtonTool22.SharedPropsInternal.Caption = "Line"
        ButtonTool23.SharedPropsInternal.Caption = "Curve"
        Appearance8.Image = resources.GetObject("Appearance8.Image")
        PopupMenuTool11.SharedPropsInternal.AppearancesSmall.Appearance = Appearance8
        PopupMenuTool11.SharedPropsInternal.Caption = "Frame"
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28})
        ButtonTool29.SharedPropsInternal.Caption = "Emboss"
        ButtonTool30.SharedPropsInternal.Caption = "Raised"
        ButtonTool31.SharedPropsInternal.Caption = "Sunken"
        ButtonTool32.SharedPropsInternal.Caption = "Rounded"
        ButtonTool33.SharedPropsInternal.Caption = "Square"
        ButtonTool34.SharedPropsInternal.Caption = "Rounded Interior"
        ButtonTool35.SharedPropsInternal.Caption = "8 - Shades of Grey"
        ButtonTool36.SharedPropsInternal.Caption = "9 - Chocolate"
        ButtonTool37.SharedPropsInternal.Caption = "5 - Aquarium"
        Appearance9.Image = resources.GetObject("Appearance9.Image")
        PopupMenuTool12.SharedPropsInternal.AppearancesSmall.Appearance = Appearance9
        PopupMenuTool12.SharedPropsInternal.Caption = "View"
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool38, ButtonTool39})
        Appearance10.Image = resources.GetObject("Appearance10.Image")
        PopupMenuTool13.SharedPropsInternal.AppearancesSmall.Appearance = Appearance10
        PopupMenuTool13.SharedPropsInternal.Caption = "Predefined"
        Appearance11.Image = resources.GetObject("Appearance11.Image")
        ButtonTool40.SharedPropsInternal.AppearancesSmall.Appearance = Appearance11
        ButtonTool40.SharedPropsInternal.Caption = "2D"
        Appearance12.Image = resources.GetObject("Appearance12.Image")
        ButtonTool41.SharedPropsInternal.AppearancesSmall.Appearance = Appearance12
        ButtonTool41.SharedPropsInternal.Caption = "3D"
        PopupMenuTool14.SharedPropsInternal.Caption = "Values"
        PopupMenuTool14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool42, ButtonTool43})
        ButtonTool44.SharedPropsInternal.Caption = "Show Values"
        ButtonTool45.SharedPropsInternal.Caption = "Hide Values"
        ButtonTool46.SharedPropsInternal.Caption = "1 - Transparent"
        ButtonTool47.SharedPropsInternal.Caption = "10 - Excel Type"
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        ButtonTool48.SharedPropsInternal.AppearancesSmall.Appearance = Appearance13
        ButtonTool48.SharedPropsInternal.Caption = "Area"
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        ButtonTool49.SharedPropsInternal.AppearancesSmall.Appearance = Appearance14
        ButtonTool49.SharedPropsInternal.Caption = "Pie"
        PopupMenuTool15.SharedPropsInternal.Caption = "Legends"
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool50, ButtonTool51})
        ButtonTool52.SharedPropsInternal.Caption = "Show Legends"
        ButtonTool53.SharedPropsInternal.Caption = "Hide Legends"
        Me.sPopup.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, PopupMenuTool9, PopupMenuTool10, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, PopupMenuTool11, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, PopupMenuTool12, PopupMenuTool13, ButtonTool40, ButtonTool41, PopupMenuTool14, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49, PopupMenuTool15, ButtonTool52, ButtonTool53})
        Me.sPopup.Visible = False
        '
        '_PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom
        '
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 537)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.Name = "_PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom"
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(696, 0)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.sPopup
        '
        '_PCF182_Total_Invoices_Toolbars_Dock_Area_Left
        '
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 0)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.Name = "_PCF182_Total_Invoices_Toolbars_Dock_Area_Left"
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 537)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left.ToolbarsManager = Me.sPopup
        '
        '_PCF182_Total_Invoices_Toolbars_Dock_Area_Right
        '
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.WhiteSmoke
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(696, 0)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.Name = "_PCF182_Total_Invoices_Toolbars_Dock_Area_Right"
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 537)
        Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right.ToolbarsManager = Me.sPopup
        '
        'PCFGRA_182_Total_Invoices
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(696, 537)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.CliControl)
        Me.Controls.Add(Me.sCliCode)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cbFrom)
        Me.Controls.Add(Me.sVendCode)
        Me.Controls.Add(Me.cbTo)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnRetorna)
        Me.Controls.Add(Me.btnCalcula)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.VendControl)
        Me.Controls.Add(Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFGRA_182_Total_Invoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPopup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cbTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents btnCopy As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRetorna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCalcula As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sPopup As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _PCF182_Total_Invoices_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF182_Total_Invoices_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF182_Total_Invoices_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCF182_Total_Invoices_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
