<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF581_Modify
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF581_Modify))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCRec = New Infragistics.Win.Misc.UltraButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sObs = New System.Windows.Forms.TextBox()
        Me.sTipoDeposito = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sInvoices = New AxPOWERLISTLib.AxPowerList()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.sPagNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTipoCob = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRecibo = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDateDep = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit()
        Me.sBankDep = New AxPOWERCOMBOLib.AxPowerCombo()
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
        Me.NicePanel2.SuspendLayout()
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPagNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBankDep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateRec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrev
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance1
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(197, 418)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 13
        '
        'btnReturn
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnReturn.Appearance = Appearance2
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(518, 418)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 17
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance3
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(253, 418)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(201, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Payment Id"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCRec
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCRec.Appearance = Appearance4
        Me.btnCRec.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCRec.Location = New System.Drawing.Point(415, 418)
        Me.btnCRec.Name = "btnCRec"
        Me.btnCRec.Size = New System.Drawing.Size(96, 44)
        Me.btnCRec.TabIndex = 16
        Me.btnCRec.Text = "A/Rec"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(201, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 24)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Payment Type"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(201, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 24)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Receipt Number"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(201, 247)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 22)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Date Deposited"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(201, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Client"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(201, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 22)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Date Received"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.NicePanel1.Controls.Add(Me.NicePanel2)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sTipoDeposito)
        Me.NicePanel1.Controls.Add(Me.sInvoices)
        Me.NicePanel1.Controls.Add(Me.btnSave)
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
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Client Payment"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(840, 480)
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
        Me.NicePanel2.Controls.Add(Me.Label14)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = ""
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Info"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(9, 47)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(172, 398)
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
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(156, 336)
        Me.Label14.TabIndex = 0
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(15, 456)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(176, 15)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "PCF581_Modify_Client_Payment"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObs
        '
        Me.sObs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sObs.Location = New System.Drawing.Point(337, 320)
        Me.sObs.Multiline = True
        Me.sObs.Name = "sObs"
        Me.sObs.Size = New System.Drawing.Size(285, 74)
        Me.sObs.TabIndex = 12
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
        Me.sTipoDeposito.Location = New System.Drawing.Point(465, 247)
        Me.sTipoDeposito.Name = "sTipoDeposito"
        Me.sTipoDeposito.Size = New System.Drawing.Size(110, 67)
        Me.sTipoDeposito.TabIndex = 5
        '
        'sInvoices
        '
        Me.sInvoices.DataSource = Nothing
        Me.sInvoices.Location = New System.Drawing.Point(635, 47)
        Me.sInvoices.Name = "sInvoices"
        Me.sInvoices.OcxState = CType(resources.GetObject("sInvoices.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvoices.Size = New System.Drawing.Size(198, 421)
        Me.sInvoices.TabIndex = 18
        '
        'btnSave
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnSave.Appearance = Appearance5
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(310, 418)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Save"
        '
        'sPagNum
        '
        Me.sPagNum.Location = New System.Drawing.Point(337, 175)
        Me.sPagNum.Name = "sPagNum"
        Me.sPagNum.OcxState = CType(resources.GetObject("sPagNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPagNum.Size = New System.Drawing.Size(88, 22)
        Me.sPagNum.TabIndex = 6
        '
        'sTipoCob
        '
        Me.sTipoCob.Location = New System.Drawing.Point(337, 76)
        Me.sTipoCob.Name = "sTipoCob"
        Me.sTipoCob.OcxState = CType(resources.GetObject("sTipoCob.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTipoCob.Size = New System.Drawing.Size(216, 22)
        Me.sTipoCob.TabIndex = 1
        '
        'sRecibo
        '
        Me.sRecibo.Location = New System.Drawing.Point(337, 52)
        Me.sRecibo.Name = "sRecibo"
        Me.sRecibo.OcxState = CType(resources.GetObject("sRecibo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecibo.Size = New System.Drawing.Size(88, 22)
        Me.sRecibo.TabIndex = 0
        '
        'sDateDep
        '
        Me.sDateDep.Location = New System.Drawing.Point(337, 247)
        Me.sDateDep.Name = "sDateDep"
        Me.sDateDep.OcxState = CType(resources.GetObject("sDateDep.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateDep.Size = New System.Drawing.Size(88, 22)
        Me.sDateDep.TabIndex = 9
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(337, 125)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(274, 22)
        Me.sCliName.TabIndex = 3
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(337, 100)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(88, 22)
        Me.sCliCode.TabIndex = 2
        '
        'sBankDep
        '
        Me.sBankDep.CausesValidation = False
        Me.sBankDep.DataSource = Nothing
        Me.sBankDep.Location = New System.Drawing.Point(337, 151)
        Me.sBankDep.Name = "sBankDep"
        Me.sBankDep.OcxState = CType(resources.GetObject("sBankDep.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBankDep.Size = New System.Drawing.Size(88, 21)
        Me.sBankDep.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(201, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Remarks"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesct
        '
        Me.sDesct.Location = New System.Drawing.Point(337, 295)
        Me.sDesct.Name = "sDesct"
        Me.sDesct.OcxState = CType(resources.GetObject("sDesct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct.Size = New System.Drawing.Size(88, 22)
        Me.sDesct.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Cheque number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(201, 271)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Amount Received"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sValue
        '
        Me.sValue.Location = New System.Drawing.Point(337, 271)
        Me.sValue.Name = "sValue"
        Me.sValue.OcxState = CType(resources.GetObject("sValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValue.Size = New System.Drawing.Size(88, 22)
        Me.sValue.TabIndex = 10
        '
        'sCheque
        '
        Me.sCheque.Location = New System.Drawing.Point(337, 199)
        Me.sCheque.Name = "sCheque"
        Me.sCheque.OcxState = CType(resources.GetObject("sCheque.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque.Size = New System.Drawing.Size(224, 22)
        Me.sCheque.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(201, 295)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Discount"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(201, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Bank for Deposit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDateRec
        '
        Me.sDateRec.Location = New System.Drawing.Point(337, 223)
        Me.sDateRec.Name = "sDateRec"
        Me.sDateRec.OcxState = CType(resources.GetObject("sDateRec.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateRec.Size = New System.Drawing.Size(88, 22)
        Me.sDateRec.TabIndex = 8
        '
        'PCF581_Modify
        '
        Me.ClientSize = New System.Drawing.Size(840, 480)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF581_Modify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica Iten de Accounts Receivals"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sTipoDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPagNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBankDep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateRec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sPagNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCRec As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sTipoCob As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sRecibo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sDateDep As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sBankDep As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sDesct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sValue As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCheque As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sDateRec As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInvoices As AxPOWERLISTLib.AxPowerList
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sTipoDeposito As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sObs As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
End Class
