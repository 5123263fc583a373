<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_190_Sales_Produto
    Inherits System.Windows.Forms.Form

    Friend WithEvents sGrupo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sCancelled As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sRegion As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sNC_VD As Infragistics.Win.UltraWinEditors.UltraCheckEditor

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_190_Sales_Produto))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lExtract = New System.Windows.Forms.Label()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sFam = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sSumario = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lStatus = New System.Windows.Forms.GroupBox()
        Me.sCancelled = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sStatusX = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sClosed = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sPend = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sOpen = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lDocTypes = New System.Windows.Forms.GroupBox()
        Me.sNC_VD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sGT = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sND = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sVD = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sNC = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sGR = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sInv = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.lFrom = New System.Windows.Forms.Label()
        Me.sDateTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.sDateFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.VendControl = New Infragistics.Win.Misc.UltraButton()
        Me.sVendCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.CliControl = New Infragistics.Win.Misc.UltraButton()
        Me.sCliCode = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lCli = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sRegion = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sGrupo = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lTip = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sFamLen = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sExclude = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTermid = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sOper = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sSumario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStatus.SuspendLayout()
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lDocTypes.SuspendLayout()
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTermid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lExtract
        '
        Me.lExtract.BackColor = System.Drawing.Color.Transparent
        Me.lExtract.Location = New System.Drawing.Point(242, 437)
        Me.lExtract.Name = "lExtract"
        Me.lExtract.Size = New System.Drawing.Size(224, 16)
        Me.lExtract.TabIndex = 237
        Me.lExtract.Text = "Extraction in Progress"
        Me.lExtract.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.Location = New System.Drawing.Point(242, 453)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(416, 24)
        Me.UltraProgressBar1.TabIndex = 235
        Me.UltraProgressBar1.Text = "[Formatted]"
        '
        'btnCancel
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(54, 329)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 234
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnPrint.Appearance = Appearance3
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(54, 281)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 233
        Me.btnPrint.Text = "Print"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(226, 81)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(448, 339)
        Me.TabControl1.TabIndex = 252
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.TabPage1.Controls.Add(Me.sFam)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.lStatus)
        Me.TabPage1.Controls.Add(Me.lDocTypes)
        Me.TabPage1.Controls.Add(Me.lFrom2)
        Me.TabPage1.Controls.Add(Me.lFrom)
        Me.TabPage1.Controls.Add(Me.sDateTo)
        Me.TabPage1.Controls.Add(Me.sDateFrom)
        Me.TabPage1.Controls.Add(Me.VendControl)
        Me.TabPage1.Controls.Add(Me.sVendCode)
        Me.TabPage1.Controls.Add(Me.CliControl)
        Me.TabPage1.Controls.Add(Me.sCliCode)
        Me.TabPage1.Controls.Add(Me.lVend)
        Me.TabPage1.Controls.Add(Me.lCli)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(440, 313)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Filter 1"
        '
        'sFam
        '
        Me.sFam.CausesValidation = False
        Me.sFam.DataSource = Nothing
        Me.sFam.Location = New System.Drawing.Point(123, 14)
        Me.sFam.Name = "sFam"
        Me.sFam.OcxState = CType(resources.GetObject("sFam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFam.Size = New System.Drawing.Size(100, 21)
        Me.sFam.TabIndex = 262
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(40, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 21)
        Me.Label7.TabIndex = 261
        Me.Label7.Text = "Family"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sSumario)
        Me.GroupBox1.Location = New System.Drawing.Point(226, 262)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 40)
        Me.GroupBox1.TabIndex = 243
        Me.GroupBox1.TabStop = False
        '
        'sSumario
        '
        Me.sSumario.Location = New System.Drawing.Point(19, 14)
        Me.sSumario.Name = "sSumario"
        Me.sSumario.Size = New System.Drawing.Size(152, 14)
        Me.sSumario.TabIndex = 4
        Me.sSumario.Text = "Information"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Controls.Add(Me.sCancelled)
        Me.lStatus.Controls.Add(Me.sStatusX)
        Me.lStatus.Controls.Add(Me.sClosed)
        Me.lStatus.Controls.Add(Me.sPend)
        Me.lStatus.Controls.Add(Me.sOpen)
        Me.lStatus.Location = New System.Drawing.Point(226, 124)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(192, 136)
        Me.lStatus.TabIndex = 242
        Me.lStatus.TabStop = False
        Me.lStatus.Text = "Status"
        '
        'sCancelled
        '
        Me.sCancelled.Location = New System.Drawing.Point(22, 104)
        Me.sCancelled.Name = "sCancelled"
        Me.sCancelled.Size = New System.Drawing.Size(152, 19)
        Me.sCancelled.TabIndex = 4
        Me.sCancelled.Text = "Cancelled"
        '
        'sStatusX
        '
        Me.sStatusX.Location = New System.Drawing.Point(22, 81)
        Me.sStatusX.Name = "sStatusX"
        Me.sStatusX.Size = New System.Drawing.Size(152, 19)
        Me.sStatusX.TabIndex = 3
        Me.sStatusX.Text = "Written Off"
        '
        'sClosed
        '
        Me.sClosed.Location = New System.Drawing.Point(22, 62)
        Me.sClosed.Name = "sClosed"
        Me.sClosed.Size = New System.Drawing.Size(152, 19)
        Me.sClosed.TabIndex = 2
        Me.sClosed.Text = "Closed"
        '
        'sPend
        '
        Me.sPend.Location = New System.Drawing.Point(22, 43)
        Me.sPend.Name = "sPend"
        Me.sPend.Size = New System.Drawing.Size(152, 19)
        Me.sPend.TabIndex = 1
        Me.sPend.Text = "Pending"
        '
        'sOpen
        '
        Me.sOpen.Location = New System.Drawing.Point(22, 23)
        Me.sOpen.Name = "sOpen"
        Me.sOpen.Size = New System.Drawing.Size(152, 19)
        Me.sOpen.TabIndex = 0
        Me.sOpen.Text = "Open"
        '
        'lDocTypes
        '
        Me.lDocTypes.BackColor = System.Drawing.Color.Transparent
        Me.lDocTypes.Controls.Add(Me.sNC_VD)
        Me.lDocTypes.Controls.Add(Me.sGT)
        Me.lDocTypes.Controls.Add(Me.sND)
        Me.lDocTypes.Controls.Add(Me.sVD)
        Me.lDocTypes.Controls.Add(Me.sNC)
        Me.lDocTypes.Controls.Add(Me.sGR)
        Me.lDocTypes.Controls.Add(Me.sInv)
        Me.lDocTypes.Location = New System.Drawing.Point(18, 120)
        Me.lDocTypes.Name = "lDocTypes"
        Me.lDocTypes.Size = New System.Drawing.Size(198, 180)
        Me.lDocTypes.TabIndex = 241
        Me.lDocTypes.TabStop = False
        Me.lDocTypes.Text = "Documents"
        '
        'sNC_VD
        '
        Me.sNC_VD.Location = New System.Drawing.Point(18, 152)
        Me.sNC_VD.Name = "sNC_VD"
        Me.sNC_VD.Size = New System.Drawing.Size(152, 17)
        Me.sNC_VD.TabIndex = 9
        Me.sNC_VD.Text = "Cash Sales Credits"
        '
        'sGT
        '
        Me.sGT.Location = New System.Drawing.Point(17, 131)
        Me.sGT.Name = "sGT"
        Me.sGT.Size = New System.Drawing.Size(152, 17)
        Me.sGT.TabIndex = 5
        Me.sGT.Text = "Transport Document"
        '
        'sND
        '
        Me.sND.Location = New System.Drawing.Point(17, 85)
        Me.sND.Name = "sND"
        Me.sND.Size = New System.Drawing.Size(152, 17)
        Me.sND.TabIndex = 3
        Me.sND.Text = "Debit Notes"
        '
        'sVD
        '
        Me.sVD.Location = New System.Drawing.Point(17, 108)
        Me.sVD.Name = "sVD"
        Me.sVD.Size = New System.Drawing.Size(152, 17)
        Me.sVD.TabIndex = 4
        Me.sVD.Text = "Cash Sales"
        '
        'sNC
        '
        Me.sNC.Location = New System.Drawing.Point(17, 62)
        Me.sNC.Name = "sNC"
        Me.sNC.Size = New System.Drawing.Size(152, 17)
        Me.sNC.TabIndex = 2
        Me.sNC.Text = "Credit Notes"
        '
        'sGR
        '
        Me.sGR.Location = New System.Drawing.Point(17, 41)
        Me.sGR.Name = "sGR"
        Me.sGR.Size = New System.Drawing.Size(152, 17)
        Me.sGR.TabIndex = 1
        Me.sGR.Text = "Shipping Documents"
        '
        'sInv
        '
        Me.sInv.Location = New System.Drawing.Point(17, 19)
        Me.sInv.Name = "sInv"
        Me.sInv.Size = New System.Drawing.Size(152, 17)
        Me.sInv.TabIndex = 0
        Me.sInv.Text = "Invoices"
        '
        'lFrom2
        '
        Me.lFrom2.BackColor = System.Drawing.Color.Transparent
        Me.lFrom2.Location = New System.Drawing.Point(235, 88)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(32, 21)
        Me.lFrom2.TabIndex = 240
        Me.lFrom2.Text = "to"
        Me.lFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lFrom
        '
        Me.lFrom.BackColor = System.Drawing.Color.Transparent
        Me.lFrom.Location = New System.Drawing.Point(40, 88)
        Me.lFrom.Name = "lFrom"
        Me.lFrom.Size = New System.Drawing.Size(74, 21)
        Me.lFrom.TabIndex = 239
        Me.lFrom.Text = "From"
        Me.lFrom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateTo
        '
        Me.sDateTo.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateTo.DateButtons.Add(DateButton1)
        Me.sDateTo.Location = New System.Drawing.Point(267, 88)
        Me.sDateTo.Name = "sDateTo"
        Me.sDateTo.NonAutoSizeHeight = 24
        Me.sDateTo.Size = New System.Drawing.Size(100, 21)
        Me.sDateTo.TabIndex = 238
        '
        'sDateFrom
        '
        Me.sDateFrom.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDateFrom.DateButtons.Add(DateButton2)
        Me.sDateFrom.Location = New System.Drawing.Point(123, 88)
        Me.sDateFrom.Name = "sDateFrom"
        Me.sDateFrom.NonAutoSizeHeight = 16
        Me.sDateFrom.Size = New System.Drawing.Size(100, 21)
        Me.sDateFrom.TabIndex = 237
        '
        'VendControl
        '
        Me.VendControl.Location = New System.Drawing.Point(235, 64)
        Me.VendControl.Name = "VendControl"
        Me.VendControl.Size = New System.Drawing.Size(24, 21)
        Me.VendControl.TabIndex = 236
        Me.VendControl.TabStop = False
        Me.VendControl.Text = "?"
        '
        'sVendCode
        '
        Me.sVendCode.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sVendCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sVendCode.Location = New System.Drawing.Point(123, 64)
        Me.sVendCode.Name = "sVendCode"
        Me.sVendCode.Size = New System.Drawing.Size(100, 21)
        Me.sVendCode.TabIndex = 233
        '
        'CliControl
        '
        Me.CliControl.Location = New System.Drawing.Point(235, 40)
        Me.CliControl.Name = "CliControl"
        Me.CliControl.Size = New System.Drawing.Size(24, 21)
        Me.CliControl.TabIndex = 235
        Me.CliControl.TabStop = False
        Me.CliControl.Text = "?"
        '
        'sCliCode
        '
        Me.sCliCode.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.sCliCode.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sCliCode.Location = New System.Drawing.Point(123, 40)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.Size = New System.Drawing.Size(100, 21)
        Me.sCliCode.TabIndex = 232
        '
        'lVend
        '
        Me.lVend.BackColor = System.Drawing.Color.Transparent
        Me.lVend.Location = New System.Drawing.Point(40, 64)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(74, 21)
        Me.lVend.TabIndex = 234
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(40, 40)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(74, 21)
        Me.lCli.TabIndex = 231
        Me.lCli.Text = "Client"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.sRegion)
        Me.TabPage2.Controls.Add(Me.sGrupo)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.lTip)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.sFamLen)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.sType)
        Me.TabPage2.Controls.Add(Me.sExclude)
        Me.TabPage2.Controls.Add(Me.sTermid)
        Me.TabPage2.Controls.Add(Me.sOper)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(440, 313)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Filter 2"
        Me.TabPage2.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(42, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 21)
        Me.Label8.TabIndex = 368
        Me.Label8.Text = "Region"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRegion
        '
        Me.sRegion.CausesValidation = False
        Me.sRegion.DataSource = Nothing
        Me.sRegion.Location = New System.Drawing.Point(196, 172)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(90, 21)
        Me.sRegion.TabIndex = 367
        '
        'sGrupo
        '
        Me.sGrupo.Location = New System.Drawing.Point(195, 146)
        Me.sGrupo.Name = "sGrupo"
        Me.sGrupo.OcxState = CType(resources.GetObject("sGrupo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGrupo.Size = New System.Drawing.Size(40, 22)
        Me.sGrupo.TabIndex = 366
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(139, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 21)
        Me.Label5.TabIndex = 365
        Me.Label5.Text = "Group"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lTip
        '
        Me.lTip.BackColor = System.Drawing.Color.Transparent
        Me.lTip.Location = New System.Drawing.Point(41, 120)
        Me.lTip.Name = "lTip"
        Me.lTip.Size = New System.Drawing.Size(144, 21)
        Me.lTip.TabIndex = 270
        Me.lTip.Text = "Client Type"
        Me.lTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(41, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 22)
        Me.Label6.TabIndex = 268
        Me.Label6.Text = "Families to exclude"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sFamLen
        '
        Appearance4.FontData.BoldAsString = "False"
        Me.sFamLen.Appearance = Appearance4
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "1"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "2"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "3"
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "4"
        ValueListItem5.DataValue = "ValueListItem4"
        ValueListItem5.DisplayText = "5"
        Me.sFamLen.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        Me.sFamLen.Location = New System.Drawing.Point(195, 72)
        Me.sFamLen.Name = "sFamLen"
        Me.sFamLen.Size = New System.Drawing.Size(56, 21)
        Me.sFamLen.TabIndex = 261
        Me.sFamLen.Text = "1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 24)
        Me.Label10.TabIndex = 262
        Me.Label10.Text = "Family Lenght"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(41, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 21)
        Me.Label2.TabIndex = 253
        Me.Label2.Text = "Terminal"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(41, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 21)
        Me.Label3.TabIndex = 251
        Me.Label3.Text = "Operator"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(195, 120)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(90, 21)
        Me.sType.TabIndex = 269
        '
        'sExclude
        '
        Me.sExclude.Location = New System.Drawing.Point(195, 96)
        Me.sExclude.Name = "sExclude"
        Me.sExclude.OcxState = CType(resources.GetObject("sExclude.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sExclude.Size = New System.Drawing.Size(136, 22)
        Me.sExclude.TabIndex = 267
        '
        'sTermid
        '
        Me.sTermid.CausesValidation = False
        Me.sTermid.DataSource = Nothing
        Me.sTermid.Location = New System.Drawing.Point(195, 48)
        Me.sTermid.Name = "sTermid"
        Me.sTermid.OcxState = CType(resources.GetObject("sTermid.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTermid.Size = New System.Drawing.Size(88, 21)
        Me.sTermid.TabIndex = 254
        '
        'sOper
        '
        Me.sOper.CausesValidation = False
        Me.sOper.DataSource = Nothing
        Me.sOper.Location = New System.Drawing.Point(195, 24)
        Me.sOper.Name = "sOper"
        Me.sOper.OcxState = CType(resources.GetObject("sOper.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOper.Size = New System.Drawing.Size(88, 21)
        Me.sOper.TabIndex = 252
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
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_190"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(2, 62)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 424)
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
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 335
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 184)
        Me.Label1.TabIndex = 0
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = CType(7, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.BorderStyleOuter = CType(6, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(2, 6)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
        Me.UltraLabel1.TabIndex = 334
        Me.UltraLabel1.Text = "Sales by Product"
        '
        'PCFMAP_190_Sales_Produto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.ClientSize = New System.Drawing.Size(696, 493)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lExtract)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_190_Sales_Produto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sSumario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStatus.ResumeLayout(False)
        CType(Me.sCancelled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatusX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClosed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lDocTypes.ResumeLayout(False)
        CType(Me.sNC_VD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVendCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGrupo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTermid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lExtract As System.Windows.Forms.Label
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sSumario As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lStatus As System.Windows.Forms.GroupBox
    Friend WithEvents sStatusX As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sClosed As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sPend As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sOpen As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lDocTypes As System.Windows.Forms.GroupBox
    Friend WithEvents sND As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sVD As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sNC As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sGR As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sInv As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lFrom2 As System.Windows.Forms.Label
    Friend WithEvents lFrom As System.Windows.Forms.Label
    Friend WithEvents sDateTo As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sDateFrom As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents VendControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sVendCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents CliControl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sCliCode As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents sTermid As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sOper As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sFam As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sFamLen As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sExclude As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lTip As System.Windows.Forms.Label
    Friend WithEvents sGT As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
