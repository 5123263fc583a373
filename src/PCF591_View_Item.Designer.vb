<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF591_View_Item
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF591_View_Item))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.sValueGBP = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMoeda = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sRecDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton()
        Me.sRecibo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sSched = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sTipo = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sAtrazo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPrazo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sOutstanding = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sRecvd = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sValor = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVend = New System.Windows.Forms.Label()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.lblPaymt = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblEncDt = New System.Windows.Forms.Label()
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sValueGBP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAtrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOutstanding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReturn
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnReturn.Appearance = Appearance1
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(433, 371)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 207
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Appearance2.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance2
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(236, 371)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 206
        '
        'btnPrev
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance3
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(180, 371)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 205
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sValueGBP)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sCambio)
        Me.NicePanel1.Controls.Add(Me.sMoeda)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        Me.NicePanel1.Controls.Add(Me.sRecDt)
        Me.NicePanel1.Controls.Add(Me.btnCRec)
        Me.NicePanel1.Controls.Add(Me.sRecibo)
        Me.NicePanel1.Controls.Add(Me.sSched)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sTipo)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sAtrazo)
        Me.NicePanel1.Controls.Add(Me.sPrazo)
        Me.NicePanel1.Controls.Add(Me.sOutstanding)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sRecvd)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sValor)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sNumber)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.lblVend)
        Me.NicePanel1.Controls.Add(Me.sVend)
        Me.NicePanel1.Controls.Add(Me.lblPaymt)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.lblEncDt)
        Me.NicePanel1.Controls.Add(Me.sCliName)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "RobotNet"
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Information
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Accounts Receivals Item"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(747, 458)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 257
        '
        'sValueGBP
        '
        Me.sValueGBP.Location = New System.Drawing.Point(229, 265)
        Me.sValueGBP.Name = "sValueGBP"
        Me.sValueGBP.OcxState = CType(resources.GetObject("sValueGBP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValueGBP.Size = New System.Drawing.Size(88, 22)
        Me.sValueGBP.TabIndex = 426
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(93, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.TabIndex = 425
        Me.Label4.Text = "Value in £"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(369, 237)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 424
        '
        'sMoeda
        '
        Me.sMoeda.Location = New System.Drawing.Point(323, 237)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(40, 22)
        Me.sMoeda.TabIndex = 423
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(655, 419)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 422
        Me.Label2.Text = "PCF591"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(500, 271)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 249
        Me.Label11.Text = "Receipt Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(324, 271)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 16)
        Me.Label10.TabIndex = 248
        Me.Label10.Text = "Receipt Number"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sRecDt
        '
        Me.sRecDt.Location = New System.Drawing.Point(503, 291)
        Me.sRecDt.Name = "sRecDt"
        Me.sRecDt.OcxState = CType(resources.GetObject("sRecDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecDt.Size = New System.Drawing.Size(88, 22)
        Me.sRecDt.TabIndex = 247
        '
        'btnCRec
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCRec.Appearance = Appearance4
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(308, 371)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(104, 44)
        Me.btnCRec.TabIndex = 284
        Me.btnCRec.Text = "C/Account"
        '
        'sRecibo
        '
        Me.sRecibo.Location = New System.Drawing.Point(327, 291)
        Me.sRecibo.Name = "sRecibo"
        Me.sRecibo.OcxState = CType(resources.GetObject("sRecibo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecibo.Size = New System.Drawing.Size(168, 22)
        Me.sRecibo.TabIndex = 246
        '
        'sSched
        '
        Me.sSched.Location = New System.Drawing.Point(229, 187)
        Me.sSched.Name = "sSched"
        Me.sSched.OcxState = CType(resources.GetObject("sSched.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSched.Size = New System.Drawing.Size(88, 22)
        Me.sSched.TabIndex = 244
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(40, 187)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(173, 22)
        Me.Label9.TabIndex = 245
        Me.Label9.Text = "Expected date of payment"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTipo
        '
        Me.sTipo.Location = New System.Drawing.Point(229, 67)
        Me.sTipo.Name = "sTipo"
        Me.sTipo.OcxState = CType(resources.GetObject("sTipo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipo.Size = New System.Drawing.Size(152, 22)
        Me.sTipo.TabIndex = 242
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(93, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 22)
        Me.Label8.TabIndex = 243
        Me.Label8.Text = "Document Type"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAtrazo
        '
        Me.sAtrazo.Location = New System.Drawing.Point(433, 187)
        Me.sAtrazo.Name = "sAtrazo"
        Me.sAtrazo.OcxState = CType(resources.GetObject("sAtrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAtrazo.Size = New System.Drawing.Size(48, 22)
        Me.sAtrazo.TabIndex = 241
        '
        'sPrazo
        '
        Me.sPrazo.Location = New System.Drawing.Point(229, 162)
        Me.sPrazo.Name = "sPrazo"
        Me.sPrazo.OcxState = CType(resources.GetObject("sPrazo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazo.Size = New System.Drawing.Size(48, 22)
        Me.sPrazo.TabIndex = 240
        '
        'sOutstanding
        '
        Me.sOutstanding.Location = New System.Drawing.Point(229, 318)
        Me.sOutstanding.Name = "sOutstanding"
        Me.sOutstanding.OcxState = CType(resources.GetObject("sOutstanding.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOutstanding.Size = New System.Drawing.Size(88, 22)
        Me.sOutstanding.TabIndex = 239
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(93, 318)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 22)
        Me.Label7.TabIndex = 238
        Me.Label7.Text = "Outstanding"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvd
        '
        Me.sRecvd.Location = New System.Drawing.Point(229, 291)
        Me.sRecvd.Name = "sRecvd"
        Me.sRecvd.OcxState = CType(resources.GetObject("sRecvd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecvd.Size = New System.Drawing.Size(88, 22)
        Me.sRecvd.TabIndex = 237
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(93, 291)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.TabIndex = 236
        Me.Label6.Text = "Paid so far"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(229, 115)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(86, 22)
        Me.sCliCode.TabIndex = 234
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(93, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 22)
        Me.Label5.TabIndex = 235
        Me.Label5.Text = "Client"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(342, 188)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 22)
        Me.Label3.TabIndex = 232
        Me.Label3.Text = "Over Due"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValor
        '
        Me.sValor.Location = New System.Drawing.Point(229, 237)
        Me.sValor.Name = "sValor"
        Me.sValor.OcxState = CType(resources.GetObject("sValor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValor.Size = New System.Drawing.Size(88, 22)
        Me.sValor.TabIndex = 230
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(93, 237)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 22)
        Me.Label13.TabIndex = 229
        Me.Label13.Text = "Value"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(229, 91)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(86, 22)
        Me.sNumber.TabIndex = 223
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(93, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.TabIndex = 224
        Me.Label1.Text = "Number"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(93, 213)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(120, 22)
        Me.lblVend.TabIndex = 221
        Me.lblVend.Text = "Salesperson"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(229, 213)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(88, 21)
        Me.sVend.TabIndex = 220
        '
        'lblPaymt
        '
        Me.lblPaymt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymt.Location = New System.Drawing.Point(117, 162)
        Me.lblPaymt.Name = "lblPaymt"
        Me.lblPaymt.Size = New System.Drawing.Size(96, 22)
        Me.lblPaymt.TabIndex = 217
        Me.lblPaymt.Text = "Payment in"
        Me.lblPaymt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(229, 139)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 212
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.Location = New System.Drawing.Point(93, 139)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(120, 22)
        Me.lblEncDt.TabIndex = 213
        Me.lblEncDt.Text = "Date"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(325, 115)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(351, 22)
        Me.sCliName.TabIndex = 82
        '
        'PCF591_View_Item
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(747, 458)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF591_View_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item de Accounts Receivals"
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sValueGBP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAtrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOutstanding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sRecvd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sOutstanding As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAtrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sSched As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sRecibo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRecDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sMoeda As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValueGBP As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCRec As Infragistics.Win.Misc.UltraButton
End Class
