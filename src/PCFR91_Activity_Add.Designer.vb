<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFR91_Activity_Add
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFR91_Activity_Add))
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton()
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit()
        Me.AxPowerCombo2 = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.AxPowerEdit4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AxPowerCombo1 = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.AxPowerEdit3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sType = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AxPowerEdit2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AxPowerEdit1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sProcess = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sClient = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sDescr = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblEncDt = New System.Windows.Forms.Label()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCompany = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel2.SuspendLayout()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage1
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.Label13)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.sCusto)
        Me.NicePanel2.Controls.Add(Me.sTaxaIva)
        Me.NicePanel2.Controls.Add(Me.btnCancel)
        Me.NicePanel2.Controls.Add(Me.sUn)
        Me.NicePanel2.Controls.Add(Me.sDesct4)
        Me.NicePanel2.Controls.Add(Me.sDesct3)
        Me.NicePanel2.Controls.Add(Me.Label10)
        Me.NicePanel2.Controls.Add(Me.Label11)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.Label15)
        Me.NicePanel2.Controls.Add(Me.sDesct2)
        Me.NicePanel2.Controls.Add(Me.Label17)
        Me.NicePanel2.Controls.Add(Me.sDesct1)
        Me.NicePanel2.Controls.Add(Me.sUnit)
        Me.NicePanel2.Controls.Add(Me.Label9)
        Me.NicePanel2.Controls.Add(Me.sQuant)
        Me.NicePanel2.Controls.Add(Me.AxPowerCombo2)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit4)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.AxPowerCombo1)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit3)
        Me.NicePanel2.Controls.Add(Me.Label7)
        Me.NicePanel2.Controls.Add(Me.Label6)
        Me.NicePanel2.Controls.Add(Me.sType)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit2)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.AxPowerEdit1)
        Me.NicePanel2.Controls.Add(Me.Label3)
        Me.NicePanel2.Controls.Add(Me.sProcess)
        Me.NicePanel2.Controls.Add(Me.Label2)
        Me.NicePanel2.Controls.Add(Me.sClient)
        Me.NicePanel2.Controls.Add(Me.Label1)
        Me.NicePanel2.Controls.Add(Me.sDescr)
        Me.NicePanel2.Controls.Add(Me.Label14)
        Me.NicePanel2.Controls.Add(Me.lblEncDt)
        Me.NicePanel2.Controls.Add(Me.sNumber)
        Me.NicePanel2.Controls.Add(Me.sCompany)
        Me.NicePanel2.Controls.Add(Me.sDate)
        Me.NicePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage1
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(1, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage2
        Me.NicePanel2.HeaderText = "Nova Activity"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(664, 566)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel2.Style = PanelStyle1
        Me.NicePanel2.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 536)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 236
        Me.Label13.Text = "PCFR91"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(344, 504)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "OK"
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(184, 384)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 20
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(184, 336)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 18
        '
        'btnCancel
        '
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(224, 504)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(184, 360)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 19
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(352, 312)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(48, 22)
        Me.sDesct4.TabIndex = 17
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(296, 312)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(48, 22)
        Me.sDesct3.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 360)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 21)
        Me.Label10.TabIndex = 276
        Me.Label10.Text = "Units"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(32, 384)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 24)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "Custo Unit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 336)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 24)
        Me.Label12.TabIndex = 274
        Me.Label12.Text = "Tax Rate"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(32, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 24)
        Me.Label15.TabIndex = 273
        Me.Label15.Text = "Discounts"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(240, 312)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(48, 22)
        Me.sDesct2.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(32, 288)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 24)
        Me.Label17.TabIndex = 272
        Me.Label17.Text = "Unit Price"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(184, 312)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(48, 22)
        Me.sDesct1.TabIndex = 14
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(184, 288)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 22)
        Me.sUnit.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 264)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 24)
        Me.Label9.TabIndex = 263
        Me.Label9.Text = "Quantity"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(184, 264)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 12
        '
        'AxPowerCombo2
        '
        Me.AxPowerCombo2.CausesValidation = False
        Me.AxPowerCombo2.DataSource = Nothing
        Me.AxPowerCombo2.Location = New System.Drawing.Point(232, 216)
        Me.AxPowerCombo2.Name = "AxPowerCombo2"
        Me.AxPowerCombo2.OcxState = CType(resources.GetObject("AxPowerCombo2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerCombo2.Size = New System.Drawing.Size(256, 21)
        Me.AxPowerCombo2.TabIndex = 10
        '
        'AxPowerEdit4
        '
        Me.AxPowerEdit4.Location = New System.Drawing.Point(184, 216)
        Me.AxPowerEdit4.Name = "AxPowerEdit4"
        Me.AxPowerEdit4.OcxState = CType(resources.GetObject("AxPowerEdit4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit4.Size = New System.Drawing.Size(40, 22)
        Me.AxPowerEdit4.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(32, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 22)
        Me.Label8.TabIndex = 259
        Me.Label8.Text = "Sub Grupo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerCombo1
        '
        Me.AxPowerCombo1.CausesValidation = False
        Me.AxPowerCombo1.DataSource = Nothing
        Me.AxPowerCombo1.Location = New System.Drawing.Point(232, 192)
        Me.AxPowerCombo1.Name = "AxPowerCombo1"
        Me.AxPowerCombo1.OcxState = CType(resources.GetObject("AxPowerCombo1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerCombo1.Size = New System.Drawing.Size(256, 21)
        Me.AxPowerCombo1.TabIndex = 8
        '
        'AxPowerEdit3
        '
        Me.AxPowerEdit3.Location = New System.Drawing.Point(184, 192)
        Me.AxPowerEdit3.Name = "AxPowerEdit3"
        Me.AxPowerEdit3.OcxState = CType(resources.GetObject("AxPowerEdit3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit3.Size = New System.Drawing.Size(40, 22)
        Me.AxPowerEdit3.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(32, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 22)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "Group"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 22)
        Me.Label6.TabIndex = 254
        Me.Label6.Text = "Tipo de Activity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sType
        '
        Me.sType.CausesValidation = False
        Me.sType.DataSource = Nothing
        Me.sType.Location = New System.Drawing.Point(184, 168)
        Me.sType.Name = "sType"
        Me.sType.OcxState = CType(resources.GetObject("sType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sType.Size = New System.Drawing.Size(88, 21)
        Me.sType.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 22)
        Me.Label5.TabIndex = 252
        Me.Label5.Text = "Descrição da Activity"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit2
        '
        Me.AxPowerEdit2.Location = New System.Drawing.Point(184, 144)
        Me.AxPowerEdit2.Name = "AxPowerEdit2"
        Me.AxPowerEdit2.OcxState = CType(resources.GetObject("AxPowerEdit2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit2.Size = New System.Drawing.Size(304, 22)
        Me.AxPowerEdit2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 22)
        Me.Label4.TabIndex = 250
        Me.Label4.Text = "Número da Activity"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AxPowerEdit1
        '
        Me.AxPowerEdit1.Location = New System.Drawing.Point(184, 120)
        Me.AxPowerEdit1.Name = "AxPowerEdit1"
        Me.AxPowerEdit1.OcxState = CType(resources.GetObject("AxPowerEdit1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPowerEdit1.Size = New System.Drawing.Size(80, 22)
        Me.AxPowerEdit1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 22)
        Me.Label3.TabIndex = 248
        Me.Label3.Text = "Processo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sProcess
        '
        Me.sProcess.Location = New System.Drawing.Point(184, 48)
        Me.sProcess.Name = "sProcess"
        Me.sProcess.OcxState = CType(resources.GetObject("sProcess.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProcess.Size = New System.Drawing.Size(80, 22)
        Me.sProcess.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 22)
        Me.Label2.TabIndex = 240
        Me.Label2.Text = "Client"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sClient
        '
        Me.sClient.Location = New System.Drawing.Point(184, 96)
        Me.sClient.Name = "sClient"
        Me.sClient.OcxState = CType(resources.GetObject("sClient.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClient.Size = New System.Drawing.Size(80, 22)
        Me.sClient.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 408)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 24)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDescr
        '
        Me.sDescr.Location = New System.Drawing.Point(184, 408)
        Me.sDescr.Name = "sDescr"
        Me.sDescr.OcxState = CType(resources.GetObject("sDescr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr.Size = New System.Drawing.Size(304, 72)
        Me.sDescr.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(32, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 22)
        Me.Label14.TabIndex = 231
        Me.Label14.Text = "Quotation"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.Location = New System.Drawing.Point(32, 240)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(152, 22)
        Me.lblEncDt.TabIndex = 221
        Me.lblEncDt.Text = "Data de Início"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(184, 72)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(80, 22)
        Me.sNumber.TabIndex = 1
        '
        'sCompany
        '
        Me.sCompany.Location = New System.Drawing.Point(272, 96)
        Me.sCompany.Name = "sCompany"
        Me.sCompany.OcxState = CType(resources.GetObject("sCompany.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCompany.Size = New System.Drawing.Size(304, 22)
        Me.sCompany.TabIndex = 3
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(184, 240)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 11
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'PCFR91_Activity_Add
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(664, 566)
        Me.Controls.Add(Me.NicePanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFR91_Activity_Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Adiciona Activity"
        Me.NicePanel2.ResumeLayout(False)
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerCombo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxPowerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sProcess As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sClient As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sDescr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Private WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sType As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AxPowerEdit3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents AxPowerCombo1 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents AxPowerCombo2 As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents AxPowerEdit4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
End Class
