<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFUTL_Report_Gen1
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
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim FooterImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim FooterImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFUTL_Report_Gen1))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sMapName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sFilter = New System.Windows.Forms.TextBox()
        Me.Grid2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.miExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.sFile = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintDoc = New System.Drawing.Printing.PrintDocument()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sValor = New System.Windows.Forms.TextBox()
        Me.sCond = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sCampo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnTest = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnCriaFich = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.pb1 = New System.Windows.Forms.ProgressBar()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCampo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(7, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(109, 20)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Report Title"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMapName
        '
        Me.sMapName.AcceptsReturn = True
        Me.sMapName.BackColor = System.Drawing.SystemColors.Window
        Me.sMapName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sMapName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sMapName.Location = New System.Drawing.Point(119, 132)
        Me.sMapName.MaxLength = 0
        Me.sMapName.Name = "sMapName"
        Me.sMapName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sMapName.Size = New System.Drawing.Size(291, 20)
        Me.sMapName.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(7, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(109, 20)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Filter"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFilter
        '
        Me.sFilter.AcceptsReturn = True
        Me.sFilter.BackColor = System.Drawing.SystemColors.Window
        Me.sFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sFilter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sFilter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sFilter.Location = New System.Drawing.Point(119, 108)
        Me.sFilter.MaxLength = 0
        Me.sFilter.Name = "sFilter"
        Me.sFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFilter.Size = New System.Drawing.Size(291, 20)
        Me.sFilter.TabIndex = 1
        Me.C1SuperTooltip1.SetToolTip(Me.sFilter, resources.GetString("sFilter.ToolTip"))
        '
        'Grid2
        '
        Me.Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid2.ColumnInfo = "1,1,0,0,0,85,Columns:0{Width:24;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Grid2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Grid2.ExtendLastCol = True
        Me.Grid2.Location = New System.Drawing.Point(4, 44)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Rows.DefaultSize = 17
        Me.Grid2.Size = New System.Drawing.Size(565, 600)
        Me.Grid2.TabIndex = 44
        Me.Grid2.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Black
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miPrint, Me.miExcel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(167, 80)
        '
        'miPrint
        '
        Me.miPrint.Image = CType(resources.GetObject("miPrint.Image"), System.Drawing.Image)
        Me.miPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miPrint.Name = "miPrint"
        Me.miPrint.Size = New System.Drawing.Size(166, 38)
        Me.miPrint.Text = "Print"
        '
        'miExcel
        '
        Me.miExcel.Image = CType(resources.GetObject("miExcel.Image"), System.Drawing.Image)
        Me.miExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.miExcel.Name = "miExcel"
        Me.miExcel.Size = New System.Drawing.Size(166, 38)
        Me.miExcel.Text = "Export to Excel"
        '
        'Grid1
        '
        Me.Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Location = New System.Drawing.Point(7, 160)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.DefaultSize = 17
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid1.Size = New System.Drawing.Size(463, 449)
        Me.Grid1.TabIndex = 43
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Black
        '
        'sFile
        '
        Me.sFile.AllowDrop = True
        Me.sFile.CausesValidation = False
        Me.sFile.DataSource = Nothing
        Me.sFile.Location = New System.Drawing.Point(119, 45)
        Me.sFile.Name = "sFile"
        Me.sFile.OcxState = CType(resources.GetObject("sFile.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFile.Size = New System.Drawing.Size(291, 21)
        Me.sFile.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 20)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "File"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage4.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage4
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnOK)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sValor)
        Me.NicePanel1.Controls.Add(Me.sCond)
        Me.NicePanel1.Controls.Add(Me.sCampo)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnTest)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnCriaFich)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sFilter)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sFile)
        Me.NicePanel1.Controls.Add(Me.sMapName)
        Me.NicePanel1.Controls.Add(Me.Grid1)
        Me.NicePanel1.Controls.Add(Me.Label6)
        FooterImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        FooterImage1.Image = Nothing
        Me.NicePanel1.FooterImage = FooterImage1
        Me.NicePanel1.FooterText = ""
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Book
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "File Structure"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(4, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(477, 668)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Simple
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Far
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalCenter
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle1.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalCenter
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.Location = New System.Drawing.Point(414, 84)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(27, 20)
        Me.btnOK.TabIndex = 242
        Me.btnOK.Text = "ok"
        Me.C1SuperTooltip1.SetToolTip(Me.btnOK, resources.GetString("btnOK.ToolTip"))
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(303, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(90, 12)
        Me.Label5.TabIndex = 241
        Me.Label5.Text = "Value"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(210, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 12)
        Me.Label3.TabIndex = 240
        Me.Label3.Text = "Condition"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(119, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 12)
        Me.Label2.TabIndex = 239
        Me.Label2.Text = "Field"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sValor
        '
        Me.sValor.AcceptsReturn = True
        Me.sValor.BackColor = System.Drawing.SystemColors.Window
        Me.sValor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sValor.Location = New System.Drawing.Point(304, 83)
        Me.sValor.MaxLength = 0
        Me.sValor.Name = "sValor"
        Me.sValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sValor.Size = New System.Drawing.Size(105, 20)
        Me.sValor.TabIndex = 238
        '
        'sCond
        '
        Me.sCond.AllowDrop = True
        Me.sCond.CausesValidation = False
        Me.sCond.DataSource = Nothing
        Me.sCond.Location = New System.Drawing.Point(212, 82)
        Me.sCond.Name = "sCond"
        Me.sCond.OcxState = CType(resources.GetObject("sCond.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCond.Size = New System.Drawing.Size(90, 21)
        Me.sCond.TabIndex = 237
        '
        'sCampo
        '
        Me.sCampo.AllowDrop = True
        Me.sCampo.CausesValidation = False
        Me.sCampo.DataSource = Nothing
        Me.sCampo.Location = New System.Drawing.Point(119, 82)
        Me.sCampo.Name = "sCampo"
        Me.sCampo.OcxState = CType(resources.GetObject("sCampo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCampo.Size = New System.Drawing.Size(90, 21)
        Me.sCampo.TabIndex = 236
        '
        'btnCancel
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(184, 616)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 235
        Me.btnCancel.Text = "Stop"
        '
        'btnTest
        '
        Me.btnTest.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTest.Location = New System.Drawing.Point(414, 107)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(21, 20)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "?"
        Me.C1SuperTooltip1.SetToolTip(Me.btnTest, resources.GetString("btnTest.ToolTip"))
        '
        'btnReturn
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(291, 616)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Return"
        '
        'btnCriaFich
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnCriaFich.Appearance = Appearance3
        Me.btnCriaFich.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCriaFich.Location = New System.Drawing.Point(75, 616)
        Me.btnCriaFich.Name = "btnCriaFich"
        Me.btnCriaFich.Size = New System.Drawing.Size(96, 44)
        Me.btnCriaFich.TabIndex = 4
        Me.btnCriaFich.Text = "Extract"
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage5.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage5
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.pb1)
        Me.NicePanel2.Controls.Add(Me.Grid2)
        FooterImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        FooterImage2.Image = Nothing
        Me.NicePanel2.FooterImage = FooterImage2
        Me.NicePanel2.FooterText = "PCFSYS_Report_Gen1"
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Table
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "List of Selected Records"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(490, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = True
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(574, 668)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Simple
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Far
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalCenter
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rectangle
        PanelStyle2.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.VerticalCenter
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Vertical
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 1
        '
        'pb1
        '
        Me.pb1.Location = New System.Drawing.Point(293, 9)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(271, 22)
        Me.pb1.TabIndex = 175
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.Images.Add(New C1.Win.C1SuperTooltip.ImageEntry("filter3.jpg", CType(resources.GetObject("C1SuperTooltip1.Images"), System.Drawing.Image)))
        Me.C1SuperTooltip1.Images.Add(New C1.Win.C1SuperTooltip.ImageEntry("filtro.ico", CType(resources.GetObject("C1SuperTooltip1.Images1"), System.Drawing.Image)))
        Me.C1SuperTooltip1.IsBalloon = True
        Me.C1SuperTooltip1.RoundedCorners = True
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'PCFUTL_Report_Gen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1071, 676)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFUTL_Report_Gen1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Mini Report Generator"
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sCond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCampo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents sMapName As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents sFilter As System.Windows.Forms.TextBox
    Friend WithEvents Grid2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents sFile As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCriaFich As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents btnTest As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents miPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pb1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCond As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCampo As AxPOWERCOMBOLib.AxPowerCombo
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents sValor As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
