<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFF24_AddItem
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
		Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
		Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
		Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFF24_AddItem))
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
		Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
		Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
		Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
		Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 0)
		Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 1)
		Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1", 3)
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2", 4)
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3", 5)
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4", 6)
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5", 7)
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6", 8)
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 9)
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
		Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
		Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
		Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
		Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
		Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
		Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
		Me.btnFam = New Infragistics.Win.Misc.UltraButton
		Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
		Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
		Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
		Me.Label14 = New System.Windows.Forms.Label
		Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
		Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
		Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
		Me.sPack = New AxPOWERCOMBOLib.AxPowerCombo
		Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
		Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
		Me.sNotes = New AxPOWEREDITLib.AxPowerEdit
		Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
		Me.sPrevista = New AxPOWEREDITLib.AxPowerEdit
		Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
		Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
		Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
		Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
		Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
		Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
		Me.Label3 = New System.Windows.Forms.Label
		Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblPack = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.lblCliNm = New System.Windows.Forms.Label
		Me.btnNom = New Infragistics.Win.Misc.UltraButton
		Me.btnGen = New Infragistics.Win.Misc.UltraButton
		Me.Label12 = New System.Windows.Forms.Label
		Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
		Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
		Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
		Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
		Me.P1 = New PureComponents.EntrySet.Controls.Label
		Me.P2 = New PureComponents.EntrySet.Controls.Label
		Me.P3 = New PureComponents.EntrySet.Controls.Label
		Me.P4 = New PureComponents.EntrySet.Controls.Label
		Me.P5 = New PureComponents.EntrySet.Controls.Label
		Me.P6 = New PureComponents.EntrySet.Controls.Label
		Me.xxx = New System.Windows.Forms.TextBox
		Me.btnCalc = New Infragistics.Win.Misc.UltraButton
		Me.Label13 = New System.Windows.Forms.Label
		Me.btnSave = New Infragistics.Win.Misc.UltraButton
		Me.btnCancel = New Infragistics.Win.Misc.UltraButton
		Me.NicePanel1.SuspendLayout()
		CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sPack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sPrevista, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.NicePanel2.SuspendLayout()
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.NicePanel4.SuspendLayout()
		CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'NicePanel1
		'
		Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
		Me.NicePanel1.CollapseButton = False
		ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
		ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		ContainerImage1.Image = Nothing
		ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.SameAsContainer
		ContainerImage1.Transparency = 50
		Me.NicePanel1.ContainerImage = ContainerImage1
		Me.NicePanel1.ContextMenuButton = False
		Me.NicePanel1.Controls.Add(Me.btnFam)
		Me.NicePanel1.Controls.Add(Me.sDesct4)
		Me.NicePanel1.Controls.Add(Me.sDesct3)
		Me.NicePanel1.Controls.Add(Me.sLinha)
		Me.NicePanel1.Controls.Add(Me.Label14)
		Me.NicePanel1.Controls.Add(Me.sDesct2)
		Me.NicePanel1.Controls.Add(Me.sCusto)
		Me.NicePanel1.Controls.Add(Me.sTaxaIva)
		Me.NicePanel1.Controls.Add(Me.sPack)
		Me.NicePanel1.Controls.Add(Me.sDesct1)
		Me.NicePanel1.Controls.Add(Me.sUn)
		Me.NicePanel1.Controls.Add(Me.sNotes)
		Me.NicePanel1.Controls.Add(Me.sUnit)
		Me.NicePanel1.Controls.Add(Me.sPrevista)
		Me.NicePanel1.Controls.Add(Me.sDesc4)
		Me.NicePanel1.Controls.Add(Me.sDesc3)
		Me.NicePanel1.Controls.Add(Me.sDesc2)
		Me.NicePanel1.Controls.Add(Me.sQuant)
		Me.NicePanel1.Controls.Add(Me.sDesc1)
		Me.NicePanel1.Controls.Add(Me.sProduct)
		Me.NicePanel1.Controls.Add(Me.Label3)
		Me.NicePanel1.Controls.Add(Me.sKm)
		Me.NicePanel1.Controls.Add(Me.Label2)
		Me.NicePanel1.Controls.Add(Me.lblPack)
		Me.NicePanel1.Controls.Add(Me.Label22)
		Me.NicePanel1.Controls.Add(Me.Label21)
		Me.NicePanel1.Controls.Add(Me.Label10)
		Me.NicePanel1.Controls.Add(Me.Label9)
		Me.NicePanel1.Controls.Add(Me.Label7)
		Me.NicePanel1.Controls.Add(Me.Label6)
		Me.NicePanel1.Controls.Add(Me.Label1)
		Me.NicePanel1.Controls.Add(Me.lblCliNm)
		Me.NicePanel1.Controls.Add(Me.btnNom)
		Me.NicePanel1.Controls.Add(Me.btnGen)
		HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		HeaderImage1.Image = Nothing
		Me.NicePanel1.FooterImage = HeaderImage1
		Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
		Me.NicePanel1.FooterVisible = False
		Me.NicePanel1.ForeColor = System.Drawing.Color.Black
		HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.User_Administrator
		HeaderImage2.Image = Nothing
		Me.NicePanel1.HeaderImage = HeaderImage2
		Me.NicePanel1.HeaderText = "Item da Encomenda"
		Me.NicePanel1.IsExpanded = True
		Me.NicePanel1.Location = New System.Drawing.Point(4, 6)
		Me.NicePanel1.Name = "NicePanel1"
		Me.NicePanel1.OriginalFooterVisible = False
		Me.NicePanel1.OriginalHeight = 0
		Me.NicePanel1.Resizable = False
		Me.NicePanel1.Size = New System.Drawing.Size(432, 456)
		ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
		ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
		ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
		ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
		ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
		ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
		ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle1.ForeColor = System.Drawing.Color.Black
		ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Round_Both
		PanelStyle1.ContainerStyle = ContainerStyle1
		PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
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
		PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Radial
		PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
		PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
		PanelStyle1.HeaderStyle = PanelHeaderStyle2
		Me.NicePanel1.Style = PanelStyle1
		Me.NicePanel1.TabIndex = 115
		Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Appearance1.BackColor2 = System.Drawing.Color.White
		Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Opaque
		Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.btnFam.Appearance = Appearance1
		Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
		Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
		Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFam.Location = New System.Drawing.Point(296, 48)
		Me.btnFam.Name = "btnFam"
		Me.btnFam.Size = New System.Drawing.Size(36, 36)
		Me.btnFam.TabIndex = 21
		Me.btnFam.TabStop = False
		Me.btnFam.Text = "Fam F10"
		Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
		'
		'sDesct4
		'
		Me.sDesct4.Location = New System.Drawing.Point(336, 280)
		Me.sDesct4.Name = "sDesct4"
		Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesct4.Size = New System.Drawing.Size(56, 22)
		Me.sDesct4.TabIndex = 15
		'
		'sDesct3
		'
		Me.sDesct3.Location = New System.Drawing.Point(264, 280)
		Me.sDesct3.Name = "sDesct3"
		Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesct3.Size = New System.Drawing.Size(56, 22)
		Me.sDesct3.TabIndex = 14
		'
		'sLinha
		'
		Me.sLinha.Location = New System.Drawing.Point(120, 184)
		Me.sLinha.Name = "sLinha"
		Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sLinha.Size = New System.Drawing.Size(40, 22)
		Me.sLinha.TabIndex = 6
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(16, 183)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(80, 24)
		Me.Label14.TabIndex = 2
		Me.Label14.Text = "Line"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'sDesct2
		'
		Me.sDesct2.Location = New System.Drawing.Point(192, 280)
		Me.sDesct2.Name = "sDesct2"
		Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesct2.Size = New System.Drawing.Size(56, 22)
		Me.sDesct2.TabIndex = 13
		'
		'sCusto
		'
		Me.sCusto.Location = New System.Drawing.Point(120, 376)
		Me.sCusto.Name = "sCusto"
		Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sCusto.Size = New System.Drawing.Size(80, 22)
		Me.sCusto.TabIndex = 19
		'
		'sTaxaIva
		'
		Me.sTaxaIva.DataSource = Nothing
		Me.sTaxaIva.Location = New System.Drawing.Point(120, 304)
		Me.sTaxaIva.Name = "sTaxaIva"
		Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
		Me.sTaxaIva.TabIndex = 16
		'
		'sPack
		'
		Me.sPack.DataSource = Nothing
		Me.sPack.Location = New System.Drawing.Point(120, 232)
		Me.sPack.Name = "sPack"
		Me.sPack.OcxState = CType(resources.GetObject("sPack.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sPack.Size = New System.Drawing.Size(88, 21)
		Me.sPack.TabIndex = 9
		'
		'sDesct1
		'
		Me.sDesct1.Location = New System.Drawing.Point(120, 280)
		Me.sDesct1.Name = "sDesct1"
		Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesct1.Size = New System.Drawing.Size(56, 22)
		Me.sDesct1.TabIndex = 12
		'
		'sUn
		'
		Me.sUn.DataSource = Nothing
		Me.sUn.Location = New System.Drawing.Point(120, 352)
		Me.sUn.Name = "sUn"
		Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sUn.Size = New System.Drawing.Size(80, 21)
		Me.sUn.TabIndex = 18
		'
		'sNotes
		'
		Me.sNotes.Location = New System.Drawing.Point(120, 400)
		Me.sNotes.Name = "sNotes"
		Me.sNotes.OcxState = CType(resources.GetObject("sNotes.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sNotes.Size = New System.Drawing.Size(296, 48)
		Me.sNotes.TabIndex = 20
		'
		'sUnit
		'
		Me.sUnit.Location = New System.Drawing.Point(120, 256)
		Me.sUnit.Name = "sUnit"
		Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sUnit.Size = New System.Drawing.Size(88, 22)
		Me.sUnit.TabIndex = 11
		'
		'sPrevista
		'
		Me.sPrevista.Location = New System.Drawing.Point(120, 328)
		Me.sPrevista.Name = "sPrevista"
		Me.sPrevista.OcxState = CType(resources.GetObject("sPrevista.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sPrevista.Size = New System.Drawing.Size(88, 22)
		Me.sPrevista.TabIndex = 17
		'
		'sDesc4
		'
		Me.sDesc4.Location = New System.Drawing.Point(120, 160)
		Me.sDesc4.Name = "sDesc4"
		Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesc4.Size = New System.Drawing.Size(288, 22)
		Me.sDesc4.TabIndex = 5
		'
		'sDesc3
		'
		Me.sDesc3.Location = New System.Drawing.Point(120, 136)
		Me.sDesc3.Name = "sDesc3"
		Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesc3.Size = New System.Drawing.Size(288, 22)
		Me.sDesc3.TabIndex = 4
		'
		'sDesc2
		'
		Me.sDesc2.Location = New System.Drawing.Point(120, 112)
		Me.sDesc2.Name = "sDesc2"
		Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesc2.Size = New System.Drawing.Size(288, 22)
		Me.sDesc2.TabIndex = 3
		'
		'sQuant
		'
		Me.sQuant.Location = New System.Drawing.Point(120, 208)
		Me.sQuant.Name = "sQuant"
		Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sQuant.Size = New System.Drawing.Size(88, 22)
		Me.sQuant.TabIndex = 7
		'
		'sDesc1
		'
		Me.sDesc1.Location = New System.Drawing.Point(120, 88)
		Me.sDesc1.Name = "sDesc1"
		Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sDesc1.Size = New System.Drawing.Size(288, 22)
		Me.sDesc1.TabIndex = 2
		'
		'sProduct
		'
		Me.sProduct.Location = New System.Drawing.Point(120, 56)
		Me.sProduct.Name = "sProduct"
		Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
		Me.sProduct.Size = New System.Drawing.Size(168, 24)
		Me.sProduct.TabIndex = 1
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(16, 352)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(80, 21)
		Me.Label3.TabIndex = 9
		Me.Label3.Text = "Units"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'sKm
		'
		Appearance2.FontData.BoldAsString = "False"
		Me.sKm.Appearance = Appearance2
		Me.sKm.Location = New System.Drawing.Point(280, 208)
		Me.sKm.Name = "sKm"
		Me.sKm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sKm.Size = New System.Drawing.Size(120, 24)
		Me.sKm.TabIndex = 8
		Me.sKm.Text = "Invoiceção ao Km"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(16, 375)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(80, 24)
		Me.Label2.TabIndex = 10
		Me.Label2.Text = "Custo Unit"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblPack
		'
		Me.lblPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPack.Location = New System.Drawing.Point(16, 230)
		Me.lblPack.Name = "lblPack"
		Me.lblPack.Size = New System.Drawing.Size(88, 24)
		Me.lblPack.TabIndex = 4
		Me.lblPack.Text = "Packaging"
		Me.lblPack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label22
		'
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.Location = New System.Drawing.Point(16, 400)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(80, 24)
		Me.Label22.TabIndex = 11
		Me.Label22.Text = "Remarks"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label21
		'
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.Location = New System.Drawing.Point(16, 327)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(80, 24)
		Me.Label21.TabIndex = 8
		Me.Label21.Text = "Previsão"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label10
		'
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(16, 302)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(80, 24)
		Me.Label10.TabIndex = 7
		Me.Label10.Text = "Tax Rate"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(16, 279)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(80, 24)
		Me.Label9.TabIndex = 6
		Me.Label9.Text = "Discounts"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label7
		'
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(16, 255)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(80, 24)
		Me.Label7.TabIndex = 5
		Me.Label7.Text = "Unit Price"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label6
		'
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(16, 207)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(80, 24)
		Me.Label6.TabIndex = 3
		Me.Label6.Text = "Quantity"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(16, 88)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(80, 24)
		Me.Label1.TabIndex = 33
		Me.Label1.Text = "Description"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblCliNm
		'
		Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCliNm.Location = New System.Drawing.Point(16, 48)
		Me.lblCliNm.Name = "lblCliNm"
		Me.lblCliNm.Size = New System.Drawing.Size(80, 32)
		Me.lblCliNm.TabIndex = 7
		Me.lblCliNm.Text = "Product"
		Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnNom
		'
		Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Appearance3.BackColor2 = System.Drawing.Color.White
		Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.btnNom.Appearance = Appearance3
		Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
		Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNom.Location = New System.Drawing.Point(336, 48)
		Me.btnNom.Name = "btnNom"
		Me.btnNom.Size = New System.Drawing.Size(36, 36)
		Me.btnNom.TabIndex = 22
		Me.btnNom.TabStop = False
		Me.btnNom.Text = "Nom F11"
		Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
		'
		'btnGen
		'
		Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Appearance4.BackColor2 = System.Drawing.Color.White
		Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.btnGen.Appearance = Appearance4
		Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
		Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnGen.Location = New System.Drawing.Point(376, 48)
		Me.btnGen.Name = "btnGen"
		Me.btnGen.Size = New System.Drawing.Size(36, 36)
		Me.btnGen.TabIndex = 23
		Me.btnGen.TabStop = False
		Me.btnGen.Text = "Gen F12"
		Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(136, 40)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(176, 16)
		Me.Label12.TabIndex = 142
		Me.Label12.Text = "Price Unitário após desconto"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'NicePanel2
		'
		Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
		Me.NicePanel2.CollapseButton = False
		ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
		ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		ContainerImage2.Image = Nothing
		ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.SameAsContainer
		ContainerImage2.Transparency = 50
		Me.NicePanel2.ContainerImage = ContainerImage2
		Me.NicePanel2.ContextMenuButton = False
		Me.NicePanel2.Controls.Add(Me.Grid1)
		HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		HeaderImage3.Image = Nothing
		Me.NicePanel2.FooterImage = HeaderImage3
		Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
		Me.NicePanel2.FooterVisible = False
		Me.NicePanel2.ForeColor = System.Drawing.Color.Black
		HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Document
		HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
		Me.NicePanel2.HeaderImage = HeaderImage4
		Me.NicePanel2.HeaderText = "Products File"
		Me.NicePanel2.IsExpanded = True
		Me.NicePanel2.Location = New System.Drawing.Point(444, 6)
		Me.NicePanel2.Name = "NicePanel2"
		Me.NicePanel2.OriginalFooterVisible = False
		Me.NicePanel2.OriginalHeight = 0
		Me.NicePanel2.Resizable = False
		Me.NicePanel2.Size = New System.Drawing.Size(731, 691)
		ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
		ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
		ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
		ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
		ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
		ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
		ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle2.ForeColor = System.Drawing.Color.Black
		ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Round_Both
		PanelStyle2.ContainerStyle = ContainerStyle2
		PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
		PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
		PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
		PanelStyle2.FooterStyle = PanelHeaderStyle3
		PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Radial
		PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
		PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
		PanelStyle2.HeaderStyle = PanelHeaderStyle4
		Me.NicePanel2.Style = PanelStyle2
		Me.NicePanel2.TabIndex = 116
		'
		'Grid1
		'
		Me.Grid1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
		Appearance5.BackColor = System.Drawing.Color.White
		Me.Grid1.DisplayLayout.Appearance = Appearance5
		UltraGridColumn1.Header.VisiblePosition = 0
		UltraGridColumn1.Width = 74
		UltraGridColumn2.Header.VisiblePosition = 1
		UltraGridColumn2.Width = 236
		Appearance6.TextHAlignAsString = "Right"
		UltraGridColumn3.CellAppearance = Appearance6
		UltraGridColumn3.DataType = GetType(Decimal)
		UltraGridColumn3.Format = "###,##0"
		UltraGridColumn3.Header.VisiblePosition = 2
		UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		UltraGridColumn3.Width = 64
		Appearance7.TextHAlignAsString = "Right"
		UltraGridColumn4.CellAppearance = Appearance7
		UltraGridColumn4.DataType = GetType(Double)
		UltraGridColumn4.Format = "###,##0.00000"
		UltraGridColumn4.Header.VisiblePosition = 3
		UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
		UltraGridColumn4.Width = 70
		Appearance8.TextHAlignAsString = "Right"
		UltraGridColumn5.CellAppearance = Appearance8
		UltraGridColumn5.DataType = GetType(Double)
		UltraGridColumn5.Format = "###,##0.00000"
		UltraGridColumn5.Header.VisiblePosition = 4
		UltraGridColumn5.Width = 70
		Appearance9.TextHAlignAsString = "Right"
		UltraGridColumn6.CellAppearance = Appearance9
		UltraGridColumn6.DataType = GetType(Double)
		UltraGridColumn6.Format = "###,##0.00000"
		UltraGridColumn6.Header.VisiblePosition = 5
		UltraGridColumn6.Width = 70
		Appearance10.TextHAlignAsString = "Right"
		UltraGridColumn7.CellAppearance = Appearance10
		UltraGridColumn7.DataType = GetType(Double)
		UltraGridColumn7.Format = "###,##0.00000"
		UltraGridColumn7.Header.VisiblePosition = 6
		UltraGridColumn7.Width = 70
		Appearance11.TextHAlignAsString = "Right"
		UltraGridColumn8.CellAppearance = Appearance11
		UltraGridColumn8.DataType = GetType(Double)
		UltraGridColumn8.Format = "###,##0.00000"
		UltraGridColumn8.Header.VisiblePosition = 7
		UltraGridColumn8.Width = 70
		Appearance12.TextHAlignAsString = "Right"
		UltraGridColumn9.CellAppearance = Appearance12
		UltraGridColumn9.DataType = GetType(Double)
		UltraGridColumn9.Format = "###,##0.00000"
		UltraGridColumn9.Header.VisiblePosition = 8
		UltraGridColumn9.Width = 70
		UltraGridColumn10.Header.VisiblePosition = 9
		UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
		Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
		Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
		Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
		Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
		Appearance13.BackColor = System.Drawing.Color.Transparent
		Me.Grid1.DisplayLayout.Override.CardAreaAppearance = Appearance13
		Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
		Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
		Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance14.FontData.BoldAsString = "True"
		Appearance14.FontData.Name = "Arial"
		Appearance14.FontData.SizeInPoints = 10.0!
		Appearance14.ForeColor = System.Drawing.Color.White
		Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
		Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance14
		Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
		Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
		Me.Grid1.DisplayLayout.Override.NullText = ""
		Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
		Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
		Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.Grid1.DisplayLayout.Override.RowSelectorAppearance = Appearance15
		Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
		Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
		Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
		Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Me.Grid1.DisplayLayout.Override.SelectedRowAppearance = Appearance16
		Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
		Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
		Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
		Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
		Me.Grid1.Location = New System.Drawing.Point(8, 48)
		Me.Grid1.Name = "Grid1"
		Me.Grid1.Size = New System.Drawing.Size(717, 637)
		Me.Grid1.TabIndex = 0
		Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
		'
		'sUnitCom
		'
		Appearance17.BackColor = System.Drawing.Color.AliceBlue
		Appearance17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Appearance17.TextHAlignAsString = "Right"
		Appearance17.TextVAlignAsString = "Middle"
		Me.sUnitCom.Appearance = Appearance17
		Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
		Me.sUnitCom.Location = New System.Drawing.Point(320, 40)
		Me.sUnitCom.Name = "sUnitCom"
		Me.sUnitCom.Size = New System.Drawing.Size(88, 22)
		Me.sUnitCom.TabIndex = 0
		'
		'ToolTip1
		'
		Me.ToolTip1.AutoPopDelay = 15000
		Me.ToolTip1.InitialDelay = 100
		Me.ToolTip1.ReshowDelay = 100
		Me.ToolTip1.ShowAlways = True
		'
		'NicePanel4
		'
		Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
		Me.NicePanel4.CollapseButton = False
		ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
		ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		ContainerImage3.Image = Nothing
		ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.SameAsContainer
		ContainerImage3.Transparency = 50
		Me.NicePanel4.ContainerImage = ContainerImage3
		Me.NicePanel4.ContextMenuButton = False
		Me.NicePanel4.Controls.Add(Me.Label29)
		Me.NicePanel4.Controls.Add(Me.Label28)
		Me.NicePanel4.Controls.Add(Me.Label27)
		Me.NicePanel4.Controls.Add(Me.Label26)
		Me.NicePanel4.Controls.Add(Me.Label25)
		Me.NicePanel4.Controls.Add(Me.Label24)
		Me.NicePanel4.Controls.Add(Me.Label12)
		Me.NicePanel4.Controls.Add(Me.sUnitCom)
		Me.NicePanel4.Controls.Add(Me.Label8)
		Me.NicePanel4.Controls.Add(Me.sDesconto)
		Me.NicePanel4.Controls.Add(Me.Label5)
		Me.NicePanel4.Controls.Add(Me.Label4)
		Me.NicePanel4.Controls.Add(Me.sSemDesc)
		Me.NicePanel4.Controls.Add(Me.sComDesc)
		Me.NicePanel4.Controls.Add(Me.P1)
		Me.NicePanel4.Controls.Add(Me.P2)
		Me.NicePanel4.Controls.Add(Me.P3)
		Me.NicePanel4.Controls.Add(Me.P4)
		Me.NicePanel4.Controls.Add(Me.P5)
		Me.NicePanel4.Controls.Add(Me.P6)
		HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
		HeaderImage5.Image = Nothing
		Me.NicePanel4.FooterImage = HeaderImage5
		Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
		Me.NicePanel4.FooterVisible = False
		Me.NicePanel4.ForeColor = System.Drawing.Color.Black
		HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Images
		HeaderImage6.Image = Nothing
		Me.NicePanel4.HeaderImage = HeaderImage6
		Me.NicePanel4.HeaderText = "Totais"
		Me.NicePanel4.IsExpanded = True
		Me.NicePanel4.Location = New System.Drawing.Point(4, 470)
		Me.NicePanel4.Name = "NicePanel4"
		Me.NicePanel4.OriginalFooterVisible = False
		Me.NicePanel4.OriginalHeight = 0
		Me.NicePanel4.Resizable = False
		Me.NicePanel4.Size = New System.Drawing.Size(432, 176)
		ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
		ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
		ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
		ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Flat
		ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
		ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
		ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
		ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
		ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ContainerStyle3.ForeColor = System.Drawing.Color.Black
		ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Round_Both
		PanelStyle3.ContainerStyle = ContainerStyle3
		PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
		PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
		PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
		PanelStyle3.FooterStyle = PanelHeaderStyle5
		PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
		PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
		PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
		PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.Radial
		PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
		PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
		PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
		PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
		PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
		PanelStyle3.HeaderStyle = PanelHeaderStyle6
		Me.NicePanel4.Style = PanelStyle3
		Me.NicePanel4.TabIndex = 117
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(272, 144)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(24, 24)
		Me.Label29.TabIndex = 259
		Me.Label29.Text = "P6"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(168, 144)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(24, 24)
		Me.Label28.TabIndex = 258
		Me.Label28.Text = "P5"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label27
		'
		Me.Label27.Location = New System.Drawing.Point(56, 144)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(24, 24)
		Me.Label27.TabIndex = 257
		Me.Label27.Text = "P4"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(272, 112)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(24, 24)
		Me.Label26.TabIndex = 256
		Me.Label26.Text = "P3"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(168, 112)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(24, 24)
		Me.Label25.TabIndex = 5
		Me.Label25.Text = "P2"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label24
		'
		Me.Label24.Location = New System.Drawing.Point(56, 112)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(24, 24)
		Me.Label24.TabIndex = 254
		Me.Label24.Text = "P1"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(225, 65)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(88, 16)
		Me.Label8.TabIndex = 138
		Me.Label8.Text = "Discount"
		'
		'sDesconto
		'
		Appearance18.BackColor = System.Drawing.Color.AliceBlue
		Appearance18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Appearance18.TextHAlignAsString = "Right"
		Appearance18.TextVAlignAsString = "Middle"
		Me.sDesconto.Appearance = Appearance18
		Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
		Me.sDesconto.Location = New System.Drawing.Point(225, 81)
		Me.sDesconto.Name = "sDesconto"
		Me.sDesconto.Size = New System.Drawing.Size(88, 22)
		Me.sDesconto.TabIndex = 2
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(321, 65)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(88, 16)
		Me.Label5.TabIndex = 136
		Me.Label5.Text = "Liq c/desc"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(129, 65)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(88, 16)
		Me.Label4.TabIndex = 135
		Me.Label4.Text = "Liq s/desc"
		'
		'sSemDesc
		'
		Appearance19.BackColor = System.Drawing.Color.AliceBlue
		Appearance19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Appearance19.TextHAlignAsString = "Right"
		Appearance19.TextVAlignAsString = "Middle"
		Me.sSemDesc.Appearance = Appearance19
		Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
		Me.sSemDesc.Location = New System.Drawing.Point(129, 81)
		Me.sSemDesc.Name = "sSemDesc"
		Me.sSemDesc.Size = New System.Drawing.Size(88, 22)
		Me.sSemDesc.TabIndex = 1
		'
		'sComDesc
		'
		Appearance20.BackColor = System.Drawing.Color.AliceBlue
		Appearance20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Appearance20.TextHAlignAsString = "Right"
		Appearance20.TextVAlignAsString = "Middle"
		Me.sComDesc.Appearance = Appearance20
		Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
		Me.sComDesc.Location = New System.Drawing.Point(321, 81)
		Me.sComDesc.Name = "sComDesc"
		Me.sComDesc.Size = New System.Drawing.Size(88, 22)
		Me.sComDesc.TabIndex = 3
		'
		'P1
		'
		Me.P1.BackColor = System.Drawing.Color.Transparent
		Me.P1.ForeColor = System.Drawing.Color.Black
		Me.P1.Location = New System.Drawing.Point(80, 112)
		Me.P1.Name = "P1"
		Me.P1.Size = New System.Drawing.Size(64, 24)
		LabelStyle1.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		LabelStyle1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle1.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P1.Style = LabelStyle1
		Me.P1.TabIndex = 236
		Me.P1.TabStop = False
		Me.P1.Text = "0"
		Me.P1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'P2
		'
		Me.P2.BackColor = System.Drawing.Color.Transparent
		Me.P2.ForeColor = System.Drawing.Color.Black
		Me.P2.Location = New System.Drawing.Point(192, 112)
		Me.P2.Name = "P2"
		Me.P2.Size = New System.Drawing.Size(64, 24)
		LabelStyle2.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		LabelStyle2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle2.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P2.Style = LabelStyle2
		Me.P2.TabIndex = 237
		Me.P2.TabStop = False
		Me.P2.Text = "0"
		Me.P2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'P3
		'
		Me.P3.BackColor = System.Drawing.Color.Transparent
		Me.P3.ForeColor = System.Drawing.Color.Black
		Me.P3.Location = New System.Drawing.Point(296, 112)
		Me.P3.Name = "P3"
		Me.P3.Size = New System.Drawing.Size(64, 24)
		LabelStyle3.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		LabelStyle3.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle3.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P3.Style = LabelStyle3
		Me.P3.TabIndex = 238
		Me.P3.TabStop = False
		Me.P3.Text = "0"
		Me.P3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'P4
		'
		Me.P4.BackColor = System.Drawing.Color.Transparent
		Me.P4.ForeColor = System.Drawing.Color.Black
		Me.P4.Location = New System.Drawing.Point(80, 144)
		Me.P4.Name = "P4"
		Me.P4.Size = New System.Drawing.Size(64, 24)
		LabelStyle4.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		LabelStyle4.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle4.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P4.Style = LabelStyle4
		Me.P4.TabIndex = 241
		Me.P4.TabStop = False
		Me.P4.Text = "0"
		Me.P4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'P5
		'
		Me.P5.BackColor = System.Drawing.Color.Transparent
		Me.P5.ForeColor = System.Drawing.Color.Black
		Me.P5.Location = New System.Drawing.Point(192, 144)
		Me.P5.Name = "P5"
		Me.P5.Size = New System.Drawing.Size(64, 24)
		LabelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		LabelStyle5.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle5.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P5.Style = LabelStyle5
		Me.P5.TabIndex = 240
		Me.P5.TabStop = False
		Me.P5.Text = "0"
		Me.P5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'P6
		'
		Me.P6.BackColor = System.Drawing.Color.Transparent
		Me.P6.ForeColor = System.Drawing.Color.Black
		Me.P6.Location = New System.Drawing.Point(296, 144)
		Me.P6.Name = "P6"
		Me.P6.Size = New System.Drawing.Size(64, 24)
		LabelStyle6.BorderStyle = PureComponents.EntrySet.BorderStyle.Flat
		LabelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		LabelStyle6.FillStyle = PureComponents.EntrySet.FillStyle.Gradient
		LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		LabelStyle6.Shape = PureComponents.EntrySet.Shape.Round_Both
		Me.P6.Style = LabelStyle6
		Me.P6.TabIndex = 239
		Me.P6.TabStop = False
		Me.P6.Text = "0"
		Me.P6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'xxx
		'
		Me.xxx.Location = New System.Drawing.Point(100, 134)
		Me.xxx.Name = "xxx"
		Me.xxx.Size = New System.Drawing.Size(88, 20)
		Me.xxx.TabIndex = 123
		Me.xxx.Text = "0"
		'
		'btnCalc
		'
		Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
		Me.btnCalc.Appearance = Appearance21
		Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnCalc.Location = New System.Drawing.Point(188, 654)
		Me.btnCalc.Name = "btnCalc"
		Me.btnCalc.Size = New System.Drawing.Size(96, 42)
		Me.btnCalc.TabIndex = 121
		Me.btnCalc.Text = "Calcula"
		'
		'Label13
		'
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(12, 670)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(48, 16)
		Me.Label13.TabIndex = 119
		Me.Label13.Text = "PCFF24"
		'
		'btnSave
		'
		Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
		Me.btnSave.Appearance = Appearance22
		Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnSave.Location = New System.Drawing.Point(76, 654)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(96, 42)
		Me.btnSave.TabIndex = 120
		Me.btnSave.Text = "Save"
		'
		'btnCancel
		'
		Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
		Me.btnCancel.Appearance = Appearance23
		Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
		Me.btnCancel.Location = New System.Drawing.Point(300, 654)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(96, 42)
		Me.btnCancel.TabIndex = 122
		Me.btnCancel.Text = "Cancel"
		'
		'PCFF24_AddItem
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1183, 704)
		Me.Controls.Add(Me.NicePanel1)
		Me.Controls.Add(Me.NicePanel2)
		Me.Controls.Add(Me.NicePanel4)
		Me.Controls.Add(Me.xxx)
		Me.Controls.Add(Me.btnCalc)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.btnCancel)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "PCFF24_AddItem"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "RobotNet Win"
		Me.NicePanel1.ResumeLayout(False)
		CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sPack, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sPrevista, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
		Me.NicePanel2.ResumeLayout(False)
		CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.NicePanel4.ResumeLayout(False)
		CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
	Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
	Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents sPack As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
	Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sPrevista As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents lblPack As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblCliNm As System.Windows.Forms.Label
	Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
	Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
	Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
	Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
	Friend WithEvents P1 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents P2 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents P3 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents P4 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents P5 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents P6 As PureComponents.EntrySet.Controls.Label
	Friend WithEvents xxx As System.Windows.Forms.TextBox
	Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
	Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
#End Region
End Class
