<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFL25_Modify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFL25_Modify))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sPack = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.sNotes = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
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
        Me.Label4 = New System.Windows.Forms.Label
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.sMissing = New AxPOWEREDITLib.AxPowerEdit
        Me.sDelivered = New AxPOWEREDITLib.AxPowerEdit
        Me.sEncDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sDoc = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrevDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sDocDt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.sTotal = New Infragistics.Win.Misc.UltraLabel
        Me.sIVAValue = New Infragistics.Win.Misc.UltraLabel
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sCorte = New AxPOWERCOMBOLib.AxPowerCombo
        Me.Label30 = New System.Windows.Forms.Label
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.P4 = New PureComponents.EntrySet.Controls.Label
        Me.P5 = New PureComponents.EntrySet.Controls.Label
        Me.P3 = New PureComponents.EntrySet.Controls.Label
        Me.P2 = New PureComponents.EntrySet.Controls.Label
        Me.P1 = New PureComponents.EntrySet.Controls.Label
        Me.P6 = New PureComponents.EntrySet.Controls.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMissing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDelivered, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sCorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(96, 264)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 16
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(96, 240)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 14
        '
        'sPack
        '
        Me.sPack.DataSource = Nothing
        Me.sPack.Location = New System.Drawing.Point(296, 168)
        Me.sPack.Name = "sPack"
        Me.sPack.OcxState = CType(resources.GetObject("sPack.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPack.Size = New System.Drawing.Size(80, 21)
        Me.sPack.TabIndex = 7
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(336, 48)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(40, 22)
        Me.sLinha.TabIndex = 1
        '
        'sNotes
        '
        Me.sNotes.Location = New System.Drawing.Point(96, 312)
        Me.sNotes.Name = "sNotes"
        Me.sNotes.OcxState = CType(resources.GetObject("sNotes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNotes.Size = New System.Drawing.Size(280, 64)
        Me.sNotes.TabIndex = 18
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(96, 288)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 17
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(312, 216)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(56, 22)
        Me.sDesct4.TabIndex = 13
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(240, 216)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(56, 22)
        Me.sDesct3.TabIndex = 12
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(168, 216)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(56, 22)
        Me.sDesct2.TabIndex = 11
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(96, 216)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(56, 22)
        Me.sDesct1.TabIndex = 10
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(96, 192)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(80, 22)
        Me.sUnit.TabIndex = 8
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(96, 168)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(80, 22)
        Me.sQuant.TabIndex = 6
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(96, 144)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(280, 22)
        Me.sDesc4.TabIndex = 5
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(96, 120)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(280, 22)
        Me.sDesc3.TabIndex = 4
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(96, 96)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(280, 22)
        Me.sDesc2.TabIndex = 3
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(96, 72)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(280, 22)
        Me.sDesc1.TabIndex = 2
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(96, 48)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 22)
        Me.sProduct.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sIvaTp
        '
        Me.sIvaTp.Location = New System.Drawing.Point(168, 240)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(104, 24)
        Me.sIvaTp.TabIndex = 15
        Me.sIvaTp.Text = "Tax Included"
        '
        'sKm
        '
        Me.sKm.Location = New System.Drawing.Point(208, 192)
        Me.sKm.Name = "sKm"
        Me.sKm.Size = New System.Drawing.Size(80, 24)
        Me.sKm.TabIndex = 9
        Me.sKm.Text = "per Km"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(208, 168)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "Packaging"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 312)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 16)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Remarks"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Tax Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Discounts"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Unit Price"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Quantity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(8, 48)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(80, 24)
        Me.lblCliNm.TabIndex = 7
        Me.lblCliNm.Text = "Product"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(336, 424)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Return"
        '
        'btnSave
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnSave.Appearance = Appearance2
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(128, 424)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        '
        'btnPrev
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnPrev.Appearance = Appearance3
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(8, 424)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.ShowOutline = False
        Me.btnPrev.Size = New System.Drawing.Size(44, 44)
        Me.btnPrev.TabIndex = 3
        '
        'btnNext
        '
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.btnNext.Appearance = Appearance4
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(64, 424)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.ShowOutline = False
        Me.btnNext.Size = New System.Drawing.Size(44, 44)
        Me.btnNext.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 20)
        Me.Label4.TabIndex = 142
        Me.Label4.Text = "Price com desconto"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUnitCom
        '
        Appearance5.BackColor = System.Drawing.Color.AliceBlue
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance5
        Me.sUnitCom.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sUnitCom.Location = New System.Drawing.Point(176, 32)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 20)
        Me.sUnitCom.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 20)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "Profit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLucro
        '
        Appearance6.BackColor = System.Drawing.Color.AliceBlue
        Appearance6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance6
        Me.sLucro.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sLucro.Location = New System.Drawing.Point(176, 176)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(88, 20)
        Me.sLucro.TabIndex = 6
        '
        'btnCalc
        '
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.btnCalc.Appearance = Appearance7
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(232, 424)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Calcula"
        '
        'sMissing
        '
        Me.sMissing.Location = New System.Drawing.Point(176, 152)
        Me.sMissing.Name = "sMissing"
        Me.sMissing.OcxState = CType(resources.GetObject("sMissing.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMissing.Size = New System.Drawing.Size(88, 22)
        Me.sMissing.TabIndex = 5
        Me.sMissing.TabStop = False
        '
        'sDelivered
        '
        Me.sDelivered.Location = New System.Drawing.Point(176, 128)
        Me.sDelivered.Name = "sDelivered"
        Me.sDelivered.OcxState = CType(resources.GetObject("sDelivered.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDelivered.Size = New System.Drawing.Size(88, 22)
        Me.sDelivered.TabIndex = 4
        '
        'sEncDt
        '
        Me.sEncDt.Location = New System.Drawing.Point(176, 32)
        Me.sEncDt.Name = "sEncDt"
        Me.sEncDt.OcxState = CType(resources.GetObject("sEncDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncDt.Size = New System.Drawing.Size(88, 22)
        Me.sEncDt.TabIndex = 0
        '
        'sDoc
        '
        Me.sDoc.Location = New System.Drawing.Point(176, 80)
        Me.sDoc.Name = "sDoc"
        Me.sDoc.OcxState = CType(resources.GetObject("sDoc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDoc.Size = New System.Drawing.Size(88, 22)
        Me.sDoc.TabIndex = 2
        '
        'sPrevDt
        '
        Me.sPrevDt.Location = New System.Drawing.Point(176, 56)
        Me.sPrevDt.Name = "sPrevDt"
        Me.sPrevDt.OcxState = CType(resources.GetObject("sPrevDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrevDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrevDt.TabIndex = 1
        '
        'sDocDt
        '
        Me.sDocDt.Location = New System.Drawing.Point(176, 104)
        Me.sDocDt.Name = "sDocDt"
        Me.sDocDt.OcxState = CType(resources.GetObject("sDocDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocDt.Size = New System.Drawing.Size(88, 22)
        Me.sDocDt.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(24, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 22)
        Me.Label20.TabIndex = 138
        Me.Label20.Text = "Data da Invoice/GR"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 22)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "Invoice/GR"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(24, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 22)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Quant em Missing"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(24, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 22)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Quant Delivered"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 22)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Data Prevista de Entrega"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(24, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 22)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "Data da Encomenda"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sComDesc
        '
        Appearance8.BackColor = System.Drawing.Color.AliceBlue
        Appearance8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance8
        Me.sComDesc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sComDesc.Location = New System.Drawing.Point(176, 104)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 20)
        Me.sComDesc.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 20)
        Me.Label21.TabIndex = 141
        Me.Label21.Text = "Liq c/desc"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 20)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "Discount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDesconto
        '
        Appearance9.BackColor = System.Drawing.Color.AliceBlue
        Appearance9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance9
        Me.sDesconto.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sDesconto.Location = New System.Drawing.Point(176, 80)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 20)
        Me.sDesconto.TabIndex = 2
        '
        'sTotal
        '
        Appearance10.BackColor = System.Drawing.Color.AliceBlue
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.sTotal.Appearance = Appearance10
        Me.sTotal.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sTotal.Location = New System.Drawing.Point(176, 152)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.Size = New System.Drawing.Size(88, 20)
        Me.sTotal.TabIndex = 5
        '
        'sIVAValue
        '
        Appearance11.BackColor = System.Drawing.Color.AliceBlue
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.sIVAValue.Appearance = Appearance11
        Me.sIVAValue.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sIVAValue.Location = New System.Drawing.Point(176, 128)
        Me.sIVAValue.Name = "sIVAValue"
        Me.sIVAValue.Size = New System.Drawing.Size(88, 20)
        Me.sIVAValue.TabIndex = 4
        '
        'sSemDesc
        '
        Appearance12.BackColor = System.Drawing.Color.AliceBlue
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance12
        Me.sSemDesc.BorderStyleOuter = CType(12, Infragistics.Win.UIElementBorderStyle)
        Me.sSemDesc.Location = New System.Drawing.Point(176, 56)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 20)
        Me.sSemDesc.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 20)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "Value with Tax"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 20)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = "VAT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 20)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Liq s/Desconto"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 376)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 230
        Me.Label11.Text = "PCFL25"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sCorte)
        Me.NicePanel1.Controls.Add(Me.Label30)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sNotes)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.Label23)
        Me.NicePanel1.Controls.Add(Me.sPack)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.Label11)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.pc_ico37
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Item de Encomenda"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(424, 400)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Dot
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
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
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradientInverse
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 0
        '
        'sCorte
        '
        Me.sCorte.DataSource = Nothing
        Me.sCorte.Location = New System.Drawing.Point(288, 272)
        Me.sCorte.Name = "sCorte"
        Me.sCorte.OcxState = CType(resources.GetObject("sCorte.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCorte.Size = New System.Drawing.Size(88, 21)
        Me.sCorte.TabIndex = 231
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(232, 272)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 21)
        Me.Label30.TabIndex = 232
        Me.Label30.Text = "Corte de"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sEncDt)
        Me.NicePanel2.Controls.Add(Me.sDoc)
        Me.NicePanel2.Controls.Add(Me.sPrevDt)
        Me.NicePanel2.Controls.Add(Me.sDocDt)
        Me.NicePanel2.Controls.Add(Me.Label20)
        Me.NicePanel2.Controls.Add(Me.Label19)
        Me.NicePanel2.Controls.Add(Me.Label18)
        Me.NicePanel2.Controls.Add(Me.Label17)
        Me.NicePanel2.Controls.Add(Me.Label16)
        Me.NicePanel2.Controls.Add(Me.Label15)
        Me.NicePanel2.Controls.Add(Me.sMissing)
        Me.NicePanel2.Controls.Add(Me.sDelivered)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.pc_ico09
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Miscellaneous"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(440, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(304, 184)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Dot
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradientInverse
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 1
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Original
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.sSemDesc)
        Me.NicePanel3.Controls.Add(Me.Label14)
        Me.NicePanel3.Controls.Add(Me.Label13)
        Me.NicePanel3.Controls.Add(Me.Label12)
        Me.NicePanel3.Controls.Add(Me.sComDesc)
        Me.NicePanel3.Controls.Add(Me.Label21)
        Me.NicePanel3.Controls.Add(Me.Label8)
        Me.NicePanel3.Controls.Add(Me.sDesconto)
        Me.NicePanel3.Controls.Add(Me.sTotal)
        Me.NicePanel3.Controls.Add(Me.sIVAValue)
        Me.NicePanel3.Controls.Add(Me.Label5)
        Me.NicePanel3.Controls.Add(Me.sLucro)
        Me.NicePanel3.Controls.Add(Me.Label4)
        Me.NicePanel3.Controls.Add(Me.sUnitCom)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.pc_ico17
        HeaderImage6.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Totais"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(440, 200)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(304, 208)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Dot
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradient
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.VerticalGradientInverse
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel3.Style = PanelStyle3
        Me.NicePanel3.TabIndex = 2
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.Transparent
        Me.P4.ForeColor = System.Drawing.Color.Black
        Me.P4.Location = New System.Drawing.Point(480, 448)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(64, 24)
        LabelStyle1.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle1.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle1.Shape = PureComponents.EntrySet.Shape.Square
        Me.P4.Style = LabelStyle1
        Me.P4.TabIndex = 247
        Me.P4.TabStop = False
        Me.P4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.Transparent
        Me.P5.ForeColor = System.Drawing.Color.Black
        Me.P5.Location = New System.Drawing.Point(576, 448)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(64, 24)
        LabelStyle2.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle2.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle2.Shape = PureComponents.EntrySet.Shape.Square
        Me.P5.Style = LabelStyle2
        Me.P5.TabIndex = 246
        Me.P5.TabStop = False
        Me.P5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.ForeColor = System.Drawing.Color.Black
        Me.P3.Location = New System.Drawing.Point(672, 416)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(64, 24)
        LabelStyle3.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelStyle3.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.Shape = PureComponents.EntrySet.Shape.Square
        Me.P3.Style = LabelStyle3
        Me.P3.TabIndex = 244
        Me.P3.TabStop = False
        Me.P3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.ForeColor = System.Drawing.Color.Black
        Me.P2.Location = New System.Drawing.Point(576, 416)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(64, 24)
        LabelStyle4.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        LabelStyle4.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.Shape = PureComponents.EntrySet.Shape.Square
        Me.P2.Style = LabelStyle4
        Me.P2.TabIndex = 243
        Me.P2.TabStop = False
        Me.P2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.ForeColor = System.Drawing.Color.Black
        Me.P1.Location = New System.Drawing.Point(480, 416)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(64, 24)
        LabelStyle5.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle5.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.Shape = PureComponents.EntrySet.Shape.Square
        Me.P1.Style = LabelStyle5
        Me.P1.TabIndex = 242
        Me.P1.TabStop = False
        Me.P1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.Transparent
        Me.P6.ForeColor = System.Drawing.Color.Black
        Me.P6.Location = New System.Drawing.Point(672, 448)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(64, 24)
        LabelStyle6.BorderStyle = PureComponents.EntrySet.BorderStyle.LightDot
        LabelStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        LabelStyle6.FillStyle = PureComponents.EntrySet.FillStyle.DiagonalGradient
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle6.Shape = PureComponents.EntrySet.Shape.Square
        Me.P6.Style = LabelStyle6
        Me.P6.TabIndex = 245
        Me.P6.TabStop = False
        Me.P6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(456, 416)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 24)
        Me.Label24.TabIndex = 248
        Me.Label24.Text = "P1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(552, 416)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 24)
        Me.Label25.TabIndex = 249
        Me.Label25.Text = "P2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(648, 416)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 24)
        Me.Label26.TabIndex = 250
        Me.Label26.Text = "P3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(456, 448)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 24)
        Me.Label27.TabIndex = 251
        Me.Label27.Text = "P4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(552, 448)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 24)
        Me.Label28.TabIndex = 252
        Me.Label28.Text = "P5"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(648, 448)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 24)
        Me.Label29.TabIndex = 253
        Me.Label29.Text = "P6"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCFL25_Modify
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(749, 483)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFL25_Modify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Item de Encomenda de Cliente"
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMissing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDelivered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrevDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sCorte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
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
    Friend WithEvents sKm As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sIVAValue As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDocDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDoc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDelivered As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sMissing As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents sNotes As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sPack As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents P6 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P4 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P5 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P3 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents P1 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents sCorte As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

End Class
