<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CALVALIX510_Cobrança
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

    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTipoCob As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sBank As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCheque As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFecha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDeposito As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sControl As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents miModify As System.Windows.Forms.MenuItem
    Friend WithEvents miDelete As System.Windows.Forms.MenuItem
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDesiste As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sNewValue As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents miLimpaTudo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnGeneric As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnScan As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTipoDeposito As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sObs As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sValor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMoeda As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCambio As System.Windows.Forms.Label
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents btnBanks As Infragistics.Win.Misc.UltraButton

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CALVALIX510_Cobrança))
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage9 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage10 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Invoice", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tp", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount", 2)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Due", 3)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Reconc", 4, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 5)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 6)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("St", 7)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel()
        Me.btnDesiste = New Infragistics.Win.Misc.UltraButton()
        Me.btnOK = New Infragistics.Win.Misc.UltraButton()
        Me.sNewValue = New AxPOWEREDITLib.AxPowerEdit()
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.sControl = New System.Windows.Forms.Label()
        Me.btnScan = New Infragistics.Win.Misc.UltraButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnFecha = New Infragistics.Win.Misc.UltraButton()
        Me.btnGeneric = New Infragistics.Win.Misc.UltraButton()
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.miModify = New System.Windows.Forms.MenuItem()
        Me.miDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.miLimpaTudo = New System.Windows.Forms.MenuItem()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTipoCob = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sBank = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sCheque = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sDesct = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnBanks = New Infragistics.Win.Misc.UltraButton()
        Me.sMoeda = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCambio = New System.Windows.Forms.Label()
        Me.lblMoeda = New System.Windows.Forms.Label()
        Me.sValor = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sTipoDeposito = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton()
        Me.sDeposito = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        CType(Me.sNewValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnCancel.Location = New System.Drawing.Point(8, 229)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(136, 58)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Abandon Reconciliation"
        Me.btnCancel.UseMnemonic = False
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage2
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Label10)
        Me.NicePanel3.Controls.Add(Me.NicePanel4)
        Me.NicePanel3.Controls.Add(Me.Grid2)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage3
        Me.NicePanel3.FooterText = "Total Amount Due: 123,456.00"
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage4
        Me.NicePanel3.HeaderText = "Client Account"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(520, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = True
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(573, 716)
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
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        PanelHeaderStyle3.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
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
        PanelHeaderStyle4.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(492, 691)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 22)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "CALVALIX510"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.NicePanel4.Controls.Add(Me.btnDesiste)
        Me.NicePanel4.Controls.Add(Me.btnOK)
        Me.NicePanel4.Controls.Add(Me.sNewValue)
        HeaderImage9.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage9.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage9
        Me.NicePanel4.FooterText = ""
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage10.ClipArt = CType(26, PureComponents.NicePanel.ImageClipArt)
        HeaderImage10.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage10
        Me.NicePanel4.HeaderText = "Modify"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(160, 367)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(184, 72)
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
        PanelHeaderStyle7.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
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
        PanelHeaderStyle8.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle4.HeaderStyle = PanelHeaderStyle8
        Me.NicePanel4.Style = PanelStyle4
        Me.NicePanel4.TabIndex = 1
        '
        'btnDesiste
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.btnDesiste.Appearance = Appearance12
        Me.btnDesiste.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnDesiste.Location = New System.Drawing.Point(144, 32)
        Me.btnDesiste.Name = "btnDesiste"
        Me.btnDesiste.Size = New System.Drawing.Size(34, 34)
        Me.btnDesiste.TabIndex = 2
        Me.btnDesiste.UseMnemonic = False
        '
        'btnOK
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Me.btnOK.Appearance = Appearance13
        Me.btnOK.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnOK.Location = New System.Drawing.Point(104, 32)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(34, 34)
        Me.btnOK.TabIndex = 1
        Me.btnOK.UseMnemonic = False
        '
        'sNewValue
        '
        Me.sNewValue.Location = New System.Drawing.Point(8, 37)
        Me.sNewValue.Name = "sNewValue"
        Me.sNewValue.OcxState = CType(resources.GetObject("sNewValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNewValue.Size = New System.Drawing.Size(88, 22)
        Me.sNewValue.TabIndex = 0
        '
        'Grid2
        '
        Me.Grid2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance2.BackColor = System.Drawing.Color.White
        Me.Grid2.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 70
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 40
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance3
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Format = "#,###,##0.00"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn3.Width = 90
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance4
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "#,###,##0.00"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn4.Width = 85
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance5
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "#,###,##0.00"
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Width = 80
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance6
        UltraGridColumn6.DataType = GetType(Date)
        UltraGridColumn6.Format = "d"
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Width = 90
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Width = 70
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = Appearance7
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Width = 25
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.Grid2.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid2.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance10.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Me.Grid2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance11.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.Grid2.DisplayLayout.Override.SelectedRowAppearance = Appearance11
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 48)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(554, 620)
        Me.Grid2.TabIndex = 0
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnRowChangeOrLostFocus
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage3.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage3
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sControl)
        Me.NicePanel2.Controls.Add(Me.btnScan)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.btnFecha)
        Me.NicePanel2.Controls.Add(Me.btnGeneric)
        Me.NicePanel2.Controls.Add(Me.btnCancel)
        Me.NicePanel2.Controls.Add(Me.Grid1)
        HeaderImage5.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "Total Reconciled: 123,456.00"
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Reconciled"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 340)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = True
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(504, 384)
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
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        PanelHeaderStyle5.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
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
        PanelHeaderStyle6.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel2.Style = PanelStyle3
        Me.NicePanel2.TabIndex = 2
        '
        'sControl
        '
        Me.sControl.BackColor = System.Drawing.SystemColors.ControlDark
        Me.sControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sControl.ForeColor = System.Drawing.Color.Brown
        Me.sControl.Location = New System.Drawing.Point(8, 314)
        Me.sControl.Name = "sControl"
        Me.sControl.Size = New System.Drawing.Size(136, 22)
        Me.sControl.TabIndex = 6
        Me.sControl.Text = "0.00"
        Me.sControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnScan
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnScan.Appearance = Appearance17
        Me.btnScan.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnScan.Location = New System.Drawing.Point(8, 108)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(136, 58)
        Me.btnScan.TabIndex = 2
        Me.btnScan.Text = "Cheque Scanning"
        Me.btnScan.UseMnemonic = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Brown
        Me.Label9.Location = New System.Drawing.Point(8, 292)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 22)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Control"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFecha
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Me.btnFecha.Appearance = Appearance16
        Me.btnFecha.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnFecha.Location = New System.Drawing.Point(8, 169)
        Me.btnFecha.Name = "btnFecha"
        Me.btnFecha.Size = New System.Drawing.Size(136, 58)
        Me.btnFecha.TabIndex = 3
        Me.btnFecha.Text = "Apply Reconciliation"
        Me.btnFecha.UseMnemonic = False
        '
        'btnGeneric
        '
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.btnGeneric.Appearance = Appearance18
        Me.btnGeneric.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnGeneric.Location = New System.Drawing.Point(8, 48)
        Me.btnGeneric.Name = "btnGeneric"
        Me.btnGeneric.Size = New System.Drawing.Size(136, 58)
        Me.btnGeneric.TabIndex = 1
        Me.btnGeneric.Text = "Client Info"
        Me.btnGeneric.UseMnemonic = False
        '
        'Grid1
        '
        Me.Grid1.ColumnInfo = resources.GetString("Grid1.ColumnInfo")
        Me.Grid1.ContextMenu = Me.ContextMenu1
        Me.Grid1.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(152, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 200
        Me.Grid1.Rows.DefaultSize = 19
        Me.Grid1.Rows.MaxSize = 20
        Me.Grid1.Rows.MinSize = 20
        Me.Grid1.Size = New System.Drawing.Size(344, 288)
        Me.Grid1.StyleInfo = resources.GetString("Grid1.StyleInfo")
        Me.Grid1.TabIndex = 0
        Me.Grid1.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miModify, Me.miDelete, Me.MenuItem2, Me.miLimpaTudo})
        '
        'miModify
        '
        Me.miModify.Index = 0
        Me.miModify.Text = "Modify"
        '
        'miDelete
        '
        Me.miDelete.Index = 1
        Me.miDelete.Text = "Delete"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "-"
        '
        'miLimpaTudo
        '
        Me.miLimpaTudo.Index = 3
        Me.miLimpaTudo.Text = "Clear Everything"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 22)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Date Received"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(128, 120)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 6
        '
        'sTipoCob
        '
        Me.sTipoCob.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "Cheque"
        ValueListItem1.DisplayText = "Cheque"
        ValueListItem2.DataValue = "Predatado"
        ValueListItem2.DisplayText = "Postdated Cheque"
        ValueListItem8.DataValue = "Letra"
        ValueListItem8.DisplayText = "Bill of Exchange"
        ValueListItem3.DataValue = "Cash"
        ValueListItem3.DisplayText = "Cash"
        ValueListItem4.DataValue = "NC"
        ValueListItem4.DisplayText = "Credit Note"
        Me.sTipoCob.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem8, ValueListItem3, ValueListItem4})
        Me.sTipoCob.ItemSpacingHorizontal = 30
        Me.sTipoCob.ItemSpacingVertical = 6
        Me.sTipoCob.Location = New System.Drawing.Point(376, 148)
        Me.sTipoCob.Name = "sTipoCob"
        Me.sTipoCob.Size = New System.Drawing.Size(120, 104)
        Me.sTipoCob.TabIndex = 12
        '
        'sBank
        '
        Me.sBank.CausesValidation = False
        Me.sBank.DataSource = Nothing
        Me.sBank.Location = New System.Drawing.Point(128, 72)
        Me.sBank.Name = "sBank"
        Me.sBank.OcxState = CType(resources.GetObject("sBank.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBank.Size = New System.Drawing.Size(88, 21)
        Me.sBank.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Deposited on"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCheque
        '
        Me.sCheque.Location = New System.Drawing.Point(128, 96)
        Me.sCheque.Name = "sCheque"
        Me.sCheque.OcxState = CType(resources.GetObject("sCheque.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque.Size = New System.Drawing.Size(224, 22)
        Me.sCheque.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Reference"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 24)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Amount Received"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct
        '
        Me.sDesct.Location = New System.Drawing.Point(129, 222)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.OcxState = CType(resources.GetObject("sDesct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct.Size = New System.Drawing.Size(88, 22)
        Me.sDesct.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 222)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Discount"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Remarks"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.NicePanel1.Controls.Add(Me.btnBanks)
        Me.NicePanel1.Controls.Add(Me.sMoeda)
        Me.NicePanel1.Controls.Add(Me.sCambio)
        Me.NicePanel1.Controls.Add(Me.lblCambio)
        Me.NicePanel1.Controls.Add(Me.lblMoeda)
        Me.NicePanel1.Controls.Add(Me.sValor)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sTipoDeposito)
        Me.NicePanel1.Controls.Add(Me.btnCalc)
        Me.NicePanel1.Controls.Add(Me.sDeposito)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sCliName)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sBank)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sDesct)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sCheque)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.sTipoCob)
        HeaderImage7.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage7.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage7
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage8
        Me.NicePanel1.HeaderText = "Client Payment"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(504, 326)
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
        PanelHeaderStyle1.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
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
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'btnBanks
        '
        Me.btnBanks.Location = New System.Drawing.Point(224, 72)
        Me.btnBanks.Name = "btnBanks"
        Me.btnBanks.Size = New System.Drawing.Size(48, 21)
        Me.btnBanks.TabIndex = 24
        Me.btnBanks.Text = "Banks"
        Me.btnBanks.UseMnemonic = False
        '
        'sMoeda
        '
        Me.sMoeda.DataSource = Nothing
        Me.sMoeda.Location = New System.Drawing.Point(129, 169)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sMoeda.TabIndex = 20
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(129, 195)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 21
        '
        'lblCambio
        '
        Me.lblCambio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCambio.Location = New System.Drawing.Point(24, 195)
        Me.lblCambio.Name = "lblCambio"
        Me.lblCambio.Size = New System.Drawing.Size(96, 22)
        Me.lblCambio.TabIndex = 23
        Me.lblCambio.Text = "Exchange Rate"
        Me.lblCambio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMoeda
        '
        Me.lblMoeda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoeda.Location = New System.Drawing.Point(24, 168)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(96, 22)
        Me.lblMoeda.TabIndex = 22
        Me.lblMoeda.Text = "Currency"
        Me.lblMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValor
        '
        Me.sValor.Location = New System.Drawing.Point(128, 145)
        Me.sValor.Name = "sValor"
        Me.sValor.OcxState = CType(resources.GetObject("sValor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValor.Size = New System.Drawing.Size(88, 22)
        Me.sValor.TabIndex = 9
        '
        'sObs
        '
        Me.sObs.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sObs.Location = New System.Drawing.Point(128, 250)
        Me.sObs.MaxLength = 4096
        Me.sObs.Multiline = True
        Me.sObs.Name = "sObs"
        Me.sObs.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sObs.Size = New System.Drawing.Size(224, 64)
        Me.sObs.TabIndex = 11
        '
        'sTipoDeposito
        '
        Me.sTipoDeposito.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem5.DataValue = "D"
        ValueListItem5.DisplayText = "Bank Deposit"
        ValueListItem6.DataValue = "T"
        ValueListItem6.DisplayText = "Wire Transfer"
        ValueListItem7.DataValue = "C"
        ValueListItem7.DisplayText = "Cash"
        Me.sTipoDeposito.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7})
        Me.sTipoDeposito.ItemSpacingHorizontal = 30
        Me.sTipoDeposito.ItemSpacingVertical = 6
        Me.sTipoDeposito.Location = New System.Drawing.Point(376, 254)
        Me.sTipoDeposito.Name = "sTipoDeposito"
        Me.sTipoDeposito.Size = New System.Drawing.Size(93, 47)
        Me.sTipoDeposito.TabIndex = 3
        '
        'btnCalc
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Me.btnCalc.Appearance = Appearance14
        Me.btnCalc.Location = New System.Drawing.Point(360, 96)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(24, 22)
        Me.btnCalc.TabIndex = 5
        Me.btnCalc.Text = "Generate"
        Me.btnCalc.UseMnemonic = False
        '
        'sDeposito
        '
        Me.sDeposito.Location = New System.Drawing.Point(360, 120)
        Me.sDeposito.Name = "sDeposito"
        Me.sDeposito.OcxState = CType(resources.GetObject("sDeposito.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDeposito.Size = New System.Drawing.Size(88, 22)
        Me.sDeposito.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(232, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 22)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Deposited on"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(224, 48)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(256, 22)
        Me.sCliName.TabIndex = 1
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(128, 48)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(88, 22)
        Me.sCliCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Client"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'CALVALIX510_Cobrança
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1099, 730)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CALVALIX510_Cobrança"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RoboNet"
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        CType(Me.sNewValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
