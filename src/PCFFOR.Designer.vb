Partial Class PCFFOR
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mxView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxOrders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxTransactions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxInvoices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxCurrentAcct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxMemorize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequênciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSeqName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSearchCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSearchName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxSubstring As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxVAT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mxDiscounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxEDS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mxCRM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLimpa As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbCongelados As System.Windows.Forms.RadioButton
    Friend WithEvents rbActivos As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbCod As System.Windows.Forms.RadioButton
    Friend WithEvents rbSin As System.Windows.Forms.RadioButton
    Friend WithEvents rbName As System.Windows.Forms.RadioButton
    Friend WithEvents Toolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents PCFFOR_Fill_Panel_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents VScroll1 As Infragistics.Win.UltraWinScrollBar.UltraScrollBar
    Friend WithEvents _PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents MainMenu01 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents PCFFOR_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents _PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents mxAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xSeqVat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFFOR))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Locais")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel7 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel8 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Supplier")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Supplier")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Suppliers")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Suppliers")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier Data")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mailing Labels")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Address Label")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier Data")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mailing Labels")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Address Label")
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLimpa = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbCongelados = New System.Windows.Forms.RadioButton
        Me.rbActivos = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbCod = New System.Windows.Forms.RadioButton
        Me.rbSin = New System.Windows.Forms.RadioButton
        Me.rbName = New System.Windows.Forms.RadioButton
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mxAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mxView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mxOrders = New System.Windows.Forms.ToolStripMenuItem
        Me.mxTransactions = New System.Windows.Forms.ToolStripMenuItem
        Me.mxInvoices = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mxPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mxCurrentAcct = New System.Windows.Forms.ToolStripMenuItem
        Me.mxMemorize = New System.Windows.Forms.ToolStripMenuItem
        Me.SequênciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqCode = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSeqName = New System.Windows.Forms.ToolStripMenuItem
        Me.PesquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSearchCode = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSearchName = New System.Windows.Forms.ToolStripMenuItem
        Me.mxSubstring = New System.Windows.Forms.ToolStripMenuItem
        Me.mxVAT = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mxDiscounts = New System.Windows.Forms.ToolStripMenuItem
        Me.mxEDS = New System.Windows.Forms.ToolStripMenuItem
        Me.mxCRM = New System.Windows.Forms.ToolStripMenuItem
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.PCFFOR_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel = New System.Windows.Forms.Panel
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.MainMenu01 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.PCFFOR_Fill_Panel = New System.Windows.Forms.Panel
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.xSeqVat = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFFOR_Fill_Panel_Fill_Panel.SuspendLayout()
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCFFOR_Fill_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grid2
        '
        Me.Grid2.AllowEditing = False
        Me.Grid2.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid2.BackColor = System.Drawing.Color.LavenderBlush
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.Location = New System.Drawing.Point(151, 0)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 37
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 25
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(1154, 661)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 81
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'btnLimpa
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnLimpa.Appearance = Appearance3
        Me.btnLimpa.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnLimpa.Location = New System.Drawing.Point(73, 76)
        Me.btnLimpa.Name = "btnLimpa"
        Me.btnLimpa.Size = New System.Drawing.Size(42, 38)
        Me.btnLimpa.TabIndex = 422
        Me.ToolTip1.SetToolTip(Me.btnLimpa, "Limpa Filter")
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.[NONE]
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.[DEFAULT]
        ContainerImage3.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage3
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.GroupBox3)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.GroupBox1)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Left
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.[NONE]
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PCFPRO"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.[NONE]
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = ""
        Me.NicePanel1.HeaderVisible = False
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(151, 661)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.ThinBorder
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradientBidirectional
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.[DEFAULT]
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.ExtraLarge
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel1.Style = PanelStyle3
        Me.NicePanel1.TabIndex = 419
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnLimpa)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.sType)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(126, 124)
        Me.GroupBox3.TabIndex = 421
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filter"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Supplier Type"
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(10, 38)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(107, 21)
        Me.sType.TabIndex = 421
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbTodos)
        Me.GroupBox2.Controls.Add(Me.rbCongelados)
        Me.GroupBox2.Controls.Add(Me.rbActivos)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(126, 105)
        Me.GroupBox2.TabIndex = 420
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status"
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Checked = True
        Me.rbTodos.Location = New System.Drawing.Point(12, 25)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(36, 17)
        Me.rbTodos.TabIndex = 423
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "All"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbCongelados
        '
        Me.rbCongelados.AutoSize = True
        Me.rbCongelados.Location = New System.Drawing.Point(12, 69)
        Me.rbCongelados.Name = "rbCongelados"
        Me.rbCongelados.Size = New System.Drawing.Size(57, 17)
        Me.rbCongelados.TabIndex = 425
        Me.rbCongelados.Text = "Frozen"
        Me.rbCongelados.UseVisualStyleBackColor = True
        '
        'rbActivos
        '
        Me.rbActivos.AutoSize = True
        Me.rbActivos.Location = New System.Drawing.Point(12, 46)
        Me.rbActivos.Name = "rbActivos"
        Me.rbActivos.Size = New System.Drawing.Size(55, 17)
        Me.rbActivos.TabIndex = 424
        Me.rbActivos.Text = "Active"
        Me.rbActivos.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbCod)
        Me.GroupBox1.Controls.Add(Me.rbSin)
        Me.GroupBox1.Controls.Add(Me.rbName)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(126, 108)
        Me.GroupBox1.TabIndex = 420
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sequence"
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
        'rbSin
        '
        Me.rbSin.AutoSize = True
        Me.rbSin.Location = New System.Drawing.Point(9, 72)
        Me.rbSin.Name = "rbSin"
        Me.rbSin.Size = New System.Drawing.Size(86, 17)
        Me.rbSin.TabIndex = 422
        Me.rbSin.Text = "VAT Number"
        Me.rbSin.UseVisualStyleBackColor = True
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAdd, Me.mxView, Me.ToolStripSeparator1, Me.mxOrders, Me.mxTransactions, Me.mxInvoices, Me.ToolStripSeparator2, Me.mxPrint, Me.ToolStripSeparator3, Me.mxCurrentAcct, Me.mxMemorize, Me.SequênciaToolStripMenuItem, Me.PesquisaToolStripMenuItem, Me.ToolStripSeparator5, Me.mxDiscounts, Me.mxEDS, Me.mxCRM})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(307, 522)
        '
        'mxAdd
        '
        Me.mxAdd.Image = CType(resources.GetObject("mxAdd.Image"), System.Drawing.Image)
        Me.mxAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAdd.Name = "mxAdd"
        Me.mxAdd.Size = New System.Drawing.Size(306, 38)
        Me.mxAdd.Text = "Add a New Supplier"
        '
        'mxView
        '
        Me.mxView.Image = CType(resources.GetObject("mxView.Image"), System.Drawing.Image)
        Me.mxView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxView.Name = "mxView"
        Me.mxView.Size = New System.Drawing.Size(306, 38)
        Me.mxView.Text = "View/Modify Supplier Card"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(303, 6)
        '
        'mxOrders
        '
        Me.mxOrders.Image = CType(resources.GetObject("mxOrders.Image"), System.Drawing.Image)
        Me.mxOrders.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxOrders.Name = "mxOrders"
        Me.mxOrders.Size = New System.Drawing.Size(306, 38)
        Me.mxOrders.Text = "Supplier Orders"
        '
        'mxTransactions
        '
        Me.mxTransactions.Image = CType(resources.GetObject("mxTransactions.Image"), System.Drawing.Image)
        Me.mxTransactions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTransactions.Name = "mxTransactions"
        Me.mxTransactions.Size = New System.Drawing.Size(306, 38)
        Me.mxTransactions.Text = "Transactions"
        '
        'mxInvoices
        '
        Me.mxInvoices.Image = CType(resources.GetObject("mxInvoices.Image"), System.Drawing.Image)
        Me.mxInvoices.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxInvoices.Name = "mxInvoices"
        Me.mxInvoices.Size = New System.Drawing.Size(306, 38)
        Me.mxInvoices.Text = "Invoices"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(303, 6)
        '
        'mxPrint
        '
        Me.mxPrint.Image = CType(resources.GetObject("mxPrint.Image"), System.Drawing.Image)
        Me.mxPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrint.Name = "mxPrint"
        Me.mxPrint.Size = New System.Drawing.Size(306, 38)
        Me.mxPrint.Text = "Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(303, 6)
        '
        'mxCurrentAcct
        '
        Me.mxCurrentAcct.Image = CType(resources.GetObject("mxCurrentAcct.Image"), System.Drawing.Image)
        Me.mxCurrentAcct.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxCurrentAcct.Name = "mxCurrentAcct"
        Me.mxCurrentAcct.Size = New System.Drawing.Size(306, 38)
        Me.mxCurrentAcct.Text = "Current Account (Supplier)"
        '
        'mxMemorize
        '
        Me.mxMemorize.Image = CType(resources.GetObject("mxMemorize.Image"), System.Drawing.Image)
        Me.mxMemorize.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxMemorize.Name = "mxMemorize"
        Me.mxMemorize.Size = New System.Drawing.Size(306, 38)
        Me.mxMemorize.Text = "Memorize Supplier Code"
        '
        'SequênciaToolStripMenuItem
        '
        Me.SequênciaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqCode, Me.mxSeqName, Me.xSeqVat})
        Me.SequênciaToolStripMenuItem.Image = CType(resources.GetObject("SequênciaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SequênciaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SequênciaToolStripMenuItem.Name = "SequênciaToolStripMenuItem"
        Me.SequênciaToolStripMenuItem.Size = New System.Drawing.Size(306, 38)
        Me.SequênciaToolStripMenuItem.Text = "Sequence"
        '
        'mxSeqCode
        '
        Me.mxSeqCode.Name = "mxSeqCode"
        Me.mxSeqCode.Size = New System.Drawing.Size(152, 22)
        Me.mxSeqCode.Text = "Supplier Code"
        '
        'mxSeqName
        '
        Me.mxSeqName.Name = "mxSeqName"
        Me.mxSeqName.Size = New System.Drawing.Size(152, 22)
        Me.mxSeqName.Text = "Name"
        '
        'PesquisaToolStripMenuItem
        '
        Me.PesquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSearchCode, Me.mxSearchName, Me.mxSubstring, Me.mxVAT})
        Me.PesquisaToolStripMenuItem.Image = CType(resources.GetObject("PesquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesquisaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesquisaToolStripMenuItem.Name = "PesquisaToolStripMenuItem"
        Me.PesquisaToolStripMenuItem.Size = New System.Drawing.Size(306, 38)
        Me.PesquisaToolStripMenuItem.Text = "Search"
        '
        'mxSearchCode
        '
        Me.mxSearchCode.Name = "mxSearchCode"
        Me.mxSearchCode.Size = New System.Drawing.Size(172, 22)
        Me.mxSearchCode.Text = "Supplier Code"
        '
        'mxSearchName
        '
        Me.mxSearchName.Name = "mxSearchName"
        Me.mxSearchName.Size = New System.Drawing.Size(172, 22)
        Me.mxSearchName.Text = "Name"
        '
        'mxSubstring
        '
        Me.mxSubstring.Name = "mxSubstring"
        Me.mxSubstring.Size = New System.Drawing.Size(172, 22)
        Me.mxSubstring.Text = "Substring in Name"
        '
        'mxVAT
        '
        Me.mxVAT.Name = "mxVAT"
        Me.mxVAT.Size = New System.Drawing.Size(172, 22)
        Me.mxVAT.Text = "VAT Number"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(303, 6)
        '
        'mxDiscounts
        '
        Me.mxDiscounts.Image = CType(resources.GetObject("mxDiscounts.Image"), System.Drawing.Image)
        Me.mxDiscounts.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxDiscounts.Name = "mxDiscounts"
        Me.mxDiscounts.Size = New System.Drawing.Size(306, 38)
        Me.mxDiscounts.Text = "Table of Supplier Discounts"
        '
        'mxEDS
        '
        Me.mxEDS.Image = CType(resources.GetObject("mxEDS.Image"), System.Drawing.Image)
        Me.mxEDS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxEDS.Name = "mxEDS"
        Me.mxEDS.Size = New System.Drawing.Size(306, 38)
        Me.mxEDS.Text = "Electronic Document Management (EDS)"
        '
        'mxCRM
        '
        Me.mxCRM.Image = CType(resources.GetObject("mxCRM.Image"), System.Drawing.Image)
        Me.mxCRM.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxCRM.Name = "mxCRM"
        Me.mxCRM.Size = New System.Drawing.Size(306, 38)
        Me.mxCRM.Text = "Activities (CRM)"
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.PCFFOR_Fill_Panel_Fill_Panel
        Me.Toolbar1.ImageSizeLarge = New System.Drawing.Size(48, 48)
        Me.Toolbar1.LockToolbars = True
        Me.Toolbar1.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.Toolbar1.ShowFullMenusDelay = 500
        Me.Toolbar1.ShowMenuShadows = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.ShowQuickCustomizeButton = False
        Me.Toolbar1.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(68, 167)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(1372, 112)
        ButtonTool1.InstanceProps.RecentlyUsed = False
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Rounded2
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.Left
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Rounded2
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Solid
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool12.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool12.SharedPropsInternal.Caption = "Return"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool13.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool13.SharedPropsInternal.Caption = "Help"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool14.SharedPropsInternal.Caption = "Supplier Details"
        ButtonTool14.SharedPropsInternal.ToolTipText = "View Supplier Data"
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool15.SharedPropsInternal.Caption = "Supplier Orders"
        ButtonTool15.SharedPropsInternal.ToolTipText = "Orders for a Supplier"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool16.SharedPropsInternal.Caption = "Transactions"
        ButtonTool16.SharedPropsInternal.ToolTipText = "Transactions for a Supplier"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool17.SharedPropsInternal.Caption = "Scanner"
        ButtonTool17.SharedPropsInternal.ToolTipText = "Electronic Document Manager"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool18.SharedPropsInternal.Caption = "Current Account"
        ButtonTool18.SharedPropsInternal.ToolTipText = "Supplier Current Account"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool19.SharedPropsInternal.Caption = "Locals"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Addresses of a Supplier"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool20.SharedPropsInternal.Caption = "CRM"
        ButtonTool20.SharedPropsInternal.ToolTipText = "List of Activities for a Supplier"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool21.SharedPropsInternal.Caption = "Invoices"
        ButtonTool21.SharedPropsInternal.ToolTipText = "List of Supplier Invoices"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool22.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Previous Page"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool23.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Next Page"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool24.SharedPropsInternal.Caption = "Menu"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Show options Menu"
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool25.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Virtual Keyboard on the screen"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        'PCFFOR_Fill_Panel_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 25)
        Me.PCFFOR_Fill_Panel_Fill_Panel.Name = "PCFFOR_Fill_Panel_Fill_Panel"
        Me.PCFFOR_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1326, 743)
        Me.PCFFOR_Fill_Panel_Fill_Panel.TabIndex = 0
        '
        'PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.Grid2)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.VScroll1)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Controls.Add(Me.NicePanel1)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Location = New System.Drawing.Point(0, 82)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Name = "PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel"
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.Size = New System.Drawing.Size(1326, 661)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.TabIndex = 0
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1305, 0)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(21, 661)
        Me.VScroll1.TabIndex = 421
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 661)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1326, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 661)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1326, 82)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 743)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1326, 0)
        Me._PCFFOR_Fill_Panel_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 768)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance16
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Date
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance17
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.Time
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.UnicodeCharacter
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.UnicodeCharacter
        UltraStatusPanel4.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel4.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel4.Width = 40
        UltraStatusPanel5.Key = "SysName"
        UltraStatusPanel5.Text = "RobotNet"
        UltraStatusPanel6.Key = "Version"
        UltraStatusPanel6.Text = "Ver 1.0"
        UltraStatusPanel6.Width = 120
        UltraStatusPanel7.Key = "Licence"
        UltraStatusPanel7.Text = "Licensed to:"
        UltraStatusPanel7.Width = 370
        UltraStatusPanel8.Key = "Copyright"
        UltraStatusPanel8.Text = "Copyright Fabrikam Labs 2017"
        UltraStatusPanel8.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1326, 24)
        Me.StatusBar1.TabIndex = 420
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        'MainMenu01
        '
        Me.MainMenu01.DesignerFlags = 1
        Me.MainMenu01.DockWithinContainer = Me.PCFFOR_Fill_Panel
        Me.MainMenu01.ShowFullMenusDelay = 500
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool26, PopupMenuTool1})
        UltraToolbar2.Text = "UltraToolbar1"
        Me.MainMenu01.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool27.SharedPropsInternal.Caption = "New Supplier"
        ButtonTool27.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        ButtonTool28.SharedPropsInternal.Caption = "List of Suppliers"
        PopupMenuTool2.SharedPropsInternal.Caption = "Reports"
        ButtonTool31.InstanceProps.IsFirstInGroup = True
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32})
        ButtonTool33.SharedPropsInternal.Caption = "Supplier Data"
        ButtonTool34.SharedPropsInternal.Caption = "Mailing Labels"
        ButtonTool35.SharedPropsInternal.Caption = "Address Label"
        Me.MainMenu01.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool27, ButtonTool28, PopupMenuTool2, ButtonTool33, ButtonTool34, ButtonTool35})
        '
        'PCFFOR_Fill_Panel
        '
        Me.PCFFOR_Fill_Panel.Controls.Add(Me.PCFFOR_Fill_Panel_Fill_Panel)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top)
        Me.PCFFOR_Fill_Panel.Controls.Add(Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom)
        Me.PCFFOR_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCFFOR_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCFFOR_Fill_Panel.Location = New System.Drawing.Point(0, 0)
        Me.PCFFOR_Fill_Panel.Name = "PCFFOR_Fill_Panel"
        Me.PCFFOR_Fill_Panel.Size = New System.Drawing.Size(1326, 768)
        Me.PCFFOR_Fill_Panel.TabIndex = 421
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 743)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1326, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 743)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1326, 25)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu01
        '
        '_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom
        '
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 768)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Name = "_PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom"
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1326, 0)
        Me._PCFFOR_Fill_Panel_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu01
        '
        'xSeqVat
        '
        Me.xSeqVat.Name = "xSeqVat"
        Me.xSeqVat.Size = New System.Drawing.Size(152, 22)
        Me.xSeqVat.Text = "VAT Number"
        '
        'PCFFOR
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1326, 792)
        Me.Controls.Add(Me.PCFFOR_Fill_Panel)
        Me.Controls.Add(Me.StatusBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "PCFFOR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFFOR_Fill_Panel_Fill_Panel.ResumeLayout(False)
        Me.PCFFOR_Fill_Panel_Fill_Panel_Fill_Panel.ResumeLayout(False)
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCFFOR_Fill_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
