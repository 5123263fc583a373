<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFSYS_Company_Profile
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
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFSYS_Company_Profile))
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.btnPerm = New Infragistics.Win.Misc.UltraButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sAcronim = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.sBank = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lEnd = New System.Windows.Forms.Label()
        Me.sAddr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sAddr3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sAddr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sPhones = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sVAT = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sEmail1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sCompanyName = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sWebsite = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sAccount = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sSwift = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sRegNo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sIBAN = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sAcronim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompanyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sWebsite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSwift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Default
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Stretch
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label11)
        Me.NicePanel1.Controls.Add(Me.sIBAN)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.Label8)
        Me.NicePanel1.Controls.Add(Me.sRegNo)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sSwift)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sAccount)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sWebsite)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sAcronim)
        Me.NicePanel1.Controls.Add(Me.sBank)
        Me.NicePanel1.Controls.Add(Me.lEnd)
        Me.NicePanel1.Controls.Add(Me.sAddr1)
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.sAddr3)
        Me.NicePanel1.Controls.Add(Me.sAddr2)
        Me.NicePanel1.Controls.Add(Me.sPhones)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.sVAT)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.sEmail1)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.sCompanyName)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPerm)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.Default
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.TheBox7
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Company Profile"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(661, 517)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Dot
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Bottom
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Triangular
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.WideUpwardDiagonal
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
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'btnCancel
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnCancel.Appearance = Appearance3
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(325, 453)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Exit"
        '
        'btnPerm
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnPerm.Appearance = Appearance1
        Me.btnPerm.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPerm.Location = New System.Drawing.Point(205, 453)
        Me.btnPerm.Name = "btnPerm"
        Me.btnPerm.Size = New System.Drawing.Size(96, 44)
        Me.btnPerm.TabIndex = 15
        Me.btnPerm.Text = "Save"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(31, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 23)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Acronym"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAcronim
        '
        Me.sAcronim.Location = New System.Drawing.Point(175, 91)
        Me.sAcronim.MaxLength = 40
        Me.sAcronim.Name = "sAcronim"
        Me.sAcronim.Size = New System.Drawing.Size(304, 21)
        Me.sAcronim.TabIndex = 1
        '
        'sBank
        '
        Me.sBank.Location = New System.Drawing.Point(175, 269)
        Me.sBank.MaxLength = 40
        Me.sBank.Name = "sBank"
        Me.sBank.Size = New System.Drawing.Size(235, 21)
        Me.sBank.TabIndex = 9
        '
        'lEnd
        '
        Me.lEnd.BackColor = System.Drawing.Color.Transparent
        Me.lEnd.Location = New System.Drawing.Point(31, 116)
        Me.lEnd.Name = "lEnd"
        Me.lEnd.Size = New System.Drawing.Size(136, 21)
        Me.lEnd.TabIndex = 20
        Me.lEnd.Text = "Address"
        Me.lEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAddr1
        '
        Me.sAddr1.Location = New System.Drawing.Point(175, 116)
        Me.sAddr1.Name = "sAddr1"
        Me.sAddr1.OcxState = CType(resources.GetObject("sAddr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr1.Size = New System.Drawing.Size(304, 22)
        Me.sAddr1.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(32, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 21)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Telephone"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAddr3
        '
        Me.sAddr3.Location = New System.Drawing.Point(175, 164)
        Me.sAddr3.Name = "sAddr3"
        Me.sAddr3.OcxState = CType(resources.GetObject("sAddr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr3.Size = New System.Drawing.Size(304, 22)
        Me.sAddr3.TabIndex = 4
        '
        'sAddr2
        '
        Me.sAddr2.Location = New System.Drawing.Point(175, 140)
        Me.sAddr2.Name = "sAddr2"
        Me.sAddr2.OcxState = CType(resources.GetObject("sAddr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sAddr2.Size = New System.Drawing.Size(304, 22)
        Me.sAddr2.TabIndex = 3
        '
        'sPhones
        '
        Me.sPhones.Location = New System.Drawing.Point(175, 217)
        Me.sPhones.Name = "sPhones"
        Me.sPhones.OcxState = CType(resources.GetObject("sPhones.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPhones.Size = New System.Drawing.Size(232, 22)
        Me.sPhones.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(31, 367)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 23)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "VAT Id"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sVAT
        '
        Me.sVAT.Location = New System.Drawing.Point(175, 368)
        Me.sVAT.MaxLength = 14
        Me.sVAT.Name = "sVAT"
        Me.sVAT.Size = New System.Drawing.Size(104, 21)
        Me.sVAT.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(31, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Email"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sEmail1
        '
        Me.sEmail1.Location = New System.Drawing.Point(175, 191)
        Me.sEmail1.MaxLength = 59
        Me.sEmail1.Name = "sEmail1"
        Me.sEmail1.Size = New System.Drawing.Size(304, 21)
        Me.sEmail1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(31, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 23)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Company Name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sCompanyName
        '
        Me.sCompanyName.Location = New System.Drawing.Point(175, 63)
        Me.sCompanyName.MaxLength = 80
        Me.sCompanyName.Name = "sCompanyName"
        Me.sCompanyName.Size = New System.Drawing.Size(411, 21)
        Me.sCompanyName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 23)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Web site"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sWebsite
        '
        Me.sWebsite.Location = New System.Drawing.Point(175, 244)
        Me.sWebsite.MaxLength = 50
        Me.sWebsite.Name = "sWebsite"
        Me.sWebsite.Size = New System.Drawing.Size(304, 21)
        Me.sWebsite.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Bank"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 292)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 23)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Account Holder"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sAccount
        '
        Me.sAccount.Location = New System.Drawing.Point(175, 294)
        Me.sAccount.MaxLength = 40
        Me.sAccount.Name = "sAccount"
        Me.sAccount.Size = New System.Drawing.Size(235, 21)
        Me.sAccount.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(31, 342)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 23)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Swift"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sSwift
        '
        Me.sSwift.Location = New System.Drawing.Point(175, 343)
        Me.sSwift.MaxLength = 8
        Me.sSwift.Name = "sSwift"
        Me.sSwift.Size = New System.Drawing.Size(104, 21)
        Me.sSwift.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(31, 392)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 23)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Company Registration "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRegNo
        '
        Me.sRegNo.Location = New System.Drawing.Point(175, 393)
        Me.sRegNo.MaxLength = 14
        Me.sRegNo.Name = "sRegNo"
        Me.sRegNo.Size = New System.Drawing.Size(104, 21)
        Me.sRegNo.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(485, 484)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 23)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "PCFSYS Company Profile"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(31, 316)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 23)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "IBAN"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIBAN
        '
        Me.sIBAN.Location = New System.Drawing.Point(175, 318)
        Me.sIBAN.MaxLength = 27
        Me.sIBAN.Name = "sIBAN"
        Me.sIBAN.Size = New System.Drawing.Size(235, 21)
        Me.sIBAN.TabIndex = 11
        '
        'PCFSYS_Company_Profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 517)
        Me.ControlBox = False
        Me.Controls.Add(Me.NicePanel1)
        Me.Name = "PCFSYS_Company_Profile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        CType(Me.sAcronim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPhones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEmail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompanyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sWebsite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSwift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIBAN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPerm As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sIBAN As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sRegNo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sSwift As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sAccount As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sWebsite As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sAcronim As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sBank As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lEnd As System.Windows.Forms.Label
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sAddr3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPhones As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sVAT As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sEmail1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sCompanyName As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
