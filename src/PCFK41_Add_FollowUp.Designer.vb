<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFK41_Add_FollowUp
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK41_Add_FollowUp))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.sSdate = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label9 = New System.Windows.Forms.Label
        Me.sDias = New AxPOWEREDITLib.AxPowerEdit
        Me.sResult = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.sSegue = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sHour = New AxPOWEREDITLib.AxPowerEdit
        Me.sOrcDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.sOrcam = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.sValor = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sMeio = New AxPOWERCOMBOLib.AxPowerCombo
        Me.lblPack = New System.Windows.Forms.Label
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sPhone = New AxPOWEREDITLib.AxPowerEdit
        Me.sContact = New AxPOWEREDITLib.AxPowerEdit
        Me.sCliNm = New AxPOWEREDITLib.AxPowerEdit
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit
        Me.lVAT = New System.Windows.Forms.Label
        Me.lCont = New System.Windows.Forms.Label
        Me.lName = New System.Windows.Forms.Label
        Me.lCli = New System.Windows.Forms.Label
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel2.SuspendLayout()
        CType(Me.sSdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSegue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrcam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMeio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Percent100
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sSdate)
        Me.NicePanel2.Controls.Add(Me.sObs)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.sDias)
        Me.NicePanel2.Controls.Add(Me.sResult)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.sSegue)
        Me.NicePanel2.Controls.Add(Me.sHour)
        Me.NicePanel2.Controls.Add(Me.sOrcDt)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sOrcam)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.sValor)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sMeio)
        Me.NicePanel2.Controls.Add(Me.lblPack)
        Me.NicePanel2.Controls.Add(Me.sDate)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.sPhone)
        Me.NicePanel2.Controls.Add(Me.sContact)
        Me.NicePanel2.Controls.Add(Me.sCliNm)
        Me.NicePanel2.Controls.Add(Me.sCliCode)
        Me.NicePanel2.Controls.Add(Me.lVAT)
        Me.NicePanel2.Controls.Add(Me.lCont)
        Me.NicePanel2.Controls.Add(Me.lName)
        Me.NicePanel2.Controls.Add(Me.lCli)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage2
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Star
        HeaderImage1.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage1
        Me.NicePanel2.HeaderText = "Add Follow Up"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(487, 485)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.RoundedRectangle
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Default
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.RoundedCorners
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.XXLarge
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 0
        '
        'sSdate
        '
        Me.sSdate.Location = New System.Drawing.Point(280, 352)
        Me.sSdate.Name = "sSdate"
        Me.sSdate.OcxState = CType(resources.GetObject("sSdate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sSdate.Size = New System.Drawing.Size(96, 24)
        Me.sSdate.TabIndex = 239
        '
        'sObs
        '
        Me.sObs.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sObs.Location = New System.Drawing.Point(144, 296)
        Me.sObs.MaxLength = 4096
        Me.sObs.Multiline = True
        Me.sObs.Name = "sObs"
        Me.sObs.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sObs.Size = New System.Drawing.Size(300, 53)
        Me.sObs.TabIndex = 238
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(240, 352)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 24)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "days"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDias
        '
        Me.sDias.Location = New System.Drawing.Point(192, 352)
        Me.sDias.Name = "sDias"
        Me.sDias.OcxState = CType(resources.GetObject("sDias.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDias.Size = New System.Drawing.Size(40, 24)
        Me.sDias.TabIndex = 13
        '
        'sResult
        '
        Me.sResult.DataSource = Nothing
        Me.sResult.Location = New System.Drawing.Point(144, 272)
        Me.sResult.Name = "sResult"
        Me.sResult.OcxState = CType(resources.GetObject("sResult.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sResult.Size = New System.Drawing.Size(184, 21)
        Me.sResult.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 21)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Contact Result"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(408, 440)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 21)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "PCFK41"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSegue
        '
        Appearance1.FontData.BoldAsString = "False"
        Me.sSegue.Appearance = Appearance1
        Me.sSegue.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.sSegue.Location = New System.Drawing.Point(24, 352)
        Me.sSegue.Name = "sSegue"
        Me.sSegue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sSegue.Size = New System.Drawing.Size(136, 24)
        Me.sSegue.TabIndex = 12
        Me.sSegue.Text = "Follow Up"
        '
        'sHour
        '
        Me.sHour.Location = New System.Drawing.Point(224, 176)
        Me.sHour.Name = "sHour"
        Me.sHour.OcxState = CType(resources.GetObject("sHour.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sHour.Size = New System.Drawing.Size(56, 22)
        Me.sHour.TabIndex = 6
        '
        'sOrcDt
        '
        Me.sOrcDt.Location = New System.Drawing.Point(144, 128)
        Me.sOrcDt.Name = "sOrcDt"
        Me.sOrcDt.OcxState = CType(resources.GetObject("sOrcDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcDt.Size = New System.Drawing.Size(72, 22)
        Me.sOrcDt.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(16, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Quotation Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sOrcam
        '
        Me.sOrcam.Location = New System.Drawing.Point(144, 104)
        Me.sOrcam.Name = "sOrcam"
        Me.sOrcam.OcxState = CType(resources.GetObject("sOrcam.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sOrcam.Size = New System.Drawing.Size(72, 22)
        Me.sOrcam.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 22)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Quotation Number"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(168, 352)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 24)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "in"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 296)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Remarks"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sValor
        '
        Me.sValor.Location = New System.Drawing.Point(144, 152)
        Me.sValor.Name = "sValor"
        Me.sValor.OcxState = CType(resources.GetObject("sValor.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sValor.Size = New System.Drawing.Size(80, 22)
        Me.sValor.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 22)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Value"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMeio
        '
        Me.sMeio.DataSource = Nothing
        Me.sMeio.Location = New System.Drawing.Point(144, 248)
        Me.sMeio.Name = "sMeio"
        Me.sMeio.OcxState = CType(resources.GetObject("sMeio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMeio.Size = New System.Drawing.Size(128, 21)
        Me.sMeio.TabIndex = 9
        '
        'lblPack
        '
        Me.lblPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPack.Location = New System.Drawing.Point(16, 248)
        Me.lblPack.Name = "lblPack"
        Me.lblPack.Size = New System.Drawing.Size(120, 21)
        Me.lblPack.TabIndex = 25
        Me.lblPack.Text = "Form of Contact"
        Me.lblPack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(144, 176)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(72, 22)
        Me.sDate.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 22)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Date / Time"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sPhone
        '
        Me.sPhone.Location = New System.Drawing.Point(144, 223)
        Me.sPhone.Name = "sPhone"
        Me.sPhone.OcxState = CType(resources.GetObject("sPhone.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhone.Size = New System.Drawing.Size(128, 22)
        Me.sPhone.TabIndex = 8
        '
        'sContact
        '
        Me.sContact.Location = New System.Drawing.Point(144, 200)
        Me.sContact.Name = "sContact"
        Me.sContact.OcxState = CType(resources.GetObject("sContact.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sContact.Size = New System.Drawing.Size(304, 22)
        Me.sContact.TabIndex = 7
        '
        'sCliNm
        '
        Me.sCliNm.Location = New System.Drawing.Point(144, 80)
        Me.sCliNm.Name = "sCliNm"
        Me.sCliNm.OcxState = CType(resources.GetObject("sCliNm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliNm.Size = New System.Drawing.Size(304, 22)
        Me.sCliNm.TabIndex = 1
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(144, 56)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(72, 22)
        Me.sCliCode.TabIndex = 0
        '
        'lVAT
        '
        Me.lVAT.BackColor = System.Drawing.Color.Transparent
        Me.lVAT.Location = New System.Drawing.Point(16, 224)
        Me.lVAT.Name = "lVAT"
        Me.lVAT.Size = New System.Drawing.Size(120, 22)
        Me.lVAT.TabIndex = 24
        Me.lVAT.Text = "Telephone"
        Me.lVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCont
        '
        Me.lCont.BackColor = System.Drawing.Color.Transparent
        Me.lCont.Location = New System.Drawing.Point(16, 200)
        Me.lCont.Name = "lCont"
        Me.lCont.Size = New System.Drawing.Size(120, 22)
        Me.lCont.TabIndex = 23
        Me.lCont.Text = "Contact"
        Me.lCont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lName
        '
        Me.lName.BackColor = System.Drawing.Color.Transparent
        Me.lName.Location = New System.Drawing.Point(16, 80)
        Me.lName.Name = "lName"
        Me.lName.Size = New System.Drawing.Size(120, 22)
        Me.lName.TabIndex = 18
        Me.lName.Text = "Client Name"
        Me.lName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lCli
        '
        Me.lCli.BackColor = System.Drawing.Color.Transparent
        Me.lCli.Location = New System.Drawing.Point(16, 56)
        Me.lCli.Name = "lCli"
        Me.lCli.Size = New System.Drawing.Size(120, 22)
        Me.lCli.TabIndex = 17
        Me.lCli.Text = "Client Code"
        Me.lCli.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(120, 416)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Save"
        '
        'btnReturn
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(256, 416)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 16
        Me.btnReturn.Text = "Cancel"
        '
        'PCFK41_Add_FollowUp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(487, 485)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "PCFK41_Add_FollowUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel2.PerformLayout()
        CType(Me.sSdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSegue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrcam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sValor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMeio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lVAT As System.Windows.Forms.Label
    Friend WithEvents lCont As System.Windows.Forms.Label
    Friend WithEvents lName As System.Windows.Forms.Label
    Friend WithEvents lCli As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPack As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sValor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrcam As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrcDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sHour As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sMeio As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sSegue As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sResult As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDias As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sSdate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
