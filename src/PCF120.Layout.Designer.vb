Partial Class PCF120
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF120))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1", 3)
        Dim Appearance13_13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2", 4)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3", 6)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4", 7)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5", 8)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6", 9)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance6_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Context120 = New System.Windows.Forms.ContextMenu()
        Me.m1Add = New System.Windows.Forms.MenuItem()
        Me.m1View = New System.Windows.Forms.MenuItem()
        Me.m1Mod = New System.Windows.Forms.MenuItem()
        Me.m1Del = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.m1Transfere = New System.Windows.Forms.MenuItem()
        Me.m1Copy = New System.Windows.Forms.MenuItem()
        Me.miCopyFact = New System.Windows.Forms.MenuItem()
        Me.miCopyGR = New System.Windows.Forms.MenuItem()
        Me.miCopyOrc = New System.Windows.Forms.MenuItem()
        Me.miCopyEnc = New System.Windows.Forms.MenuItem()
        Me.m1Serial = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.m1Tot = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.m1Mem = New System.Windows.Forms.MenuItem()
        Me.m1Prod = New System.Windows.Forms.MenuItem()
        Me.miLabel = New System.Windows.Forms.MenuItem()
        Me.miLabelG = New System.Windows.Forms.MenuItem()
        Me.miLabelP = New System.Windows.Forms.MenuItem()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnHeader = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.btnNom = New Infragistics.Win.Misc.UltraButton()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.btnFam = New Infragistics.Win.Misc.UltraButton()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.btnAdd = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.btnInfo = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnNewProd = New Infragistics.Win.Misc.UltraButton()
        Me.sTotal = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sIvaAmt = New System.Windows.Forms.Label()
        Me.btnPending = New Infragistics.Win.Misc.UltraButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sEncCli = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sMargem = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sLucro = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sCusto = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sIVA = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sValor = New System.Windows.Forms.Label()
        Me.sPrc = New System.Windows.Forms.Label()
        Me.sQuant = New System.Windows.Forms.Label()
        Me.sDesct = New System.Windows.Forms.Label()
        Me.sUnit = New System.Windows.Forms.Label()
        Me.NicePanel6 = New PureComponents.NicePanel.NicePanel()
        Me.Grid3 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Grid3Context = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TransfereSeleccionadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransfereTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel5.SuspendLayout()
        Me.NicePanel6.SuspendLayout()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grid3Context.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid1
        '
        Me.Grid1.BackColor = System.Drawing.Color.White
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenu = Me.Context120
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(8, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 200
        Me.Grid1.Rows.DefaultSize = 19
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.Size = New System.Drawing.Size(760, 341)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 0
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'Context120
        '
        Me.Context120.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.m1Add, Me.m1View, Me.m1Mod, Me.m1Del, Me.MenuItem21, Me.m1Transfere, Me.m1Copy, Me.m1Serial, Me.MenuItem3, Me.m1Tot, Me.MenuItem22, Me.m1Mem, Me.m1Prod, Me.miLabel})
        '
        'm1Add
        '
        Me.m1Add.Index = 0
        Me.m1Add.Text = "Add"
        '
        'm1View
        '
        Me.m1View.Index = 1
        Me.m1View.Text = "View"
        '
        'm1Mod
        '
        Me.m1Mod.Index = 2
        Me.m1Mod.Text = "Modify"
        '
        'm1Del
        '
        Me.m1Del.Index = 3
        Me.m1Del.Text = "Delete"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 4
        Me.MenuItem21.Text = "-"
        '
        'm1Transfere
        '
        Me.m1Transfere.Index = 5
        Me.m1Transfere.Text = "Transfer Pending Orders"
        '
        'm1Copy
        '
        Me.m1Copy.Index = 6
        Me.m1Copy.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miCopyFact, Me.miCopyGR, Me.miCopyOrc, Me.miCopyEnc})
        Me.m1Copy.Text = "Copy"
        '
        'miCopyFact
        '
        Me.miCopyFact.Index = 0
        Me.miCopyFact.Text = "Invoice"
        '
        'miCopyGR
        '
        Me.miCopyGR.Index = 1
        Me.miCopyGR.Text = "Shipping Document"
        '
        'miCopyOrc
        '
        Me.miCopyOrc.Index = 2
        Me.miCopyOrc.Text = "Quotation"
        '
        'miCopyEnc
        '
        Me.miCopyEnc.Index = 3
        Me.miCopyEnc.Text = "Order"
        '
        'm1Serial
        '
        Me.m1Serial.Index = 7
        Me.m1Serial.Text = "Serial Numbers"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 8
        Me.MenuItem3.Text = "-"
        '
        'm1Tot
        '
        Me.m1Tot.Index = 9
        Me.m1Tot.Text = "Totals"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 10
        Me.MenuItem22.Text = "-"
        '
        'm1Mem
        '
        Me.m1Mem.Index = 11
        Me.m1Mem.Text = "Memorize a Code"
        '
        'm1Prod
        '
        Me.m1Prod.Index = 12
        Me.m1Prod.Text = "New Product"
        '
        'miLabel
        '
        Me.miLabel.Index = 13
        Me.miLabel.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miLabelG, Me.miLabelP})
        Me.miLabel.Text = "Label"
        '
        'miLabelG
        '
        Me.miLabelG.Index = 0
        Me.miLabelG.Text = "Large"
        '
        'miLabelP
        '
        Me.miLabelP.Index = 1
        Me.miLabelP.Text = "Small"
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(556, 208)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(84, 44)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Return"
        '
        'btnHeader
        '
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        Me.btnHeader.Appearance = Appearance10
        Me.btnHeader.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnHeader.Location = New System.Drawing.Point(212, 208)
        Me.btnHeader.Name = "btnHeader"
        Me.btnHeader.Size = New System.Drawing.Size(83, 44)
        Me.btnHeader.TabIndex = 7
        Me.btnHeader.Text = "Header"
        '
        'btnNext
        '
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance11
        Me.btnNext.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnNext.Location = New System.Drawing.Point(63, 208)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 5
        '
        'btnPrev
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance12
        Me.btnPrev.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnPrev.Location = New System.Drawing.Point(13, 208)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 4
        '
        'btnPrint
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnPrint.Appearance = Appearance13
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(296, 208)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(77, 44)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage1
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.btnNom)
        Me.NicePanel3.Controls.Add(Me.btnGen)
        Me.NicePanel3.Controls.Add(Me.btnFam)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        Me.NicePanel3.Controls.Add(Me.Label4)
        Me.NicePanel3.Controls.Add(Me.sProduct)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage3
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.BusinessBag
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage2
        Me.NicePanel3.HeaderText = "Products"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(783, 3)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(480, 400)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Panel3D
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Button
        PanelStyle2.ContainerStyle = ContainerStyle4
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.FooterStyle = PanelHeaderStyle8
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle7
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 2
        '
        'btnNom
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.White
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnNom.Appearance = Appearance6
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007QuickAccessToolbarButton
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(305, 362)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 32)
        Me.btnNom.TabIndex = 268
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nam"
        Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnGen
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.White
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnGen.Appearance = Appearance7
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007QuickAccessToolbarButton
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(353, 362)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 32)
        Me.btnGen.TabIndex = 269
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnFam
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.White
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFam.Appearance = Appearance8
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007QuickAccessToolbarButton
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(257, 362)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 32)
        Me.btnFam.TabIndex = 267
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Grid2
        '
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 74
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 236
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance9
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Format = "###,##0"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn3.Width = 64
        Appearance13_13.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance13_13
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "###,##0.00000"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn4.Width = 70
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance1
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "###,##0.00000"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 70
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance14
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance15
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,##0.00000"
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Width = 70
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance16
        UltraGridColumn8.DataType = GetType(Double)
        UltraGridColumn8.Format = "###,##0.00000"
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Width = 70
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance17
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = "###,##0.00000"
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn9.Width = 70
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance18
        UltraGridColumn10.DataType = GetType(Double)
        UltraGridColumn10.Format = "###,##0.00000"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn10.Width = 70
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        UltraGridBand2.Override.RowSelectorWidth = 20
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 48)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(464, 311)
        Me.Grid2.TabIndex = 248
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 370)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 22)
        Me.Label4.TabIndex = 263
        Me.Label4.Text = "Family"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(89, 370)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(152, 22)
        Me.sProduct.TabIndex = 261
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Grid1)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.BusinessBag
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Document Items"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(3, 3)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(773, 400)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Panel3D
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Button
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 1
        '
        'btnAdd
        '
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        Me.btnAdd.Appearance = Appearance31
        Me.btnAdd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAdd.Location = New System.Drawing.Point(116, 208)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(94, 44)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add Item"
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage3.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage3
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.btnInfo)
        Me.NicePanel5.Controls.Add(Me.btnSave)
        Me.NicePanel5.Controls.Add(Me.btnNewProd)
        Me.NicePanel5.Controls.Add(Me.sTotal)
        Me.NicePanel5.Controls.Add(Me.Label22)
        Me.NicePanel5.Controls.Add(Me.Label5)
        Me.NicePanel5.Controls.Add(Me.sIvaAmt)
        Me.NicePanel5.Controls.Add(Me.btnPending)
        Me.NicePanel5.Controls.Add(Me.Label7)
        Me.NicePanel5.Controls.Add(Me.Label2)
        Me.NicePanel5.Controls.Add(Me.btnAdd)
        Me.NicePanel5.Controls.Add(Me.Label1)
        Me.NicePanel5.Controls.Add(Me.btnNext)
        Me.NicePanel5.Controls.Add(Me.Label21)
        Me.NicePanel5.Controls.Add(Me.btnReturn)
        Me.NicePanel5.Controls.Add(Me.btnPrev)
        Me.NicePanel5.Controls.Add(Me.Label6)
        Me.NicePanel5.Controls.Add(Me.btnHeader)
        Me.NicePanel5.Controls.Add(Me.btnPrint)
        Me.NicePanel5.Controls.Add(Me.Label8)
        Me.NicePanel5.Controls.Add(Me.sEncCli)
        Me.NicePanel5.Controls.Add(Me.Label9)
        Me.NicePanel5.Controls.Add(Me.sMargem)
        Me.NicePanel5.Controls.Add(Me.Label10)
        Me.NicePanel5.Controls.Add(Me.sLucro)
        Me.NicePanel5.Controls.Add(Me.Label11)
        Me.NicePanel5.Controls.Add(Me.sCusto)
        Me.NicePanel5.Controls.Add(Me.Label12)
        Me.NicePanel5.Controls.Add(Me.sIVA)
        Me.NicePanel5.Controls.Add(Me.Label13)
        Me.NicePanel5.Controls.Add(Me.sValor)
        Me.NicePanel5.Controls.Add(Me.sPrc)
        Me.NicePanel5.Controls.Add(Me.sQuant)
        Me.NicePanel5.Controls.Add(Me.sDesct)
        Me.NicePanel5.Controls.Add(Me.sUnit)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage5
        Me.NicePanel5.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel5.FooterVisible = False
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Settings
        HeaderImage6.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage6
        Me.NicePanel5.HeaderText = "Item Details"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(3, 407)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = False
        Me.NicePanel5.OriginalHeight = 136
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(773, 264)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Panel3D
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Button
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel5.Style = PanelStyle3
        Me.NicePanel5.TabIndex = 3
        '
        'btnInfo
        '
        Appearance6_1.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnInfo.Appearance = Appearance6_1
        Me.btnInfo.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnInfo.Location = New System.Drawing.Point(668, 56)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(96, 44)
        Me.btnInfo.TabIndex = 269
        Me.btnInfo.Text = "Cli Info"
        '
        'btnSave
        '
        Appearance1_1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnSave.Appearance = Appearance1_1
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(468, 208)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(84, 44)
        Me.btnSave.TabIndex = 268
        Me.btnSave.Text = "Save"
        '
        'btnNewProd
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnNewProd.Appearance = Appearance3
        Me.btnNewProd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNewProd.Location = New System.Drawing.Point(668, 104)
        Me.btnNewProd.Name = "btnNewProd"
        Me.btnNewProd.Size = New System.Drawing.Size(96, 44)
        Me.btnNewProd.TabIndex = 267
        Me.btnNewProd.Text = "New Prod"
        '
        'sTotal
        '
        Me.sTotal.BackColor = System.Drawing.Color.White
        Me.sTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sTotal.Location = New System.Drawing.Point(312, 132)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(80, 18)
        Me.sTotal.TabIndex = 77
        Me.sTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(216, 132)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 18)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = "Value w/VAT"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Unit Price"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaAmt
        '
        Me.sIvaAmt.BackColor = System.Drawing.Color.White
        Me.sIvaAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sIvaAmt.Location = New System.Drawing.Point(124, 129)
        Me.sIvaAmt.Name = "sIvaAmt"
        Me.sIvaAmt.Size = New System.Drawing.Size(80, 18)
        Me.sIvaAmt.TabIndex = 75
        Me.sIvaAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPending
        '
        Appearance9_1.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.btnPending.Appearance = Appearance9_1
        Me.btnPending.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPending.Location = New System.Drawing.Point(376, 208)
        Me.btnPending.Name = "btnPending"
        Me.btnPending.Size = New System.Drawing.Size(89, 44)
        Me.btnPending.TabIndex = 266
        Me.btnPending.Text = "Orders"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 18)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Price w/Disc"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(652, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 22)
        Me.Label2.TabIndex = 264
        Me.Label2.Text = "PCF120"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 18)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Quantity"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(28, 129)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 18)
        Me.Label21.TabIndex = 74
        Me.Label21.Text = "VAT"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(216, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 18)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Discount"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Value w/o VAT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEncCli
        '
        Me.sEncCli.BackColor = System.Drawing.Color.White
        Me.sEncCli.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sEncCli.Location = New System.Drawing.Point(524, 88)
        Me.sEncCli.Name = "sEncCli"
        Me.sEncCli.Size = New System.Drawing.Size(104, 18)
        Me.sEncCli.TabIndex = 72
        Me.sEncCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(216, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 18)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Tax Rate"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMargem
        '
        Me.sMargem.BackColor = System.Drawing.Color.White
        Me.sMargem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sMargem.Location = New System.Drawing.Point(524, 64)
        Me.sMargem.Name = "sMargem"
        Me.sMargem.Size = New System.Drawing.Size(40, 18)
        Me.sMargem.TabIndex = 71
        Me.sMargem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Cost"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLucro
        '
        Me.sLucro.BackColor = System.Drawing.Color.White
        Me.sLucro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sLucro.Location = New System.Drawing.Point(312, 156)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(80, 18)
        Me.sLucro.TabIndex = 70
        Me.sLucro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(216, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 18)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Profit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCusto
        '
        Me.sCusto.BackColor = System.Drawing.Color.White
        Me.sCusto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sCusto.Location = New System.Drawing.Point(124, 153)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.Size = New System.Drawing.Size(80, 18)
        Me.sCusto.TabIndex = 69
        Me.sCusto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(432, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 18)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "Margin"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIVA
        '
        Me.sIVA.BackColor = System.Drawing.Color.White
        Me.sIVA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sIVA.Location = New System.Drawing.Point(312, 108)
        Me.sIVA.Name = "sIVA"
        Me.sIVA.Size = New System.Drawing.Size(40, 18)
        Me.sIVA.TabIndex = 68
        Me.sIVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(432, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 18)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = "Client Order"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValor
        '
        Me.sValor.BackColor = System.Drawing.Color.White
        Me.sValor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sValor.Location = New System.Drawing.Point(124, 105)
        Me.sValor.Name = "sValor"
        Me.sValor.Size = New System.Drawing.Size(80, 18)
        Me.sValor.TabIndex = 67
        Me.sValor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPrc
        '
        Me.sPrc.BackColor = System.Drawing.Color.White
        Me.sPrc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sPrc.Location = New System.Drawing.Point(124, 81)
        Me.sPrc.Name = "sPrc"
        Me.sPrc.Size = New System.Drawing.Size(80, 18)
        Me.sPrc.TabIndex = 66
        Me.sPrc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sQuant
        '
        Me.sQuant.BackColor = System.Drawing.Color.White
        Me.sQuant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sQuant.Location = New System.Drawing.Point(312, 84)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.Size = New System.Drawing.Size(80, 18)
        Me.sQuant.TabIndex = 63
        Me.sQuant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct
        '
        Me.sDesct.BackColor = System.Drawing.Color.White
        Me.sDesct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sDesct.Location = New System.Drawing.Point(312, 60)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.Size = New System.Drawing.Size(104, 18)
        Me.sDesct.TabIndex = 65
        Me.sDesct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnit
        '
        Me.sUnit.BackColor = System.Drawing.Color.White
        Me.sUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sUnit.Location = New System.Drawing.Point(124, 57)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.Size = New System.Drawing.Size(80, 18)
        Me.sUnit.TabIndex = 64
        Me.sUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel6
        '
        Me.NicePanel6.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel6.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage4.Transparency = 50
        Me.NicePanel6.ContainerImage = ContainerImage4
        Me.NicePanel6.ContextMenuButton = False
        Me.NicePanel6.Controls.Add(Me.Grid3)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel6.FooterImage = HeaderImage7
        Me.NicePanel6.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel6.FooterVisible = False
        Me.NicePanel6.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.BusinessBag
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel6.HeaderImage = HeaderImage8
        Me.NicePanel6.HeaderText = "Pending Orders"
        Me.NicePanel6.IsExpanded = True
        Me.NicePanel6.Location = New System.Drawing.Point(783, 407)
        Me.NicePanel6.Name = "NicePanel6"
        Me.NicePanel6.OriginalFooterVisible = False
        Me.NicePanel6.OriginalHeight = 0
        Me.NicePanel6.Resizable = False
        Me.NicePanel6.Size = New System.Drawing.Size(480, 263)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Panel3D
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Button
        PanelStyle4.ContainerStyle = ContainerStyle2
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle4.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle4.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel6.Style = PanelStyle4
        Me.NicePanel6.TabIndex = 265
        '
        'Grid3
        '
        Me.Grid3.BackColor = System.Drawing.Color.White
        Me.Grid3.ColumnInfo = resources.GetString("Grid3.ColumnInfo")
        Me.Grid3.ContextMenuStrip = Me.Grid3Context
        Me.Grid3.ExtendLastCol = True
        Me.Grid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid3.Location = New System.Drawing.Point(8, 48)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.Rows.Count = 200
        Me.Grid3.Rows.DefaultSize = 19
        Me.Grid3.Rows.MaxSize = 20
        Me.Grid3.Rows.MinSize = 20
        Me.Grid3.Size = New System.Drawing.Size(464, 206)
        Me.Grid3.StyleInfo = resources.GetString("Grid3.StyleInfo")
        Me.Grid3.TabIndex = 1
        Me.Grid3.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Silver
        '
        'Grid3Context
        '
        Me.Grid3Context.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransfereSeleccionadosToolStripMenuItem, Me.TransfereTodosToolStripMenuItem})
        Me.Grid3Context.Name = "Grid3Context"
        Me.Grid3Context.Size = New System.Drawing.Size(196, 48)
        '
        'TransfereSeleccionadosToolStripMenuItem
        '
        Me.TransfereSeleccionadosToolStripMenuItem.Name = "TransfereSeleccionadosToolStripMenuItem"
        Me.TransfereSeleccionadosToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TransfereSeleccionadosToolStripMenuItem.Text = "Transfer Selected Items"
        '
        'TransfereTodosToolStripMenuItem
        '
        Me.TransfereTodosToolStripMenuItem.Name = "TransfereTodosToolStripMenuItem"
        Me.TransfereTodosToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TransfereTodosToolStripMenuItem.Text = "Transfer All Items"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCF120
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1267, 676)
        Me.Controls.Add(Me.NicePanel6)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF120"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel5.ResumeLayout(False)
        Me.NicePanel6.ResumeLayout(False)
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grid3Context.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
