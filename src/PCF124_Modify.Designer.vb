<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF124_Modify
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF124_Modify))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ChartArea1 As Dundas.Charting.WinControl.ChartArea = New Dundas.Charting.WinControl.ChartArea
        Dim Legend1 As Dundas.Charting.WinControl.Legend = New Dundas.Charting.WinControl.Legend
        Dim Series1 As Dundas.Charting.WinControl.Series = New Dundas.Charting.WinControl.Series
        Me.sCliEnc = New AxPOWEREDITLib.AxPowerEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCliNm = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton
        Me.btnNext = New Infragistics.Win.Misc.UltraButton
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.Label16 = New System.Windows.Forms.Label
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.sInvoice = New AxPOWEREDITLib.AxPowerEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.sIVAValue = New Infragistics.Win.Misc.UltraLabel
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.sTotal = New Infragistics.Win.Misc.UltraLabel
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.Chart1 = New Dundas.Charting.WinControl.Chart
        CType(Me.sCliEnc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sCliEnc
        '
        Me.sCliEnc.Location = New System.Drawing.Point(128, 337)
        Me.sCliEnc.Name = "sCliEnc"
        Me.sCliEnc.OcxState = CType(resources.GetObject("sCliEnc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliEnc.Size = New System.Drawing.Size(168, 22)
        Me.sCliEnc.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 337)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 24)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "Client Order"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(128, 313)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(40, 22)
        Me.sLinha.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 313)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 24)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Line"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(128, 240)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 15
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(128, 265)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 18
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(128, 168)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(82, 22)
        Me.sQuant.TabIndex = 6
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(128, 144)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(280, 22)
        Me.sDesc4.TabIndex = 5
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(128, 120)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(280, 22)
        Me.sDesc3.TabIndex = 4
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(128, 96)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(280, 22)
        Me.sDesc2.TabIndex = 3
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(128, 72)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(280, 22)
        Me.sDesc1.TabIndex = 2
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(128, 48)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 22)
        Me.sProduct.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 265)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaTp
        '
        Me.sIvaTp.Location = New System.Drawing.Point(200, 240)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(104, 24)
        Me.sIvaTp.TabIndex = 16
        Me.sIvaTp.Text = "VAT Included"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 289)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Unit Cost"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 24)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "VAT Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 24)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Discounts"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Unit Price"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 24)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Quantity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(16, 48)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(96, 24)
        Me.lblCliNm.TabIndex = 26
        Me.lblCliNm.Text = "Product"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(346, 505)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 44)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Return"
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(119, 504)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 44)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'btnPrev
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrev.Appearance = Appearance3
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(7, 504)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 5
        '
        'btnNext
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnNext.Appearance = Appearance4
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(55, 504)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 6
        '
        'btnCalc
        '
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        Me.btnCalc.Appearance = Appearance5
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(234, 504)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(102, 44)
        Me.btnCalc.TabIndex = 8
        Me.btnCalc.Text = "Compute"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.sInvoice)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.sCliEnc)
        Me.NicePanel1.Controls.Add(Me.Label25)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label26)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.WindowsError
        HeaderImage7.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage7
        Me.NicePanel1.HeaderText = "Document Item"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(424, 484)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Etched
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalPetal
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 389)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 22)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Remarks"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(128, 389)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(136, 22)
        Me.sObs.TabIndex = 25
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(128, 289)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 19
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(273, 216)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(40, 22)
        Me.sDesct4.TabIndex = 14
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(225, 216)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(40, 22)
        Me.sDesct3.TabIndex = 13
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(177, 216)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(40, 22)
        Me.sDesct2.TabIndex = 12
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(128, 216)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(40, 22)
        Me.sDesct1.TabIndex = 11
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(128, 192)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(80, 22)
        Me.sUnit.TabIndex = 9
        '
        'sInvoice
        '
        Me.sInvoice.Location = New System.Drawing.Point(128, 361)
        Me.sInvoice.Name = "sInvoice"
        Me.sInvoice.OcxState = CType(resources.GetObject("sInvoice.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvoice.Size = New System.Drawing.Size(80, 22)
        Me.sInvoice.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(15, 361)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 24)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Invoice"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(638, 526)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 20)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "PCF124"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(16, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 20)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Value with Discount"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Discount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesconto
        '
        Appearance6.BackColor = System.Drawing.Color.AliceBlue
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance6
        Me.sDesconto.BackColorInternal = System.Drawing.Color.Transparent
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto.ForeColor = System.Drawing.Color.Black
        Me.sDesconto.Location = New System.Drawing.Point(168, 72)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 20)
        Me.sDesconto.TabIndex = 1
        '
        'sIVAValue
        '
        Appearance11.BackColor = System.Drawing.Color.AliceBlue
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sIVAValue.Appearance = Appearance11
        Me.sIVAValue.BackColorInternal = System.Drawing.Color.Transparent
        Me.sIVAValue.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sIVAValue.ForeColor = System.Drawing.Color.Black
        Me.sIVAValue.Location = New System.Drawing.Point(168, 120)
        Me.sIVAValue.Name = "sIVAValue"
        Me.sIVAValue.Size = New System.Drawing.Size(88, 20)
        Me.sIVAValue.TabIndex = 3
        '
        'sSemDesc
        '
        Appearance7.BackColor = System.Drawing.Color.AliceBlue
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance7
        Me.sSemDesc.BackColorInternal = System.Drawing.Color.Transparent
        Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sSemDesc.ForeColor = System.Drawing.Color.Black
        Me.sSemDesc.Location = New System.Drawing.Point(168, 48)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 20)
        Me.sSemDesc.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(16, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 20)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Value with VAT"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(16, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Value w/o Discount"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 20)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "VAT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTotal
        '
        Appearance13.BackColor = System.Drawing.Color.AliceBlue
        Appearance13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.sTotal.Appearance = Appearance13
        Me.sTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.sTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sTotal.ForeColor = System.Drawing.Color.Black
        Me.sTotal.Location = New System.Drawing.Point(168, 144)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(88, 20)
        Me.sTotal.TabIndex = 4
        '
        'sComDesc
        '
        Appearance9.BackColor = System.Drawing.Color.AliceBlue
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance9
        Me.sComDesc.BackColorInternal = System.Drawing.Color.Transparent
        Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sComDesc.ForeColor = System.Drawing.Color.Black
        Me.sComDesc.Location = New System.Drawing.Point(168, 96)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 20)
        Me.sComDesc.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Unit Price After Discount"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUnitCom
        '
        Appearance10.BackColor = System.Drawing.Color.AliceBlue
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance10
        Me.sUnitCom.BackColorInternal = System.Drawing.Color.Transparent
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom.ForeColor = System.Drawing.Color.Black
        Me.sUnitCom.Location = New System.Drawing.Point(168, 208)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 20)
        Me.sUnitCom.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Profit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLucro
        '
        Appearance8.BackColor = System.Drawing.Color.AliceBlue
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance8
        Me.sLucro.BackColorInternal = System.Drawing.Color.Transparent
        Me.sLucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLucro.ForeColor = System.Drawing.Color.Black
        Me.sLucro.Location = New System.Drawing.Point(168, 168)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(88, 20)
        Me.sLucro.TabIndex = 5
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Actual
        ContainerImage2.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage2
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Label21)
        Me.NicePanel3.Controls.Add(Me.Label8)
        Me.NicePanel3.Controls.Add(Me.sDesconto)
        Me.NicePanel3.Controls.Add(Me.sIVAValue)
        Me.NicePanel3.Controls.Add(Me.sSemDesc)
        Me.NicePanel3.Controls.Add(Me.Label14)
        Me.NicePanel3.Controls.Add(Me.Label12)
        Me.NicePanel3.Controls.Add(Me.Label13)
        Me.NicePanel3.Controls.Add(Me.sTotal)
        Me.NicePanel3.Controls.Add(Me.sComDesc)
        Me.NicePanel3.Controls.Add(Me.Label4)
        Me.NicePanel3.Controls.Add(Me.sUnitCom)
        Me.NicePanel3.Controls.Add(Me.Label5)
        Me.NicePanel3.Controls.Add(Me.sLucro)
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage2.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage2
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Exit
        HeaderImage3.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage3
        Me.NicePanel3.HeaderText = "Totals"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(432, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(272, 240)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Etched
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalGradient
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalPetal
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel3.Style = PanelStyle2
        Me.NicePanel3.TabIndex = 3
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Azure
        Me.Chart1.BackGradientEndColor = System.Drawing.Color.SkyBlue
        Me.Chart1.BackGradientType = Dundas.Charting.WinControl.GradientType.DiagonalLeft
        Me.Chart1.BorderLineColor = System.Drawing.Color.LightGray
        Me.Chart1.BorderLineStyle = Dundas.Charting.WinControl.ChartDashStyle.Solid
        Me.Chart1.BorderLineWidth = 0
        Me.Chart1.BorderSkin.FrameBackColor = System.Drawing.Color.LightSkyBlue
        Me.Chart1.BorderSkin.FrameBackGradientEndColor = System.Drawing.Color.DodgerBlue
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.AliceBlue
        Me.Chart1.BorderSkin.SkinStyle = Dundas.Charting.WinControl.BorderSkinStyle.FrameThin3
        ChartArea1.AxisX.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY.MajorGrid.LineStyle = Dundas.Charting.WinControl.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.DimGray
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DimGray
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "Default"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.BorderColor = System.Drawing.Color.Transparent
        Legend1.Name = "Default"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(432, 251)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = Dundas.Charting.WinControl.ChartColorPalette.BrightPastel
        Series1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Series1.ChartType = "Pie"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(273, 242)
        Me.Chart1.TabIndex = 4
        Me.Chart1.Text = "Chart1"
        '
        'PCF124_Modify
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(713, 552)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF124_Modify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.sCliEnc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCliEnc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents sInvoice As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIVAValue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit
End Class
