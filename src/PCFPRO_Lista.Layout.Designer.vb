Partial Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Lista))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quotations")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Serie")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ultimos")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Compostos")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Componentes")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("GenericProd")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ultimos")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Serie")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Armazens")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Componentes")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Stocks Fábrica")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("GenericProd")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clean")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quotations")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reels")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Compostos")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Product")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Product")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Preços")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Preços")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks Minímos")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks por Armazém")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Ecovalores")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("labels de Códigos de Barra")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catálogo com Fotos")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks Minímos")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Stocks por Armazém")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Ecovalores")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("labels de Códigos de Barra")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Catálogo com Fotos")
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.xiView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiEnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiPrintPrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiPrintStk = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiPrintStkMin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiPrintLabel = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiPrintCatalogo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiLast = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiMem = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiRecalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiSeq = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiSeqCod = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiSeqName = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiSeqRef = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiSeqRefGen = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFindCod = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFindName = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiDescobre = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFindRef = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFindRefGen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiArquivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiFabrico = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiSerials = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiExplode = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiimplode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.xiUltimos = New System.Windows.Forms.ToolStripMenuItem()
        Me.xiGeneric = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLimpa = New Infragistics.Win.Misc.UltraButton()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me.PCFPRO_Lista_Fill_Panel = New System.Windows.Forms.Panel()
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sGen = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.rbSem = New System.Windows.Forms.RadioButton()
        Me.rbCom = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbGen = New System.Windows.Forms.RadioButton()
        Me.rbCod = New System.Windows.Forms.RadioButton()
        Me.rbForn = New System.Windows.Forms.RadioButton()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenuPro = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFPRO_Lista_Fill_Panel.SuspendLayout()
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.SuspendLayout()
        CType(Me.NicePanel1, System.Windows.Forms.Control).SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenuPro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid2
        '
        Me.Grid2.AllowEditing = False
        Me.Grid2.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.Light3D
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.KeyActionTab = C1.Win.C1FlexGrid.KeyActionEnum.MoveDown
        Me.Grid2.Location = New System.Drawing.Point(151, 82)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 45
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 25
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(1197, 563)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 1
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiView, Me.ToolStripSeparator1, Me.xiEnc, Me.xiOrc, Me.xiTrans, Me.ToolStripSeparator2, Me.xiPrint, Me.ToolStripSeparator3, Me.xiLast, Me.xiMem, Me.xiRecalc, Me.ToolStripSeparator4, Me.xiSeq, Me.xiFind, Me.ToolStripSeparator5, Me.xiArquivo, Me.xiFabrico, Me.xiSerials, Me.xiExplode, Me.xiimplode, Me.ToolStripSeparator7, Me.xiUltimos, Me.xiGeneric})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(276, 686)
        '
        'xiView
        '
        Me.xiView.Image = CType(resources.GetObject("xiView.Image"), System.Drawing.Image)
        Me.xiView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiView.Name = "xiView"
        Me.xiView.Size = New System.Drawing.Size(275, 38)
        Me.xiView.Text = "View Product Card"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(272, 6)
        '
        'xiEnc
        '
        Me.xiEnc.Image = CType(resources.GetObject("xiEnc.Image"), System.Drawing.Image)
        Me.xiEnc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiEnc.Name = "xiEnc"
        Me.xiEnc.Size = New System.Drawing.Size(275, 38)
        Me.xiEnc.Text = "Client Orders"
        '
        'xiOrc
        '
        Me.xiOrc.Image = CType(resources.GetObject("xiOrc.Image"), System.Drawing.Image)
        Me.xiOrc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiOrc.Name = "xiOrc"
        Me.xiOrc.Size = New System.Drawing.Size(275, 38)
        Me.xiOrc.Text = "Quotations"
        '
        'xiTrans
        '
        Me.xiTrans.Image = CType(resources.GetObject("xiTrans.Image"), System.Drawing.Image)
        Me.xiTrans.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiTrans.Name = "xiTrans"
        Me.xiTrans.Size = New System.Drawing.Size(275, 38)
        Me.xiTrans.Text = "Transactions"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(272, 6)
        '
        'xiPrint
        '
        Me.xiPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiPrintPrc, Me.xiPrintStk, Me.xiPrintStkMin, Me.ToolStripSeparator8, Me.xiPrintLabel, Me.xiPrintCatalogo})
        Me.xiPrint.Image = CType(resources.GetObject("xiPrint.Image"), System.Drawing.Image)
        Me.xiPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiPrint.Name = "xiPrint"
        Me.xiPrint.Size = New System.Drawing.Size(275, 38)
        Me.xiPrint.Text = "Print"
        '
        'xiPrintPrc
        '
        Me.xiPrintPrc.Name = "xiPrintPrc"
        Me.xiPrintPrc.Size = New System.Drawing.Size(181, 22)
        Me.xiPrintPrc.Text = "Price List"
        '
        'xiPrintStk
        '
        Me.xiPrintStk.Name = "xiPrintStk"
        Me.xiPrintStk.Size = New System.Drawing.Size(181, 22)
        Me.xiPrintStk.Text = "Stocks List"
        '
        'xiPrintStkMin
        '
        Me.xiPrintStkMin.Name = "xiPrintStkMin"
        Me.xiPrintStkMin.Size = New System.Drawing.Size(181, 22)
        Me.xiPrintStkMin.Text = "Minimum Stocks"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(178, 6)
        '
        'xiPrintLabel
        '
        Me.xiPrintLabel.Name = "xiPrintLabel"
        Me.xiPrintLabel.Size = New System.Drawing.Size(181, 22)
        Me.xiPrintLabel.Text = "Barcodes"
        '
        'xiPrintCatalogo
        '
        Me.xiPrintCatalogo.Name = "xiPrintCatalogo"
        Me.xiPrintCatalogo.Size = New System.Drawing.Size(181, 22)
        Me.xiPrintCatalogo.Text = "Catalog with Photos"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(272, 6)
        '
        'xiLast
        '
        Me.xiLast.Image = CType(resources.GetObject("xiLast.Image"), System.Drawing.Image)
        Me.xiLast.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiLast.Name = "xiLast"
        Me.xiLast.Size = New System.Drawing.Size(275, 38)
        Me.xiLast.Text = "Last Code"
        '
        'xiMem
        '
        Me.xiMem.Image = CType(resources.GetObject("xiMem.Image"), System.Drawing.Image)
        Me.xiMem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiMem.Name = "xiMem"
        Me.xiMem.Size = New System.Drawing.Size(275, 38)
        Me.xiMem.Text = "Memorize Product Code"
        '
        'xiRecalc
        '
        Me.xiRecalc.Image = CType(resources.GetObject("xiRecalc.Image"), System.Drawing.Image)
        Me.xiRecalc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiRecalc.Name = "xiRecalc"
        Me.xiRecalc.Size = New System.Drawing.Size(275, 38)
        Me.xiRecalc.Text = "Recalc Monthly Sales"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(272, 6)
        '
        'xiSeq
        '
        Me.xiSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiSeqCod, Me.xiSeqName, Me.xiSeqRef, Me.xiSeqRefGen})
        Me.xiSeq.Image = CType(resources.GetObject("xiSeq.Image"), System.Drawing.Image)
        Me.xiSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiSeq.Name = "xiSeq"
        Me.xiSeq.Size = New System.Drawing.Size(275, 38)
        Me.xiSeq.Text = "Sequence"
        '
        'xiSeqCod
        '
        Me.xiSeqCod.Name = "xiSeqCod"
        Me.xiSeqCod.Size = New System.Drawing.Size(169, 22)
        Me.xiSeqCod.Text = "Code"
        '
        'xiSeqName
        '
        Me.xiSeqName.Name = "xiSeqName"
        Me.xiSeqName.Size = New System.Drawing.Size(169, 22)
        Me.xiSeqName.Text = "Name"
        '
        'xiSeqRef
        '
        Me.xiSeqRef.Name = "xiSeqRef"
        Me.xiSeqRef.Size = New System.Drawing.Size(169, 22)
        Me.xiSeqRef.Text = "Supplier Code"
        '
        'xiSeqRefGen
        '
        Me.xiSeqRefGen.Name = "xiSeqRefGen"
        Me.xiSeqRefGen.Size = New System.Drawing.Size(169, 22)
        Me.xiSeqRefGen.Text = "Generic Reference"
        '
        'xiFind
        '
        Me.xiFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.xiFindCod, Me.xiFindName, Me.xiDescobre, Me.xiFindRef, Me.xiFindRefGen})
        Me.xiFind.Image = CType(resources.GetObject("xiFind.Image"), System.Drawing.Image)
        Me.xiFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiFind.Name = "xiFind"
        Me.xiFind.Size = New System.Drawing.Size(275, 38)
        Me.xiFind.Text = "Search"
        '
        'xiFindCod
        '
        Me.xiFindCod.Name = "xiFindCod"
        Me.xiFindCod.Size = New System.Drawing.Size(172, 22)
        Me.xiFindCod.Text = "Code"
        '
        'xiFindName
        '
        Me.xiFindName.Name = "xiFindName"
        Me.xiFindName.Size = New System.Drawing.Size(172, 22)
        Me.xiFindName.Text = "Name"
        '
        'xiDescobre
        '
        Me.xiDescobre.Name = "xiDescobre"
        Me.xiDescobre.Size = New System.Drawing.Size(172, 22)
        Me.xiDescobre.Text = "Substring in Name"
        '
        'xiFindRef
        '
        Me.xiFindRef.Name = "xiFindRef"
        Me.xiFindRef.Size = New System.Drawing.Size(172, 22)
        Me.xiFindRef.Text = "Supplier Code"
        '
        'xiFindRefGen
        '
        Me.xiFindRefGen.Name = "xiFindRefGen"
        Me.xiFindRefGen.Size = New System.Drawing.Size(172, 22)
        Me.xiFindRefGen.Text = "Generic Reference"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(272, 6)
        '
        'xiArquivo
        '
        Me.xiArquivo.Image = CType(resources.GetObject("xiArquivo.Image"), System.Drawing.Image)
        Me.xiArquivo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiArquivo.Name = "xiArquivo"
        Me.xiArquivo.Size = New System.Drawing.Size(275, 38)
        Me.xiArquivo.Text = "Electronic Document Management"
        '
        'xiFabrico
        '
        Me.xiFabrico.Image = CType(resources.GetObject("xiFabrico.Image"), System.Drawing.Image)
        Me.xiFabrico.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiFabrico.Name = "xiFabrico"
        Me.xiFabrico.Size = New System.Drawing.Size(275, 38)
        Me.xiFabrico.Text = "Bill of Materials"
        '
        'xiSerials
        '
        Me.xiSerials.Image = CType(resources.GetObject("xiSerials.Image"), System.Drawing.Image)
        Me.xiSerials.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiSerials.Name = "xiSerials"
        Me.xiSerials.Size = New System.Drawing.Size(275, 38)
        Me.xiSerials.Text = "Serial Numbers"
        '
        'xiExplode
        '
        Me.xiExplode.Image = CType(resources.GetObject("xiExplode.Image"), System.Drawing.Image)
        Me.xiExplode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiExplode.Name = "xiExplode"
        Me.xiExplode.Size = New System.Drawing.Size(275, 38)
        Me.xiExplode.Text = "View Components (Explosion)"
        '
        'xiimplode
        '
        Me.xiimplode.Image = CType(resources.GetObject("xiimplode.Image"), System.Drawing.Image)
        Me.xiimplode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiimplode.Name = "xiimplode"
        Me.xiimplode.Size = New System.Drawing.Size(275, 38)
        Me.xiimplode.Text = "View Usages (Implosion)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(272, 6)
        '
        'xiUltimos
        '
        Me.xiUltimos.Image = CType(resources.GetObject("xiUltimos.Image"), System.Drawing.Image)
        Me.xiUltimos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiUltimos.Name = "xiUltimos"
        Me.xiUltimos.Size = New System.Drawing.Size(275, 38)
        Me.xiUltimos.Text = "Last Prices"
        '
        'xiGeneric
        '
        Me.xiGeneric.Image = CType(resources.GetObject("xiGeneric.Image"), System.Drawing.Image)
        Me.xiGeneric.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.xiGeneric.Name = "xiGeneric"
        Me.xiGeneric.Size = New System.Drawing.Size(275, 38)
        Me.xiGeneric.Text = "Generic Product Information "
        '
        'btnLimpa
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnLimpa.Appearance = Appearance3
        Me.btnLimpa.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnLimpa.Location = New System.Drawing.Point(69, 79)
        Me.btnLimpa.Name = "btnLimpa"
        Me.btnLimpa.Size = New System.Drawing.Size(42, 38)
        Me.btnLimpa.TabIndex = 421
        Me.ToolTip1.SetToolTip(Me.btnLimpa, "Limpa Filter")
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1348, 82)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(21, 563)
        Me.VScroll1.TabIndex = 87
        '
        'PCFPRO_Lista_Fill_Panel
        '
        Me.PCFPRO_Lista_Fill_Panel.Controls.Add(Me.PCFPRO_Lista_Fill_Panel_Fill_Panel)
        Me.PCFPRO_Lista_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFPRO_Lista_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFPRO_Lista_Fill_Panel.Location = New System.Drawing.Point(0, 25)
        Me.PCFPRO_Lista_Fill_Panel.Name = "PCFPRO_Lista_Fill_Panel"
        Me.PCFPRO_Lista_Fill_Panel.Size = New System.Drawing.Size(1369, 669)
        Me.PCFPRO_Lista_Fill_Panel.TabIndex = 96
        '
        'PCFPRO_Lista_Fill_Panel_Fill_Panel
        '
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.Grid2)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.NicePanel1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.VScroll1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Controls.Add(Me.StatusBar1)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 0)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Name = "PCFPRO_Lista_Fill_Panel_Fill_Panel"
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1369, 669)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.TabIndex = 96
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.GroupBox3)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Left
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFPRO"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = ""
        Me.NicePanel1.HeaderVisible = False
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 82)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(151, 563)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 415
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLimpa)
        Me.GroupBox3.Controls.Add(Me.sGen)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 283)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 128)
        Me.GroupBox3.TabIndex = 420
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filter"
        '
        'sGen
        '
        Me.sGen.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Suggest
        Me.sGen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2003
        Me.sGen.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sGen.Location = New System.Drawing.Point(12, 40)
        Me.sGen.MaxMRUItems = 30
        Me.sGen.Name = "sGen"
        Me.sGen.Size = New System.Drawing.Size(101, 21)
        Me.sGen.TabIndex = 421
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Family"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbTodos)
        Me.GroupBox2.Controls.Add(Me.rbSem)
        Me.GroupBox2.Controls.Add(Me.rbCom)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 164)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 105)
        Me.GroupBox2.TabIndex = 420
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stock"
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(12, 19)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(36, 17)
        Me.rbTodos.TabIndex = 423
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "All"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbSem
        '
        Me.rbSem.AutoSize = True
        Me.rbSem.Location = New System.Drawing.Point(12, 69)
        Me.rbSem.Name = "rbSem"
        Me.rbSem.Size = New System.Drawing.Size(93, 17)
        Me.rbSem.TabIndex = 425
        Me.rbSem.Text = "Without Stock"
        Me.rbSem.UseVisualStyleBackColor = True
        '
        'rbCom
        '
        Me.rbCom.AutoSize = True
        Me.rbCom.Location = New System.Drawing.Point(12, 42)
        Me.rbCom.Name = "rbCom"
        Me.rbCom.Size = New System.Drawing.Size(78, 17)
        Me.rbCom.TabIndex = 424
        Me.rbCom.Text = "With Stock"
        Me.rbCom.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbGen)
        Me.GroupBox1.Controls.Add(Me.rbCod)
        Me.GroupBox1.Controls.Add(Me.rbForn)
        Me.GroupBox1.Controls.Add(Me.rbName)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(126, 125)
        Me.GroupBox1.TabIndex = 420
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sequence"
        '
        'rbGen
        '
        Me.rbGen.AutoSize = True
        Me.rbGen.Location = New System.Drawing.Point(9, 96)
        Me.rbGen.Name = "rbGen"
        Me.rbGen.Size = New System.Drawing.Size(90, 17)
        Me.rbGen.TabIndex = 423
        Me.rbGen.Text = "Generic Code"
        Me.rbGen.UseVisualStyleBackColor = True
        '
        'rbCod
        '
        Me.rbCod.AutoSize = True
        Me.rbCod.Checked = True
        Me.rbCod.Location = New System.Drawing.Point(9, 22)
        Me.rbCod.Name = "rbCod"
        Me.rbCod.Size = New System.Drawing.Size(50, 17)
        Me.rbCod.TabIndex = 420
        Me.rbCod.TabStop = True
        Me.rbCod.Text = "Code"
        Me.rbCod.UseVisualStyleBackColor = True
        '
        'rbForn
        '
        Me.rbForn.AutoSize = True
        Me.rbForn.Location = New System.Drawing.Point(9, 72)
        Me.rbForn.Name = "rbForn"
        Me.rbForn.Size = New System.Drawing.Size(83, 17)
        Me.rbForn.TabIndex = 422
        Me.rbForn.Text = "Supplier Ref"
        Me.rbForn.UseVisualStyleBackColor = True
        '
        'rbName
        '
        Me.rbName.AutoSize = True
        Me.rbName.Location = New System.Drawing.Point(9, 45)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(53, 17)
        Me.rbName.TabIndex = 421
        Me.rbName.Text = "Name"
        Me.rbName.UseVisualStyleBackColor = True
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 563)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.PCFPRO_Lista_Fill_Panel_Fill_Panel
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Random
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.True
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(68, 167)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(1372, 112)
        ButtonTool1.InstanceProps.RecentlyUsed = False
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Hidden
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.False
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Office2003
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool14.SharedPropsInternal.Caption = "Prices"
        ButtonTool14.SharedPropsInternal.ToolTipText = "View Last Prices for one Product"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool15.SharedPropsInternal.Caption = "Serial Numbers"
        ButtonTool15.SharedPropsInternal.ToolTipText = "Serial Numbers for one Product"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool16.SharedPropsInternal.Caption = "Warehouses"
        ButtonTool16.SharedPropsInternal.ToolTipText = "Stocks by Warehouse"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool17.SharedPropsInternal.Caption = "Components"
        ButtonTool17.SharedPropsInternal.ToolTipText = "Bill of Materials for one Product"
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool18.SharedPropsInternal.Caption = "Factory tocks"
        ButtonTool18.SharedPropsInternal.ToolTipText = "Stocks on a remote location"
        Appearance48.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool19.SharedPropsInternal.Caption = "Information"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Generic Information about a Product"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool20.SharedPropsInternal.Caption = "Pg Up"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool21.SharedPropsInternal.Caption = "Pg Dn"
        Appearance49.Image = CType(resources.GetObject("Appearance49.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool22.SharedPropsInternal.Caption = "Filter off"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Clean Filter"
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool23.SharedPropsInternal.Caption = "Return"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool24.SharedPropsInternal.Caption = "Help"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool25.SharedPropsInternal.Caption = "Data"
        ButtonTool25.SharedPropsInternal.ToolTipText = "View Data about a Product"
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool26.SharedPropsInternal.Caption = "Client Orders"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Orders for a Products"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool27.SharedPropsInternal.Caption = "Transactions"
        ButtonTool27.SharedPropsInternal.ToolTipText = "Transactions for a Product"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool28.SharedPropsInternal.Caption = "Quotations"
        ButtonTool28.SharedPropsInternal.ToolTipText = "Prposals for a Product"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool29.SharedPropsInternal.Caption = "Reels"
        ButtonTool29.SharedPropsInternal.ToolTipText = "List of Reels for a Product (Cable)"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool30.SharedPropsInternal.Caption = "Bill of Materials"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Management of Composite Products"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool31.SharedPropsInternal.Caption = "Scanner"
        ButtonTool31.SharedPropsInternal.ToolTipText = "Electronic Document Management"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool32.SharedPropsInternal.Caption = "Menu"
        ButtonTool32.SharedPropsInternal.ToolTipText = "Options Menu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool33.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool33.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool33.SharedPropsInternal.ToolTipText = "Virtual Keyboard"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1369, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 563)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1369, 82)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 645)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1369, 0)
        Me._PCFPRO_Lista_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 645)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance16
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance17
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Text
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.Text
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "JalvoTro"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licensed to:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Northwind Labs 2017"
        UltraStatusPanel8.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1369, 24)
        Me.StatusBar1.TabIndex = 416
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Left
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 25)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Left"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 669)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenuPro
        '
        'MainMenuPro
        '
        Me.MainMenuPro.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.True
        Me.MainMenuPro.DesignerFlags = 1
        Me.MainMenuPro.DockWithinContainer = Me
        Me.MainMenuPro.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenuPro.LockToolbars = True
        Me.MainMenuPro.ShowFullMenusDelay = 0
        Me.MainMenuPro.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.FloatingLocation = New System.Drawing.Point(987, 465)
        UltraToolbar2.FloatingSize = New System.Drawing.Size(107, 72)
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34, PopupMenuTool1})
        UltraToolbar2.Text = "UltraToolbar1"
        Me.MainMenuPro.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool35.SharedPropsInternal.Caption = "New Product"
        ButtonTool35.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        ButtonTool36.SharedPropsInternal.Caption = "List of Preços"
        ButtonTool36.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        PopupMenuTool2.SharedPropsInternal.Caption = "Reports"
        ButtonTool42.InstanceProps.IsFirstInGroup = True
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43})
        ButtonTool44.SharedPropsInternal.Caption = "List of Stocks"
        ButtonTool45.SharedPropsInternal.Caption = "List of Stocks Minímos"
        ButtonTool46.SharedPropsInternal.Caption = "List of Stocks por Armazém"
        ButtonTool47.SharedPropsInternal.Caption = "List of Ecovalores"
        ButtonTool48.SharedPropsInternal.Caption = "labels de Códigos de Barra"
        ButtonTool49.SharedPropsInternal.Caption = "Catálogo com Fotos"
        Me.MainMenuPro.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool36, PopupMenuTool2, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Right
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1369, 25)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Right"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 669)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenuPro
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Top
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Top"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1369, 25)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenuPro
        '
        '_PCFPRO_Lista_Toolbars_Dock_Area_Bottom
        '
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 694)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Name = "_PCFPRO_Lista_Toolbars_Dock_Area_Bottom"
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1369, 0)
        Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenuPro
        '
        'PCFPRO_Lista
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1369, 694)
        Me.Controls.Add(Me.PCFPRO_Lista_Fill_Panel)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFPRO_Lista_Toolbars_Dock_Area_Bottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimumSize = New System.Drawing.Size(320, 320)
        Me.Name = "PCFPRO_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalvoTro"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFPRO_Lista_Fill_Panel.ResumeLayout(False)
        Me.PCFPRO_Lista_Fill_Panel_Fill_Panel.ResumeLayout(False)
        CType(Me.NicePanel1, System.Windows.Forms.Control).ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sGen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenuPro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
