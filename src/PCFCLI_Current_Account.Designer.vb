<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFCLI_Current_Account
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFCLI_Current_Account))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage18 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 0)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 2)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Document", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ref", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Deb", 5)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cred", 6)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balance", 7)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Currency", 8)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cambio", 9)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount", 10)
        Dim ContainerImage5 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle5 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle5 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle9 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle10 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnGen = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sCambio = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sAmountGBP = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sAmount = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sMoeda = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sObs = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sRef = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDocum = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sTypes = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.sTotDeb = New Infragistics.Win.Misc.UltraLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sTotCred = New Infragistics.Win.Misc.UltraLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sSaldo = New Infragistics.Win.Misc.UltraLabel()
        Me.lTotPend = New System.Windows.Forms.Label()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AdicionaUmAjustamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EliminaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SquisaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAmountGBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnFicha
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Me.btnFicha.Appearance = Appearance1
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(56, 322)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(120, 44)
        Me.btnFicha.TabIndex = 0
        Me.btnFicha.Text = "Client Card"
        '
        'btnPrint
        '
        Appearance8.Image = resources.GetObject("Appearance8.Image")
        Me.btnPrint.Appearance = Appearance8
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 427)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 44)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print Account"
        '
        'btnReturn
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(56, 479)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(120, 44)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance12.Image = resources.GetObject("Appearance12.Image")
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance12
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(128, 529)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 5
        '
        'btnPrev
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance5
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(56, 529)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 4
        '
        'btnGen
        '
        Appearance6.Image = resources.GetObject("Appearance6.Image")
        Me.btnGen.Appearance = Appearance6
        Me.btnGen.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnGen.Location = New System.Drawing.Point(56, 375)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(120, 44)
        Me.btnGen.TabIndex = 1
        Me.btnGen.Text = "Generic Info"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sCambio)
        Me.NicePanel1.Controls.Add(Me.sAmountGBP)
        Me.NicePanel1.Controls.Add(Me.sAmount)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sMoeda)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sRef)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sDocum)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.lblDate)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(9, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Invoice"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(242, 371)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(634, 287)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 2
        '
        'sCambio
        '
        Me.sCambio.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sCambio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sCambio.Location = New System.Drawing.Point(144, 158)
        Me.sCambio.MaxLength = 15
        Me.sCambio.Name = "sCambio"
        Me.sCambio.Size = New System.Drawing.Size(96, 21)
        Me.sCambio.TabIndex = 5
        Me.sCambio.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sAmountGBP
        '
        Me.sAmountGBP.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sAmountGBP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sAmountGBP.Location = New System.Drawing.Point(144, 185)
        Me.sAmountGBP.MaxLength = 15
        Me.sAmountGBP.Name = "sAmountGBP"
        Me.sAmountGBP.Size = New System.Drawing.Size(96, 21)
        Me.sAmountGBP.TabIndex = 6
        Me.sAmountGBP.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'sAmount
        '
        Me.sAmount.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sAmount.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sAmount.Location = New System.Drawing.Point(144, 107)
        Me.sAmount.MaxLength = 15
        Me.sAmount.Name = "sAmount"
        Me.sAmount.Size = New System.Drawing.Size(96, 21)
        Me.sAmount.TabIndex = 3
        Me.sAmount.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 185)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 22)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Amount in GBP"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 158)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 22)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Exchange Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sMoeda
        '
        Me.sMoeda.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sMoeda.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sMoeda.Location = New System.Drawing.Point(144, 131)
        Me.sMoeda.MaxLength = 15
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.Size = New System.Drawing.Size(96, 21)
        Me.sMoeda.TabIndex = 4
        Me.sMoeda.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 22)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Currency"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs
        '
        Me.sObs.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sObs.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sObs.Location = New System.Drawing.Point(144, 212)
        Me.sObs.MaxLength = 15
        Me.sObs.Multiline = True
        Me.sObs.Name = "sObs"
        Me.sObs.Size = New System.Drawing.Size(328, 63)
        Me.sObs.TabIndex = 7
        Me.sObs.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 212)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 22)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Remarks"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 22)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Amount"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRef
        '
        Me.sRef.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sRef.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sRef.Location = New System.Drawing.Point(144, 80)
        Me.sRef.MaxLength = 15
        Me.sRef.Name = "sRef"
        Me.sRef.Size = New System.Drawing.Size(328, 21)
        Me.sRef.TabIndex = 2
        Me.sRef.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 22)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Reference"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDocum
        '
        Me.sDocum.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDocum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sDocum.Location = New System.Drawing.Point(144, 32)
        Me.sDocum.MaxLength = 15
        Me.sDocum.Name = "sDocum"
        Me.sDocum.Size = New System.Drawing.Size(96, 21)
        Me.sDocum.TabIndex = 1
        Me.sDocum.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 22)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Document"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.BorderStyle = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDate.Location = New System.Drawing.Point(144, 56)
        Me.sDate.Name = "sDate"
        Me.sDate.PromptChar = " "c
        Me.sDate.Size = New System.Drawing.Size(96, 21)
        Me.sDate.TabIndex = 0
        Me.sDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.False
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(8, 54)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(128, 22)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Text = "Date"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sTypes)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(33, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "View Filter"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(882, 494)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(207, 164)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 0
        '
        'sTypes
        '
        Me.sTypes.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Default Item"
        ValueListItem1.DisplayText = "All"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Invoices"
        ValueListItem3.DataValue = "ValueListItem4"
        ValueListItem3.DisplayText = "Debits"
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "Credits"
        ValueListItem5.DataValue = "ValueListItem5"
        ValueListItem5.DisplayText = "Receipts"
        ValueListItem6.DataValue = "ValueListItem6"
        ValueListItem6.DisplayText = "Adjustments"
        Me.sTypes.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.sTypes.ItemSpacingHorizontal = 5
        Me.sTypes.ItemSpacingVertical = 5
        Me.sTypes.Location = New System.Drawing.Point(40, 35)
        Me.sTypes.Name = "sTypes"
        Me.sTypes.Size = New System.Drawing.Size(136, 117)
        Me.sTypes.TabIndex = 0
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sTotDeb)
        Me.NicePanel3.Controls.Add(Me.Label2)
        Me.NicePanel3.Controls.Add(Me.sTotCred)
        Me.NicePanel3.Controls.Add(Me.Label1)
        Me.NicePanel3.Controls.Add(Me.sSaldo)
        Me.NicePanel3.Controls.Add(Me.lTotPend)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(35, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Totals"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(882, 371)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(206, 117)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle3.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle3.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle3.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle5.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle5.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle6.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle6.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 3
        '
        'sTotDeb
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sTotDeb.Appearance = Appearance2
        Me.sTotDeb.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotDeb.Location = New System.Drawing.Point(88, 32)
        Me.sTotDeb.Name = "sTotDeb"
        Me.sTotDeb.Size = New System.Drawing.Size(88, 20)
        Me.sTotDeb.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Brown
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Debits"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTotCred
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.sTotCred.Appearance = Appearance4
        Me.sTotCred.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotCred.Location = New System.Drawing.Point(88, 56)
        Me.sTotCred.Name = "sTotCred"
        Me.sTotCred.Size = New System.Drawing.Size(88, 20)
        Me.sTotCred.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Credits"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSaldo
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(128, 128, 255)
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sSaldo.Appearance = Appearance7
        Me.sSaldo.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sSaldo.Location = New System.Drawing.Point(88, 80)
        Me.sSaldo.Name = "sSaldo"
        Me.sSaldo.Size = New System.Drawing.Size(88, 20)
        Me.sSaldo.TabIndex = 5
        '
        'lTotPend
        '
        Me.lTotPend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotPend.ForeColor = System.Drawing.Color.Brown
        Me.lTotPend.Location = New System.Drawing.Point(16, 80)
        Me.lTotPend.Name = "lTotPend"
        Me.lTotPend.Size = New System.Drawing.Size(72, 20)
        Me.lTotPend.TabIndex = 4
        Me.lTotPend.Text = "Balance"
        Me.lTotPend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage4.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage4
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.UltraGrid1)
        HeaderImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage7.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage7
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage18.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage18.Image = CType(resources.GetObject("HeaderImage18.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage18
        Me.NicePanel4.HeaderText = "Current Account"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(238, 6)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(850, 360)
        ContainerStyle4.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle4.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle4.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle4.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle4.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle4.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle4.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle4.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle4.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle4.ForeColor = System.Drawing.Color.Black
        ContainerStyle4.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle4.ContainerStyle = ContainerStyle4
        PanelHeaderStyle7.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle7.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle7.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle7.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle7.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle7.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle7.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle7.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle7.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.FooterStyle = PanelHeaderStyle7
        PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle8.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle8.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 1
        '
        'UltraGrid1
        '
        Me.UltraGrid1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.UltraGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance9
        UltraGridColumn1.Header.VisiblePosition = 10
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.Width = 70
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 79
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance10
        UltraGridColumn3.Format = ""
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 69
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 70
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 118
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance11
        UltraGridColumn6.Header.VisiblePosition = 7
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 70
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance13
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 66
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance14
        UltraGridColumn8.Header.Caption = "Balance in £"
        UltraGridColumn8.Header.VisiblePosition = 9
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 84
        UltraGridColumn9.Header.VisiblePosition = 5
        UltraGridColumn9.Width = 63
        UltraGridColumn10.Header.Caption = "Rate"
        UltraGridColumn10.Header.VisiblePosition = 6
        UltraGridColumn10.Width = 67
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(829, 304)
        Me.UltraGrid1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdicionaUmAjustamentoToolStripMenuItem, Me.EliminaToolStripMenuItem, Me.ToolStripSeparator1, Me.SquisaToolStripMenuItem, Me.ToolStripSeparator2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 106)
        '
        'AdicionaUmAjustamentoToolStripMenuItem
        '
        Me.AdicionaUmAjustamentoToolStripMenuItem.Image = CType(resources.GetObject("AdicionaUmAjustamentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdicionaUmAjustamentoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AdicionaUmAjustamentoToolStripMenuItem.Name = "AdicionaUmAjustamentoToolStripMenuItem"
        Me.AdicionaUmAjustamentoToolStripMenuItem.Size = New System.Drawing.Size(185, 30)
        Me.AdicionaUmAjustamentoToolStripMenuItem.Text = "Add an Adjustment"
        '
        'EliminaToolStripMenuItem
        '
        Me.EliminaToolStripMenuItem.Image = CType(resources.GetObject("EliminaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EliminaToolStripMenuItem.Name = "EliminaToolStripMenuItem"
        Me.EliminaToolStripMenuItem.Size = New System.Drawing.Size(185, 30)
        Me.EliminaToolStripMenuItem.Text = "Delete"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        'SquisaToolStripMenuItem
        '
        Me.SquisaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.DocumentoToolStripMenuItem})
        Me.SquisaToolStripMenuItem.Image = CType(resources.GetObject("SquisaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SquisaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SquisaToolStripMenuItem.Name = "SquisaToolStripMenuItem"
        Me.SquisaToolStripMenuItem.Size = New System.Drawing.Size(185, 30)
        Me.SquisaToolStripMenuItem.Text = "Search"
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.DataToolStripMenuItem.Text = "Date"
        '
        'DocumentoToolStripMenuItem
        '
        Me.DocumentoToolStripMenuItem.Name = "DocumentoToolStripMenuItem"
        Me.DocumentoToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.DocumentoToolStripMenuItem.Text = "Document"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(182, 6)
        '
        'NicePanel5
        '
        Me.NicePanel5.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel5.CollapseButton = False
        ContainerImage5.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage5.Image = Nothing
        ContainerImage5.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage5.Transparency = 50
        Me.NicePanel5.ContainerImage = ContainerImage5
        Me.NicePanel5.ContextMenuButton = False
        Me.NicePanel5.Controls.Add(Me.Label8)
        Me.NicePanel5.Controls.Add(Me.btnReturn)
        Me.NicePanel5.Controls.Add(Me.btnPrev)
        Me.NicePanel5.Controls.Add(Me.btnPrint)
        Me.NicePanel5.Controls.Add(Me.btnGen)
        Me.NicePanel5.Controls.Add(Me.btnFicha)
        Me.NicePanel5.Controls.Add(Me.btnNext)
        HeaderImage8.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = Nothing
        Me.NicePanel5.FooterImage = HeaderImage8
        Me.NicePanel5.FooterText = "PCFCLI_Current_Account"
        Me.NicePanel5.ForeColor = System.Drawing.Color.Black
        HeaderImage9.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel5.HeaderImage = HeaderImage9
        Me.NicePanel5.HeaderText = "Information"
        Me.NicePanel5.IsExpanded = True
        Me.NicePanel5.Location = New System.Drawing.Point(5, 7)
        Me.NicePanel5.Name = "NicePanel5"
        Me.NicePanel5.OriginalFooterVisible = True
        Me.NicePanel5.OriginalHeight = 0
        Me.NicePanel5.Resizable = False
        Me.NicePanel5.Size = New System.Drawing.Size(228, 651)
        ContainerStyle5.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle5.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle5.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle5.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle5.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle5.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle5.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle5.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle5.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle5.ForeColor = System.Drawing.Color.Black
        ContainerStyle5.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle5.ContainerStyle = ContainerStyle5
        PanelHeaderStyle9.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle9.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle9.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.FooterStyle = PanelHeaderStyle9
        PanelHeaderStyle10.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle10.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle10.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle10.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle10.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle10.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle10.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle10.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle10.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle5.HeaderStyle = PanelHeaderStyle10
        Me.NicePanel5.Style = PanelStyle5
        Me.NicePanel5.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(30, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(173, 228)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Label8"
        '
        'PCFCLI_Current_Account
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1100, 670)
        Me.Controls.Add(Me.NicePanel5)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "PCFCLI_Current_Account"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAmountGBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sObs As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sRef As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDocum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sTypes As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sTotDeb As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTotCred As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lTotPend As System.Windows.Forms.Label
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AdicionaUmAjustamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EliminaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SquisaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCambio As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sAmountGBP As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sAmount As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMoeda As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
