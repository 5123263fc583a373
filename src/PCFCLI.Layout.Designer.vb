Partial Class PCFCLI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCLI))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("UltraToolbar1")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quotations")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Informação Genérica")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Locais")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Return")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Ficha")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Orders")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Transactions")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Quotations")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Scanner")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Conta Corrente")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Informação Genérica")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Locais")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Totais")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoices")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Keyboard")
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
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Cliente")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Novo Cliente")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Clientes")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Contacts")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Controlo Financeiro")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Data")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mailing Labels")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Address Label")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Reports")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Clientes")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("List of Contacts")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Controlo Financeiro")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client Data")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Mailing Labels")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Address Label")
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLimpa = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mxAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxNotes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxEnc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxOrc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintLista = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintContacts = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintFinanceiro = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintFicha = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxPrintlabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxPrintAddress = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichuntilcnicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxGenerica = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxLocais = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxMem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxSeq = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqName = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxSeqContrib = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindName = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDescobre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxFindContrib = New System.Windows.Forms.ToolStripMenuItem()
        Me.PhoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mxTot = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxDesct = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxArquivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mxCRM = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.rbCongelados = New System.Windows.Forms.RadioButton()
        Me.rbActivos = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbCod = New System.Windows.Forms.RadioButton()
        Me.rbSin = New System.Windows.Forms.RadioButton()
        Me.rbName = New System.Windows.Forms.RadioButton()
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar()
        Me._Panel1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Panel1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Panel1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me._PCFCLI_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MainMenu01 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._PCFCLI_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFCLI_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._PCFCLI_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Grid2
        '
        Me.Grid2.AllowEditing = False
        Me.Grid2.AutoSearch = C1.Win.C1FlexGrid.AutoSearchEnum.FromTop
        Me.Grid2.BackColor = System.Drawing.Color.Honeydew
        Me.Grid2.ColumnInfo = resources.GetString("Grid2.ColumnInfo")
        Me.Grid2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid2.ForeColor = System.Drawing.Color.Black
        Me.Grid2.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.None
        Me.Grid2.Location = New System.Drawing.Point(151, 82)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.Count = 40
        Me.Grid2.Rows.DefaultSize = 18
        Me.Grid2.Rows.MaxSize = 25
        Me.Grid2.Rows.MinSize = 16
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid2.Size = New System.Drawing.Size(1243, 601)
        Me.Grid2.StyleInfo = resources.GetString("Grid2.StyleInfo")
        Me.Grid2.TabIndex = 0
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2010Blue
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxAdd, Me.mxView, Me.mxNotes, Me.ToolStripSeparator3, Me.mxEnc, Me.mxInv, Me.mxTrans, Me.mxOrc, Me.ToolStripSeparator4, Me.mxPrint, Me.ToolStripSeparator5, Me.mxGenerica, Me.mxStatus, Me.mxLocais, Me.mxMem, Me.ToolStripSeparator6, Me.mxSeq, Me.mxFind, Me.ToolStripSeparator7, Me.mxTot, Me.mxDesct, Me.mxArquivo, Me.mxCRM})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(307, 740)
        '
        'mxAdd
        '
        Me.mxAdd.Image = CType(resources.GetObject("mxAdd.Image"), System.Drawing.Image)
        Me.mxAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxAdd.Name = "mxAdd"
        Me.mxAdd.Size = New System.Drawing.Size(306, 38)
        Me.mxAdd.Text = "Add a New Client"
        '
        'mxView
        '
        Me.mxView.Image = CType(resources.GetObject("mxView.Image"), System.Drawing.Image)
        Me.mxView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxView.Name = "mxView"
        Me.mxView.Size = New System.Drawing.Size(306, 38)
        Me.mxView.Text = "View/Modify Client Card"
        '
        'mxNotes
        '
        Me.mxNotes.Image = CType(resources.GetObject("mxNotes.Image"), System.Drawing.Image)
        Me.mxNotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxNotes.Name = "mxNotes"
        Me.mxNotes.Size = New System.Drawing.Size(306, 38)
        Me.mxNotes.Text = "Notes"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(303, 6)
        '
        'mxEnc
        '
        Me.mxEnc.Image = CType(resources.GetObject("mxEnc.Image"), System.Drawing.Image)
        Me.mxEnc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxEnc.Name = "mxEnc"
        Me.mxEnc.Size = New System.Drawing.Size(306, 38)
        Me.mxEnc.Text = "Client Orders"
        '
        'mxInv
        '
        Me.mxInv.Image = CType(resources.GetObject("mxInv.Image"), System.Drawing.Image)
        Me.mxInv.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxInv.Name = "mxInv"
        Me.mxInv.Size = New System.Drawing.Size(306, 38)
        Me.mxInv.Text = "Invoices"
        '
        'mxTrans
        '
        Me.mxTrans.Image = CType(resources.GetObject("mxTrans.Image"), System.Drawing.Image)
        Me.mxTrans.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTrans.Name = "mxTrans"
        Me.mxTrans.Size = New System.Drawing.Size(306, 38)
        Me.mxTrans.Text = "Transactions"
        '
        'mxOrc
        '
        Me.mxOrc.Image = CType(resources.GetObject("mxOrc.Image"), System.Drawing.Image)
        Me.mxOrc.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxOrc.Name = "mxOrc"
        Me.mxOrc.Size = New System.Drawing.Size(306, 38)
        Me.mxOrc.Text = "Quotations"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(303, 6)
        '
        'mxPrint
        '
        Me.mxPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxPrintLista, Me.mxPrintContacts, Me.mxPrintFinanceiro, Me.ToolStripSeparator1, Me.mxPrintFicha, Me.ToolStripSeparator2, Me.mxPrintlabels, Me.mxPrintAddress, Me.FichuntilcnicaToolStripMenuItem})
        Me.mxPrint.Image = CType(resources.GetObject("mxPrint.Image"), System.Drawing.Image)
        Me.mxPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrint.Name = "mxPrint"
        Me.mxPrint.Size = New System.Drawing.Size(306, 38)
        Me.mxPrint.Text = "Print"
        '
        'mxPrintLista
        '
        Me.mxPrintLista.Name = "mxPrintLista"
        Me.mxPrintLista.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintLista.Text = "List of Clients"
        '
        'mxPrintContacts
        '
        Me.mxPrintContacts.Name = "mxPrintContacts"
        Me.mxPrintContacts.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintContacts.Text = "List of Contacts"
        '
        'mxPrintFinanceiro
        '
        Me.mxPrintFinanceiro.Name = "mxPrintFinanceiro"
        Me.mxPrintFinanceiro.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintFinanceiro.Text = "Finantial Client Control"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        '
        'mxPrintFicha
        '
        Me.mxPrintFicha.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrintFicha.Name = "mxPrintFicha"
        Me.mxPrintFicha.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintFicha.Text = "Client Data"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(193, 6)
        '
        'mxPrintlabels
        '
        Me.mxPrintlabels.Name = "mxPrintlabels"
        Me.mxPrintlabels.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintlabels.Text = "Labels for Mailings"
        '
        'mxPrintAddress
        '
        Me.mxPrintAddress.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxPrintAddress.Name = "mxPrintAddress"
        Me.mxPrintAddress.Size = New System.Drawing.Size(196, 22)
        Me.mxPrintAddress.Text = "Address Label"
        '
        'FichuntilcnicaToolStripMenuItem
        '
        Me.FichuntilcnicaToolStripMenuItem.Name = "FichuntilcnicaToolStripMenuItem"
        Me.FichuntilcnicaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.FichuntilcnicaToolStripMenuItem.Text = "Work Order"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(303, 6)
        '
        'mxGenerica
        '
        Me.mxGenerica.Image = CType(resources.GetObject("mxGenerica.Image"), System.Drawing.Image)
        Me.mxGenerica.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxGenerica.Name = "mxGenerica"
        Me.mxGenerica.Size = New System.Drawing.Size(306, 38)
        Me.mxGenerica.Text = "Summary Client Information"
        '
        'mxStatus
        '
        Me.mxStatus.Image = CType(resources.GetObject("mxStatus.Image"), System.Drawing.Image)
        Me.mxStatus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxStatus.Name = "mxStatus"
        Me.mxStatus.Size = New System.Drawing.Size(306, 38)
        Me.mxStatus.Text = "Current Account"
        '
        'mxLocais
        '
        Me.mxLocais.Image = CType(resources.GetObject("mxLocais.Image"), System.Drawing.Image)
        Me.mxLocais.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxLocais.Name = "mxLocais"
        Me.mxLocais.Size = New System.Drawing.Size(306, 38)
        Me.mxLocais.Text = "Delivery Addresses"
        '
        'mxMem
        '
        Me.mxMem.Image = CType(resources.GetObject("mxMem.Image"), System.Drawing.Image)
        Me.mxMem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxMem.Name = "mxMem"
        Me.mxMem.Size = New System.Drawing.Size(306, 38)
        Me.mxMem.Text = "Memorize Client Code"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(303, 6)
        '
        'mxSeq
        '
        Me.mxSeq.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxSeqCode, Me.mxSeqName, Me.mxSeqContrib})
        Me.mxSeq.Image = CType(resources.GetObject("mxSeq.Image"), System.Drawing.Image)
        Me.mxSeq.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxSeq.Name = "mxSeq"
        Me.mxSeq.Size = New System.Drawing.Size(306, 38)
        Me.mxSeq.Text = "Sequence"
        '
        'mxSeqCode
        '
        Me.mxSeqCode.Name = "mxSeqCode"
        Me.mxSeqCode.Size = New System.Drawing.Size(152, 22)
        Me.mxSeqCode.Text = "Code"
        '
        'mxSeqName
        '
        Me.mxSeqName.Name = "mxSeqName"
        Me.mxSeqName.Size = New System.Drawing.Size(152, 22)
        Me.mxSeqName.Text = "Name"
        '
        'mxSeqContrib
        '
        Me.mxSeqContrib.Name = "mxSeqContrib"
        Me.mxSeqContrib.Size = New System.Drawing.Size(152, 22)
        Me.mxSeqContrib.Text = "Tax Number"
        '
        'mxFind
        '
        Me.mxFind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mxFindCode, Me.mxFindName, Me.mxDescobre, Me.mxFindContrib, Me.PhoneToolStripMenuItem})
        Me.mxFind.Image = CType(resources.GetObject("mxFind.Image"), System.Drawing.Image)
        Me.mxFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxFind.Name = "mxFind"
        Me.mxFind.Size = New System.Drawing.Size(306, 38)
        Me.mxFind.Text = "Search"
        '
        'mxFindCode
        '
        Me.mxFindCode.Name = "mxFindCode"
        Me.mxFindCode.Size = New System.Drawing.Size(192, 22)
        Me.mxFindCode.Text = "Code"
        '
        'mxFindName
        '
        Me.mxFindName.Name = "mxFindName"
        Me.mxFindName.Size = New System.Drawing.Size(192, 22)
        Me.mxFindName.Text = "Name"
        '
        'mxDescobre
        '
        Me.mxDescobre.Name = "mxDescobre"
        Me.mxDescobre.Size = New System.Drawing.Size(192, 22)
        Me.mxDescobre.Text = "Substring in the Name"
        '
        'mxFindContrib
        '
        Me.mxFindContrib.Name = "mxFindContrib"
        Me.mxFindContrib.Size = New System.Drawing.Size(192, 22)
        Me.mxFindContrib.Text = "Tax Number"
        '
        'PhoneToolStripMenuItem
        '
        Me.PhoneToolStripMenuItem.Name = "PhoneToolStripMenuItem"
        Me.PhoneToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.PhoneToolStripMenuItem.Text = "Phone #"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(303, 6)
        '
        'mxTot
        '
        Me.mxTot.Image = CType(resources.GetObject("mxTot.Image"), System.Drawing.Image)
        Me.mxTot.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxTot.Name = "mxTot"
        Me.mxTot.Size = New System.Drawing.Size(306, 38)
        Me.mxTot.Text = "Total Sales (Gaphic)"
        '
        'mxDesct
        '
        Me.mxDesct.Image = CType(resources.GetObject("mxDesct.Image"), System.Drawing.Image)
        Me.mxDesct.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxDesct.Name = "mxDesct"
        Me.mxDesct.Size = New System.Drawing.Size(306, 38)
        Me.mxDesct.Text = "Table of Client Discounts"
        '
        'mxArquivo
        '
        Me.mxArquivo.Image = CType(resources.GetObject("mxArquivo.Image"), System.Drawing.Image)
        Me.mxArquivo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxArquivo.Name = "mxArquivo"
        Me.mxArquivo.Size = New System.Drawing.Size(306, 38)
        Me.mxArquivo.Text = "Electronic Document Management (EDS)"
        '
        'mxCRM
        '
        Me.mxCRM.Image = CType(resources.GetObject("mxCRM.Image"), System.Drawing.Image)
        Me.mxCRM.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mxCRM.Name = "mxCRM"
        Me.mxCRM.Size = New System.Drawing.Size(306, 38)
        Me.mxCRM.Text = "List of Activities (CRM)"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Grid2)
        Me.Panel1.Controls.Add(Me.NicePanel1)
        Me.Panel1.Controls.Add(Me.VScroll1)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Left)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Right)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Bottom)
        Me.Panel1.Controls.Add(Me.StatusBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1415, 707)
        Me.Panel1.TabIndex = 125
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.None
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
        Me.NicePanel1.Size = New System.Drawing.Size(151, 601)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.None
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Near
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Transparent
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 416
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
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 420
        Me.Label1.Text = "Client Type"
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
        Me.rbTodos.Location = New System.Drawing.Point(12, 19)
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
        Me.rbActivos.Location = New System.Drawing.Point(12, 42)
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
        Me.rbSin.Size = New System.Drawing.Size(58, 17)
        Me.rbSin.TabIndex = 422
        Me.rbSin.Text = "VAT Id"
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
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Location = New System.Drawing.Point(1394, 82)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.NonAutoSize = New System.Drawing.Size(16, 624)
        Me.VScroll1.ScrollBarInfo.Enabled = True
        Me.VScroll1.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VScroll1.ScrollBarInfo.SetFocusOnClick = True
        Me.VScroll1.Size = New System.Drawing.Size(21, 601)
        Me.VScroll1.TabIndex = 1
        '
        '_Panel1_Toolbars_Dock_Area_Left
        '
        Me._Panel1_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Panel1_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 82)
        Me._Panel1_Toolbars_Dock_Area_Left.Name = "_Panel1_Toolbars_Dock_Area_Left"
        Me._Panel1_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 601)
        Me._Panel1_Toolbars_Dock_Area_Left.ToolbarsManager = Me.Toolbar1
        '
        'Toolbar1
        '
        Me.Toolbar1.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.Toolbar1.DesignerFlags = 1
        Me.Toolbar1.DockWithinContainer = Me.Panel1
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
        ButtonTool2.InstanceProps.RecentlyUsed = False
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool1, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15})
        UltraToolbar1.Settings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        UltraToolbar1.Settings.CaptionPlacement = Infragistics.Win.TextPlacement.RightOfImage
        UltraToolbar1.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.Toolbar1.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.Toolbar1.ToolbarSettings.BorderStyleDocked = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Toolbar1.ToolbarSettings.GrabHandleStyle = Infragistics.Win.UltraWinToolbars.GrabHandleStyle.Standard
        Me.Toolbar1.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.Toolbar1.ToolbarSettings.ToolSpacing = 5
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool16.SharedPropsInternal.Caption = "Return"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool17.SharedPropsInternal.Caption = "Help"
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool18.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool18.SharedPropsInternal.Caption = "Client Details"
        ButtonTool18.SharedPropsInternal.ToolTipText = "Show Client Data"
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool19.SharedPropsInternal.Caption = "Client Orders"
        ButtonTool19.SharedPropsInternal.ToolTipText = "Client Orders"
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool20.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool20.SharedPropsInternal.Caption = "Transactions"
        ButtonTool20.SharedPropsInternal.ToolTipText = "Transactions for a Client"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool21.SharedPropsInternal.Caption = "Quotations"
        ButtonTool21.SharedPropsInternal.ToolTipText = "Quotations for a Client"
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool22.SharedPropsInternal.Caption = "Scanner"
        ButtonTool22.SharedPropsInternal.ToolTipText = "Electronic Document Management"
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool23.SharedPropsInternal.Caption = "Current Account"
        ButtonTool23.SharedPropsInternal.ToolTipText = "Client Current Account"
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool24.SharedPropsInternal.Caption = "Information"
        ButtonTool24.SharedPropsInternal.ToolTipText = "Client Summary Information"
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool25.SharedPropsInternal.Caption = "Addresses"
        ButtonTool25.SharedPropsInternal.ToolTipText = "Client Delivery Addresses"
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool26.SharedPropsInternal.Caption = "Totals"
        ButtonTool26.SharedPropsInternal.ToolTipText = "Total Sales Graph"
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool27.SharedPropsInternal.Caption = "CRM"
        ButtonTool27.SharedPropsInternal.ToolTipText = "List of Activities for a Client"
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool28.SharedPropsInternal.Caption = "Invoices"
        ButtonTool28.SharedPropsInternal.ToolTipText = "Client Invoices"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool29.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool29.SharedPropsInternal.ToolTipText = "Previous Page"
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool30.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool30.SharedPropsInternal.ToolTipText = "Next Page"
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool31.SharedPropsInternal.Caption = "Menu"
        ButtonTool31.SharedPropsInternal.ToolTipText = "Options Menu"
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool32.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool32.SharedPropsInternal.Caption = "Keyboard"
        ButtonTool32.SharedPropsInternal.ToolTipText = "Virtual Keyboard"
        Me.Toolbar1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32})
        Me.Toolbar1.UseLargeImagesOnToolbar = True
        '
        '_Panel1_Toolbars_Dock_Area_Right
        '
        Me._Panel1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Panel1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1415, 82)
        Me._Panel1_Toolbars_Dock_Area_Right.Name = "_Panel1_Toolbars_Dock_Area_Right"
        Me._Panel1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 601)
        Me._Panel1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Top
        '
        Me._Panel1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1415, 82)
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        '
        '_Panel1_Toolbars_Dock_Area_Bottom
        '
        Me._Panel1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Panel1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._Panel1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Panel1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Panel1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 683)
        Me._Panel1_Toolbars_Dock_Area_Bottom.Name = "_Panel1_Toolbars_Dock_Area_Bottom"
        Me._Panel1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1415, 0)
        Me._Panel1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.Toolbar1
        '
        'StatusBar1
        '
        Me.StatusBar1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.StatusBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StatusBar1.Location = New System.Drawing.Point(0, 683)
        Me.StatusBar1.Name = "StatusBar1"
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        UltraStatusPanel1.Appearance = Appearance16
        UltraStatusPanel1.DateTimeFormat = "dd/MM/yyyy"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.[Date]
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        UltraStatusPanel2.Appearance = Appearance17
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.ResizeGrip
        UltraStatusPanel2.Width = 60
        UltraStatusPanel3.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ImageAndText
        UltraStatusPanel3.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 35
        UltraStatusPanel4.KeyStateInfo.DisplayStyle = Infragistics.Win.UltraWinStatusBar.KeyStateDisplayStyle.ImageAndText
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
        UltraStatusPanel8.Text = "Copyright RalneDor Software 2017"
        UltraStatusPanel8.Width = 250
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6, UltraStatusPanel7, UltraStatusPanel8})
        Me.StatusBar1.Size = New System.Drawing.Size(1415, 24)
        Me.StatusBar1.TabIndex = 417
        Me.StatusBar1.Text = "UltraStatusBar1"
        '
        '_PCFCLI_Toolbars_Dock_Area_Left
        '
        Me._PCFCLI_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFCLI_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFCLI_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._PCFCLI_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFCLI_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 49)
        Me._PCFCLI_Toolbars_Dock_Area_Left.Name = "_PCFCLI_Toolbars_Dock_Area_Left"
        Me._PCFCLI_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 707)
        Me._PCFCLI_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MainMenu01
        '
        'MainMenu01
        '
        Me.MainMenu01.AlwaysShowMenusExpanded = Infragistics.Win.DefaultableBoolean.[True]
        Me.MainMenu01.DesignerFlags = 1
        Me.MainMenu01.DockWithinContainer = Me
        Me.MainMenu01.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MainMenu01.MenuAnimationStyle = Infragistics.Win.UltraWinToolbars.MenuAnimationStyle.Fade
        Me.MainMenu01.ShowFullMenusDelay = 500
        Me.MainMenu01.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool33, PopupMenuTool1})
        UltraToolbar2.Text = "UltraToolbar1"
        Me.MainMenu01.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool34.SharedPropsInternal.Caption = "New Client"
        ButtonTool34.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        ButtonTool35.SharedPropsInternal.Caption = "List of Clients"
        ButtonTool36.SharedPropsInternal.Caption = "List of Contacts"
        ButtonTool37.SharedPropsInternal.Caption = "Financing Control"
        ButtonTool38.SharedPropsInternal.Caption = "Client Data"
        ButtonTool39.SharedPropsInternal.Caption = "Mailing Labels"
        ButtonTool40.SharedPropsInternal.Caption = "Address Label"
        PopupMenuTool2.SharedPropsInternal.Caption = "Reports"
        PopupMenuTool2.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        ButtonTool44.InstanceProps.IsFirstInGroup = True
        ButtonTool45.InstanceProps.IsFirstInGroup = True
        PopupMenuTool2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46})
        Me.MainMenu01.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, PopupMenuTool2})
        '
        '_PCFCLI_Toolbars_Dock_Area_Right
        '
        Me._PCFCLI_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFCLI_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFCLI_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._PCFCLI_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFCLI_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1415, 49)
        Me._PCFCLI_Toolbars_Dock_Area_Right.Name = "_PCFCLI_Toolbars_Dock_Area_Right"
        Me._PCFCLI_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 707)
        Me._PCFCLI_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MainMenu01
        '
        '_PCFCLI_Toolbars_Dock_Area_Top
        '
        Me._PCFCLI_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFCLI_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFCLI_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCFCLI_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFCLI_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._PCFCLI_Toolbars_Dock_Area_Top.Name = "_PCFCLI_Toolbars_Dock_Area_Top"
        Me._PCFCLI_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1415, 25)
        Me._PCFCLI_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu01
        '
        '_PCFCLI_Toolbars_Dock_Area_Bottom
        '
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(246, Byte), Integer))
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 756)
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.Name = "_PCFCLI_Toolbars_Dock_Area_Bottom"
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1415, 0)
        Me._PCFCLI_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MainMenu01
        '
        'PCFCLI
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1415, 756)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCFCLI_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._PCFCLI_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._PCFCLI_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._PCFCLI_Toolbars_Dock_Area_Bottom)
        Me.Name = "PCFCLI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
