<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF140_Register_Payment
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
        Dim HeaderImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF140_Register_Payment))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim HeaderImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sPayMoeda = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnBanks = New Infragistics.Win.Misc.UltraButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.sAmtRecvd = New AxPOWEREDITLib.AxPowerEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.sInvAmt2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sInvCurr = New AxPOWEREDITLib.AxPowerEdit
        Me.sInvAmt1 = New AxPOWEREDITLib.AxPowerEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.sInvDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.sInvNum = New AxPOWEREDITLib.AxPowerEdit
        Me.sObs = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit
        Me.sCliCode = New AxPOWEREDITLib.AxPowerEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.sBank = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sCheque = New AxPOWEREDITLib.AxPowerEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.sPayDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sTipoCob = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.Label01 = New System.Windows.Forms.Label
        Me.NicePanel1.SuspendLayout()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAmtRecvd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvAmt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvCurr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvAmt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPayDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        HeaderImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        HeaderImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        HeaderImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = HeaderImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.AxPowerEdit1)
        Me.NicePanel1.Controls.Add(Me.sPayMoeda)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.btnBanks)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sAmtRecvd)
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.sInvAmt2)
        Me.NicePanel1.Controls.Add(Me.sInvCurr)
        Me.NicePanel1.Controls.Add(Me.sInvAmt1)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sInvDt)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sInvNum)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sCliName)
        Me.NicePanel1.Controls.Add(Me.sCliCode)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sBank)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sCheque)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sPayDt)
        Me.NicePanel1.Controls.Add(Me.sTipoCob)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage2
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.AddSmall
        HeaderImage3.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage3
        Me.NicePanel1.HeaderText = "Client Payment"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(236, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(572, 515)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatBorder
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Curved
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(425, 107)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(44, 22)
        Me.AxPowerEdit1.TabIndex = 35
        '
        'sPayMoeda
        '
        Me.sPayMoeda.CausesValidation = False
        Me.sPayMoeda.DataSource = Nothing
        Me.sPayMoeda.Location = New System.Drawing.Point(182, 273)
        Me.sPayMoeda.Name = "sPayMoeda"
        Me.sPayMoeda.OcxState = CType(resources.GetObject("sPayMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayMoeda.Size = New System.Drawing.Size(88, 21)
        Me.sPayMoeda.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 270)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 24)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Currency of Payment"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBanks
        '
        Appearance5.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnBanks.Appearance = Appearance5
        Me.btnBanks.Location = New System.Drawing.Point(276, 322)
        Me.btnBanks.Name = "btnBanks"
        Me.btnBanks.Size = New System.Drawing.Size(24, 24)
        Me.btnBanks.TabIndex = 32
        Me.btnBanks.TabStop = False
        Me.btnBanks.Text = "?"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 484)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 24)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "PCF140"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAmtRecvd
        '
        Me.sAmtRecvd.Location = New System.Drawing.Point(181, 247)
        Me.sAmtRecvd.Name = "sAmtRecvd"
        Me.sAmtRecvd.OcxState = CType(resources.GetObject("sAmtRecvd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAmtRecvd.Size = New System.Drawing.Size(88, 22)
        Me.sAmtRecvd.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 246)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(159, 24)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Amount Received"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInvAmt2
        '
        Me.sInvAmt2.Location = New System.Drawing.Point(332, 107)
        Me.sInvAmt2.Name = "sInvAmt2"
        Me.sInvAmt2.OcxState = CType(resources.GetObject("sInvAmt2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvAmt2.Size = New System.Drawing.Size(88, 22)
        Me.sInvAmt2.TabIndex = 6
        '
        'sInvCurr
        '
        Me.sInvCurr.Location = New System.Drawing.Point(279, 107)
        Me.sInvCurr.Name = "sInvCurr"
        Me.sInvCurr.OcxState = CType(resources.GetObject("sInvCurr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvCurr.Size = New System.Drawing.Size(44, 22)
        Me.sInvCurr.TabIndex = 5
        '
        'sInvAmt1
        '
        Me.sInvAmt1.Location = New System.Drawing.Point(181, 107)
        Me.sInvAmt1.Name = "sInvAmt1"
        Me.sInvAmt1.OcxState = CType(resources.GetObject("sInvAmt1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvAmt1.Size = New System.Drawing.Size(88, 22)
        Me.sInvAmt1.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(62, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 24)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Invoice Amont"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(58, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 24)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Form of Payment"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInvDt
        '
        Me.sInvDt.Location = New System.Drawing.Point(278, 81)
        Me.sInvDt.Name = "sInvDt"
        Me.sInvDt.OcxState = CType(resources.GetObject("sInvDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvDt.Size = New System.Drawing.Size(88, 22)
        Me.sInvDt.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(62, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 24)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Invoice"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sInvNum
        '
        Me.sInvNum.Location = New System.Drawing.Point(181, 81)
        Me.sInvNum.Name = "sInvNum"
        Me.sInvNum.OcxState = CType(resources.GetObject("sInvNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvNum.Size = New System.Drawing.Size(88, 22)
        Me.sInvNum.TabIndex = 2
        '
        'sObs
        '
        Me.sObs.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sObs.Location = New System.Drawing.Point(183, 374)
        Me.sObs.MaxLength = 4096
        Me.sObs.Multiline = True
        Me.sObs.Name = "sObs"
        Me.sObs.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sObs.Size = New System.Drawing.Size(224, 64)
        Me.sObs.TabIndex = 14
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(278, 55)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(264, 22)
        Me.sCliName.TabIndex = 1
        '
        'sCliCode
        '
        Me.sCliCode.Location = New System.Drawing.Point(181, 55)
        Me.sCliCode.Name = "sCliCode"
        Me.sCliCode.OcxState = CType(resources.GetObject("sCliCode.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliCode.Size = New System.Drawing.Size(88, 22)
        Me.sCliCode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Client"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sBank
        '
        Me.sBank.CausesValidation = False
        Me.sBank.DataSource = Nothing
        Me.sBank.Location = New System.Drawing.Point(183, 323)
        Me.sBank.Name = "sBank"
        Me.sBank.OcxState = CType(resources.GetObject("sBank.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBank.Size = New System.Drawing.Size(88, 21)
        Me.sBank.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 22)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Payment Date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 374)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 24)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Remarks"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 347)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 24)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Cheque /  Payment Number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCheque
        '
        Me.sCheque.Location = New System.Drawing.Point(183, 347)
        Me.sCheque.Name = "sCheque"
        Me.sCheque.OcxState = CType(resources.GetObject("sCheque.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCheque.Size = New System.Drawing.Size(224, 22)
        Me.sCheque.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 24)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Bank"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sPayDt
        '
        Me.sPayDt.Location = New System.Drawing.Point(181, 222)
        Me.sPayDt.Name = "sPayDt"
        Me.sPayDt.OcxState = CType(resources.GetObject("sPayDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPayDt.Size = New System.Drawing.Size(88, 22)
        Me.sPayDt.TabIndex = 8
        '
        'sTipoCob
        '
        Me.sTipoCob.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = "Bank Transfer"
        ValueListItem2.DataValue = "Cash"
        ValueListItem2.DisplayText = "Cash"
        Me.sTipoCob.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sTipoCob.ItemSpacingHorizontal = 30
        Me.sTipoCob.ItemSpacingVertical = 6
        Me.sTipoCob.Location = New System.Drawing.Point(181, 148)
        Me.sTipoCob.Name = "sTipoCob"
        Me.sTipoCob.Size = New System.Drawing.Size(256, 43)
        Me.sTipoCob.TabIndex = 7
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        HeaderImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage4.Image = Nothing
        HeaderImage4.Size = PureComponents.NicePanel.ContainerImageSize.Original
        HeaderImage4.Transparency = 50
        Me.NicePanel2.ContainerImage = HeaderImage4
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnCancel)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.Label01)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.ExclamationWarning
        HeaderImage6.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Info"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(3, 4)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(230, 515)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.FlatBorder
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Curved
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle2.HeaderStyle = PanelHeaderStyle3
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 1
        '
        'btnCancel
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnCancel.Appearance = Appearance4
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(71, 402)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(71, 353)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "OK"
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(6, 46)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(215, 293)
        Me.Label01.TabIndex = 0
        Me.Label01.Text = "Label01"
        '
        'PCF140_Register_Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 522)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Name = "PCF140_Register_Payment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAmtRecvd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvAmt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvCurr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvAmt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPayDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTipoCob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sAmtRecvd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sInvAmt2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInvCurr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sInvAmt1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sInvDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sInvNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliCode As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sBank As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sCheque As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sPayDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTipoCob As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBanks As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sPayMoeda As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit

End Class
