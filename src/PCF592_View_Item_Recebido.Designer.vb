<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF592_View_Item_Recebido
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCRec As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDesct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sCheque As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sPagNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipoCob As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRecibo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDateDep As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBankDep As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sValue As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInvoices As AxPOWERLISTLib.AxPowerList
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sTipoDeposito As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sDateRec As AxPOWEREDITLib.AxPowerEdit

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF592_View_Item_Recebido))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sTipoDeposito = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sInvoices = New AxPOWERLISTLib.AxPowerList()
        Me.sPagNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sTipoCob = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sRecibo = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sDateDep = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sBankDep = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sDesct = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sValue = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCheque = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sDateRec = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBankDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Appearance1.Image = resources.GetObject("Appearance1.Image")
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance1
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(138, 383)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 285
        '
        'btnReturn
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(378, 383)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 287
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance3
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(194, 383)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 286
        '
        'btnCRec
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnCRec.Appearance = Appearance4
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(266, 383)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(96, 44)
        Me.btnCRec.TabIndex = 289
        Me.btnCRec.Text = "A/Rec"
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.MediumSize
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sTipoDeposito)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.sInvoices)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.sPagNum)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.btnCRec)
        Me.NicePanel1.Controls.Add(Me.sTipoCob)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sRecibo)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sDateDep)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sCliName)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sBankDep)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sDesct)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sValue)
        Me.NicePanel1.Controls.Add(Me.sCheque)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sDateRec)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.NoImage
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.EditRemove22
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Payment Received"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(777, 456)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatThin
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Inside
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonal
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Round
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Linear
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 290
        '
        'sTipoDeposito
        '
        Me.sTipoDeposito.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "D"
        ValueListItem1.DisplayText = "Bank Deposit"
        ValueListItem2.DataValue = "T"
        ValueListItem2.DisplayText = "Wire Transfer"
        ValueListItem3.DataValue = "C"
        ValueListItem3.DisplayText = "Cash"
        Me.sTipoDeposito.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sTipoDeposito.ItemSpacingHorizontal = 30
        Me.sTipoDeposito.ItemSpacingVertical = 6
        Me.sTipoDeposito.Location = New System.Drawing.Point(346, 216)
        Me.sTipoDeposito.Name = "sTipoDeposito"
        Me.sTipoDeposito.Size = New System.Drawing.Size(110, 66)
        Me.sTipoDeposito.TabIndex = 423
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(8, 428)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 23)
        Me.Label12.TabIndex = 422
        Me.Label12.Text = "PCF592_View_Item_Recebido"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInvoices
        '
        Me.sInvoices.DataSource = Nothing
        Me.sInvoices.Location = New System.Drawing.Point(577, 56)
        Me.sInvoices.Name = "sInvoices"
        Me.sInvoices.OcxState = CType(resources.GetObject("sInvoices.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvoices.Size = New System.Drawing.Size(188, 377)
        Me.sInvoices.TabIndex = 298
        '
        'sPagNum
        '
        Me.sPagNum.Location = New System.Drawing.Point(208, 144)
        Me.sPagNum.Name = "sPagNum"
        Me.sPagNum.OcxState = CType(resources.GetObject("sPagNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPagNum.Size = New System.Drawing.Size(88, 22)
        Me.sPagNum.TabIndex = 295
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(72, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 296
        Me.Label11.Text = "Payment Id"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTipoCob
        '
        Me.sTipoCob.Location = New System.Drawing.Point(208, 72)
        Me.sTipoCob.Name = "sTipoCob"
        Me.sTipoCob.OcxState = CType(resources.GetObject("sTipoCob.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipoCob.Size = New System.Drawing.Size(216, 22)
        Me.sTipoCob.TabIndex = 294
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(72, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 24)
        Me.Label10.TabIndex = 293
        Me.Label10.Text = "Payment Type"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecibo
        '
        Me.sRecibo.Location = New System.Drawing.Point(208, 48)
        Me.sRecibo.Name = "sRecibo"
        Me.sRecibo.OcxState = CType(resources.GetObject("sRecibo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecibo.Size = New System.Drawing.Size(88, 22)
        Me.sRecibo.TabIndex = 291
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(72, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 24)
        Me.Label9.TabIndex = 292
        Me.Label9.Text = "Receipt Number"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateDep
        '
        Me.sDateDep.Location = New System.Drawing.Point(208, 216)
        Me.sDateDep.Name = "sDateDep"
        Me.sDateDep.OcxState = CType(resources.GetObject("sDateDep.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateDep.Size = New System.Drawing.Size(88, 22)
        Me.sDateDep.TabIndex = 289
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 22)
        Me.Label8.TabIndex = 288
        Me.Label8.Text = "Date Deposited"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(304, 96)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(256, 22)
        Me.sCliName.TabIndex = 1
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(208, 96)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(88, 22)
        Me.sCliCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 287
        Me.Label1.Text = "Client"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBankDep
        '
        Me.sBankDep.CausesValidation = False
        Me.sBankDep.DataSource = Nothing
        Me.sBankDep.Location = New System.Drawing.Point(208, 120)
        Me.sBankDep.Name = "sBankDep"
        Me.sBankDep.OcxState = CType(resources.GetObject("sBankDep.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBankDep.Size = New System.Drawing.Size(88, 21)
        Me.sBankDep.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(72, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 22)
        Me.Label6.TabIndex = 271
        Me.Label6.Text = "Date Received"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(208, 288)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(248, 56)
        Me.sObs.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(72, 288)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 285
        Me.Label4.Text = "Remarks"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct
        '
        Me.sDesct.Location = New System.Drawing.Point(208, 264)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.OcxState = CType(resources.GetObject("sDesct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct.Size = New System.Drawing.Size(88, 22)
        Me.sDesct.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(72, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 278
        Me.Label2.Text = "Cheque number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(72, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 282
        Me.Label7.Text = "Amount Received"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(208, 240)
        Me.sValue.Name = "sValue"
        Me.sValue.OcxState = CType(resources.GetObject("sValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValue.Size = New System.Drawing.Size(88, 22)
        Me.sValue.TabIndex = 5
        '
        'sCheque
        '
        Me.sCheque.Location = New System.Drawing.Point(208, 168)
        Me.sCheque.Name = "sCheque"
        Me.sCheque.OcxState = CType(resources.GetObject("sCheque.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque.Size = New System.Drawing.Size(224, 22)
        Me.sCheque.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(72, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 284
        Me.Label3.Text = "Discount"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(72, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 276
        Me.Label5.Text = "Bank for Deposit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateRec
        '
        Me.sDateRec.Location = New System.Drawing.Point(208, 192)
        Me.sDateRec.Name = "sDateRec"
        Me.sDateRec.OcxState = CType(resources.GetObject("sDateRec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateRec.Size = New System.Drawing.Size(88, 22)
        Me.sDateRec.TabIndex = 4
        '
        'PCF592_View_Item_Recebido
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(777, 456)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF592_View_Item_Recebido"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Details de Cobrança"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBankDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
