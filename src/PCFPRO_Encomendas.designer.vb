Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Encomendas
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Order", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Client", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 3)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pack", 5)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity", 6)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delivered", 7)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Missing", 8)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Encomendas))
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Order", 0)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Supplier", 1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 2)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 3)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega", 4)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pack", 5)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity", 6)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delivered", 7)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Missing", 8)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GridEncCli = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnBob = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnTrans = New Infragistics.Win.Misc.UltraButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sActual = New Infragistics.Win.Misc.UltraLabel()
        Me.sTotEncFor = New Infragistics.Win.Misc.UltraLabel()
        Me.sTotEncCli = New Infragistics.Win.Misc.UltraLabel()
        Me.sVirtual = New Infragistics.Win.Misc.UltraLabel()
        Me.miOrcam = New Infragistics.Win.Misc.UltraButton()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.GridEncFor = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.cbPend = New System.Windows.Forms.CheckBox()
        Me.C1SizerLight2 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(96, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 20)
        Me.Label51.TabIndex = 239
        Me.Label51.Text = "Supplier Orders"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(480, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 20)
        Me.Label39.TabIndex = 238
        Me.Label39.Text = "Client Orders"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GridEncCli
        '
        Me.GridEncCli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridEncCli.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 70
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 70
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 200
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance7
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 80
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance8
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 80
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance9
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 50
        Appearance10.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance10
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 70
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance11
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 70
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance12
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.GridEncCli.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.GridEncCli.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEncCli.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncCli.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncCli.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncCli.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncCli.DisplayLayout.Override.NullText = ""
        Me.GridEncCli.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncCli.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridEncCli.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncCli.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncCli.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.GridEncCli.Location = New System.Drawing.Point(8, 48)
        Me.GridEncCli.Name = "GridEncCli"
        Me.GridEncCli.Size = New System.Drawing.Size(800, 232)
        Me.GridEncCli.TabIndex = 234
        '
        'btnNext
        '
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        Appearance13.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance13
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(112, 560)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 242
        '
        'btnPrev
        '
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        Appearance14.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance14
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(56, 560)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 241
        '
        'btnBob
        '
        Appearance15.Image = resources.GetObject("Appearance15.Image")
        Me.btnBob.Appearance = Appearance15
        Me.btnBob.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnBob.Location = New System.Drawing.Point(56, 456)
        Me.btnBob.Name = "btnBob"
        Me.btnBob.Size = New System.Drawing.Size(104, 44)
        Me.btnBob.TabIndex = 244
        Me.btnBob.Text = "Reels"
        '
        'btnReturn
        '
        Appearance16.Image = resources.GetObject("Appearance16.Image")
        Me.btnReturn.Appearance = Appearance16
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(56, 504)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 245
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnTrans
        '
        Appearance17.Image = resources.GetObject("Appearance17.Image")
        Me.btnTrans.Appearance = Appearance17
        Me.btnTrans.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnTrans.Location = New System.Drawing.Point(56, 408)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(104, 44)
        Me.btnTrans.TabIndex = 243
        Me.btnTrans.Text = "Trans"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 248
        Me.Label1.Text = "Stock on Hand"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(480, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 250
        Me.Label2.Text = "Virtual Stock"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sActual
        '
        Appearance18.BackColor = System.Drawing.Color.MistyRose
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.sActual.Appearance = Appearance18
        Me.sActual.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sActual.Location = New System.Drawing.Point(264, 16)
        Me.sActual.Name = "sActual"
        Me.sActual.Size = New System.Drawing.Size(96, 20)
        Me.sActual.TabIndex = 251
        '
        'sTotEncFor
        '
        Appearance19.BackColor = System.Drawing.Color.AliceBlue
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sTotEncFor.Appearance = Appearance19
        Me.sTotEncFor.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTotEncFor.Location = New System.Drawing.Point(264, 40)
        Me.sTotEncFor.Name = "sTotEncFor"
        Me.sTotEncFor.Size = New System.Drawing.Size(96, 20)
        Me.sTotEncFor.TabIndex = 252
        '
        'sTotEncCli
        '
        Appearance20.BackColor = System.Drawing.Color.LightYellow
        Appearance20.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.sTotEncCli.Appearance = Appearance20
        Me.sTotEncCli.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sTotEncCli.Location = New System.Drawing.Point(648, 16)
        Me.sTotEncCli.Name = "sTotEncCli"
        Me.sTotEncCli.Size = New System.Drawing.Size(96, 20)
        Me.sTotEncCli.TabIndex = 253
        '
        'sVirtual
        '
        Appearance21.BackColor = System.Drawing.Color.Honeydew
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sVirtual.Appearance = Appearance21
        Me.sVirtual.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sVirtual.Location = New System.Drawing.Point(648, 40)
        Me.sVirtual.Name = "sVirtual"
        Me.sVirtual.Size = New System.Drawing.Size(96, 20)
        Me.sVirtual.TabIndex = 254
        '
        'miOrcam
        '
        Appearance22.Image = resources.GetObject("Appearance22.Image")
        Me.miOrcam.Appearance = Appearance22
        Me.miOrcam.ImageSize = New System.Drawing.Size(32, 32)
        Me.miOrcam.Location = New System.Drawing.Point(56, 360)
        Me.miOrcam.Name = "miOrcam"
        Me.miOrcam.Size = New System.Drawing.Size(104, 44)
        Me.miOrcam.TabIndex = 255
        Me.miOrcam.Text = "Quotations"
        '
        'NicePanel1
        '
        Me.NicePanel1.AllowDrop = True
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.GridEncFor)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Supplier Orders"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(232, 8)
        Me.NicePanel1.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(816, 288)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 256
        '
        'GridEncFor
        '
        Me.GridEncFor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GridEncFor.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn10.Width = 70
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn11.Width = 70
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridColumn12.Width = 200
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn13.CellAppearance = Appearance1
        UltraGridColumn13.Header.VisiblePosition = 3
        UltraGridColumn13.Width = 80
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance2
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn14.Width = 80
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn15.CellAppearance = Appearance3
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn15.Width = 50
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn16.CellAppearance = Appearance4
        UltraGridColumn16.Header.VisiblePosition = 6
        UltraGridColumn16.Width = 70
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn17.CellAppearance = Appearance5
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn17.Width = 70
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn18.CellAppearance = Appearance6
        UltraGridColumn18.Header.VisiblePosition = 8
        UltraGridColumn18.Width = 70
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.GridEncFor.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.GridEncFor.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEncFor.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncFor.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEncFor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridEncFor.DisplayLayout.Override.MaxSelectedRows = 1
        Me.GridEncFor.DisplayLayout.Override.NullText = ""
        Me.GridEncFor.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.GridEncFor.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.GridEncFor.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.GridEncFor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.GridEncFor.Location = New System.Drawing.Point(8, 48)
        Me.GridEncFor.Name = "GridEncFor"
        Me.GridEncFor.Size = New System.Drawing.Size(800, 232)
        Me.GridEncFor.TabIndex = 256
        '
        'cbPend
        '
        Me.cbPend.AutoSize = True
        Me.cbPend.Location = New System.Drawing.Point(40, 616)
        Me.cbPend.Name = "cbPend"
        Me.cbPend.Size = New System.Drawing.Size(156, 17)
        Me.cbPend.TabIndex = 257
        Me.cbPend.Text = "Só encomendas pendentes"
        Me.cbPend.UseVisualStyleBackColor = True
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.cbPend)
        Me.NicePanel2.Controls.Add(Me.miOrcam)
        Me.NicePanel2.Controls.Add(Me.btnTrans)
        Me.NicePanel2.Controls.Add(Me.btnBob)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnNext)
        Me.NicePanel2.Controls.Add(Me.btnPrev)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PCFPRO_Encomendas"
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Information
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Information"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = True
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(216, 664)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 414
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 288)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'NicePanel3
        '
        Me.NicePanel3.AllowDrop = True
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.GridEncCli)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Client Orders"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(232, 304)
        Me.NicePanel3.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(816, 288)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 415
        '
        'NicePanel4
        '
        Me.NicePanel4.AllowDrop = True
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage4.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage4
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.sTotEncFor)
        Me.NicePanel4.Controls.Add(Me.Label1)
        Me.NicePanel4.Controls.Add(Me.sActual)
        Me.NicePanel4.Controls.Add(Me.sTotEncCli)
        Me.NicePanel4.Controls.Add(Me.Label51)
        Me.NicePanel4.Controls.Add(Me.sVirtual)
        Me.NicePanel4.Controls.Add(Me.Label39)
        Me.NicePanel4.Controls.Add(Me.Label2)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage7
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage8
        Me.NicePanel4.HeaderText = "Client Orders"
        Me.NicePanel4.HeaderVisible = False
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(232, 600)
        Me.NicePanel4.MouseMoveTarget = PureComponents.NicePanel.MouseMoveTarget.Form
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(816, 72)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle4.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle4.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle7.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.Flat
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 416
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'C1SizerLight2
        '
        Me.C1SizerLight2.SetAutoResize(Me, True)
        '
        'PCFPRO_Encomendas
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1052, 676)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Encomendas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.GridEncCli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.GridEncFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GridEncCli As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnBob As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnTrans As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sActual As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotEncFor As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotEncCli As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sVirtual As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents miOrcam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GridEncFor As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cbPend As System.Windows.Forms.CheckBox
    Friend WithEvents C1SizerLight2 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
End Class
