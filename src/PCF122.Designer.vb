<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF122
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

    Friend WithEvents xxx As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCliNm As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesc4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnFam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnGen As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNom As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sLinha As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sCliEnc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel4 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sUnitCom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sDesconto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sSemDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sComDesc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sInvoice As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblInvoice As System.Windows.Forms.Label
    Friend WithEvents sDateDev As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sObs As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnCheck As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNewProd As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblDateDev As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF122))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 0, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1", 3)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2", 4)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3", 6)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4", 7)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5", 8)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6", 9)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.xxx = New System.Windows.Forms.TextBox
        Me.sCliEnc = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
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
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCliNm = New System.Windows.Forms.Label
        Me.btnNom = New Infragistics.Win.Misc.UltraButton
        Me.btnGen = New Infragistics.Win.Misc.UltraButton
        Me.btnFam = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.btnCheck = New Infragistics.Win.Misc.UltraButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.sObs = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.sDateDev = New AxPOWEREDITLib.AxPowerEdit
        Me.lblDateDev = New System.Windows.Forms.Label
        Me.sInvoice = New AxPOWEREDITLib.AxPowerEdit
        Me.lblInvoice = New System.Windows.Forms.Label
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.btnNewProd = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.Label12 = New System.Windows.Forms.Label
        Me.sUnitCom = New Infragistics.Win.Misc.UltraLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.sLucro = New Infragistics.Win.Misc.UltraLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.sDesconto = New Infragistics.Win.Misc.UltraLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sSemDesc = New Infragistics.Win.Misc.UltraLabel
        Me.sComDesc = New Infragistics.Win.Misc.UltraLabel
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
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDateDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'xxx
        '
        Me.xxx.Location = New System.Drawing.Point(104, 136)
        Me.xxx.Name = "xxx"
        Me.xxx.Size = New System.Drawing.Size(88, 20)
        Me.xxx.TabIndex = 114
        Me.xxx.Text = "0"
        '
        'sCliEnc
        '
        Me.sCliEnc.Location = New System.Drawing.Point(121, 353)
        Me.sCliEnc.Name = "sCliEnc"
        Me.sCliEnc.OcxState = CType(resources.GetObject("sCliEnc.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliEnc.Size = New System.Drawing.Size(172, 22)
        Me.sCliEnc.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(25, 353)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 24)
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "Client Order"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(121, 329)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(40, 22)
        Me.sLinha.TabIndex = 19
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(121, 256)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 13
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(121, 281)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 16
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(121, 184)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 6
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(121, 160)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(288, 22)
        Me.sDesc4.TabIndex = 5
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(121, 136)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(288, 22)
        Me.sDesc3.TabIndex = 4
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(121, 112)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(288, 22)
        Me.sDesc2.TabIndex = 3
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(121, 88)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(288, 22)
        Me.sDesc1.TabIndex = 2
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(121, 56)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(152, 24)
        Me.sProduct.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 281)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 21)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sIvaTp
        '
        Appearance1.FontData.BoldAsString = "False"
        Me.sIvaTp.Appearance = Appearance1
        Me.sIvaTp.Location = New System.Drawing.Point(192, 256)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(96, 24)
        Me.sIvaTp.TabIndex = 14
        Me.sIvaTp.Text = "Tax Included"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 305)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Cost"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(25, 329)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 24)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Line"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 256)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Tax Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Discounts"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Unit Price"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Quantity"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCliNm
        '
        Me.lblCliNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliNm.Location = New System.Drawing.Point(24, 56)
        Me.lblCliNm.Name = "lblCliNm"
        Me.lblCliNm.Size = New System.Drawing.Size(88, 24)
        Me.lblCliNm.TabIndex = 7
        Me.lblCliNm.Text = "Product"
        Me.lblCliNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNom
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.White
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnNom.Appearance = Appearance2
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(336, 48)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 36)
        Me.btnNom.TabIndex = 24
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nom"
        Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnGen
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.White
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnGen.Appearance = Appearance3
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(384, 48)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 36)
        Me.btnGen.TabIndex = 25
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnFam
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFam.Appearance = Appearance4
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(288, 48)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 36)
        Me.btnFam.TabIndex = 23
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        Me.btnCancel.Appearance = Appearance18
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(251, 547)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Return"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        Me.btnSave.Appearance = Appearance20
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(43, 547)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 74
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 236
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance7
        UltraGridColumn3.DataType = GetType(Decimal)
        UltraGridColumn3.Format = "###,##0"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn3.Width = 64
        Appearance8.ImageHAlign = Infragistics.Win.HAlign.Right
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance8
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "###,##0.00000"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn4.Width = 70
        Appearance9.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance9
        UltraGridColumn5.DataType = GetType(Double)
        UltraGridColumn5.Format = "###,##0.00000"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 70
        Appearance10.ImageHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn6.CellAppearance = Appearance10
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn7.CellAppearance = Appearance11
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,##0.00000"
        UltraGridColumn7.Header.VisiblePosition = 5
        UltraGridColumn7.Width = 70
        Appearance12.ImageHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn8.CellAppearance = Appearance12
        UltraGridColumn8.DataType = GetType(Double)
        UltraGridColumn8.Format = "###,##0.00000"
        UltraGridColumn8.Header.VisiblePosition = 6
        UltraGridColumn8.Width = 70
        Appearance13.ImageHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn9.CellAppearance = Appearance13
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = "###,##0.00000"
        UltraGridColumn9.Header.VisiblePosition = 7
        UltraGridColumn9.Width = 70
        Appearance6.ImageHAlign = Infragistics.Win.HAlign.Right
        UltraGridColumn10.CellAppearance = Appearance6
        UltraGridColumn10.DataType = GetType(Double)
        UltraGridColumn10.Format = "###,##0.00000"
        UltraGridColumn10.Header.VisiblePosition = 8
        UltraGridColumn10.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Location = New System.Drawing.Point(5, 30)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(544, 502)
        Me.Grid1.TabIndex = 225
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance17.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        Me.btnCalc.Appearance = Appearance17
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(147, 547)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "Compute"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(478, 573)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 19)
        Me.Label13.TabIndex = 230
        Me.Label13.Text = "PCF122"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.btnCheck)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sObs)
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.sDateDev)
        Me.NicePanel1.Controls.Add(Me.lblDateDev)
        Me.NicePanel1.Controls.Add(Me.sInvoice)
        Me.NicePanel1.Controls.Add(Me.lblInvoice)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.btnNom)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.btnFam)
        Me.NicePanel1.Controls.Add(Me.sIvaTp)
        Me.NicePanel1.Controls.Add(Me.sCliEnc)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.btnGen)
        Me.NicePanel1.Controls.Add(Me.sUn)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Wrench
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Document Item"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(432, 464)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Bezel
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.TopCentre
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VGradientMulti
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
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HGradientMulti
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 1
        '
        'btnCheck
        '
        Me.btnCheck.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnCheck.Location = New System.Drawing.Point(205, 379)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(88, 20)
        Me.btnCheck.TabIndex = 128
        Me.btnCheck.Text = "Check Invoice"
        Me.btnCheck.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(208, 401)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 22)
        Me.Label16.TabIndex = 127
        Me.Label16.Text = "Remarks"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs
        '
        Me.sObs.Location = New System.Drawing.Point(273, 401)
        Me.sObs.Name = "sObs"
        Me.sObs.OcxState = CType(resources.GetObject("sObs.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs.Size = New System.Drawing.Size(136, 22)
        Me.sObs.TabIndex = 126
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(121, 305)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 18
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(264, 232)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(40, 22)
        Me.sDesct4.TabIndex = 12
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(216, 232)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(40, 22)
        Me.sDesct3.TabIndex = 11
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(168, 232)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(40, 22)
        Me.sDesct2.TabIndex = 10
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(121, 232)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(40, 22)
        Me.sDesct1.TabIndex = 9
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(121, 208)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(80, 22)
        Me.sUnit.TabIndex = 8
        '
        'sDateDev
        '
        Me.sDateDev.Location = New System.Drawing.Point(121, 401)
        Me.sDateDev.Name = "sDateDev"
        Me.sDateDev.OcxState = CType(resources.GetObject("sDateDev.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDateDev.Size = New System.Drawing.Size(88, 22)
        Me.sDateDev.TabIndex = 22
        '
        'lblDateDev
        '
        Me.lblDateDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateDev.Location = New System.Drawing.Point(25, 401)
        Me.lblDateDev.Name = "lblDateDev"
        Me.lblDateDev.Size = New System.Drawing.Size(88, 22)
        Me.lblDateDev.TabIndex = 125
        Me.lblDateDev.Text = "Return date"
        Me.lblDateDev.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sInvoice
        '
        Me.sInvoice.Location = New System.Drawing.Point(121, 377)
        Me.sInvoice.Name = "sInvoice"
        Me.sInvoice.OcxState = CType(resources.GetObject("sInvoice.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sInvoice.Size = New System.Drawing.Size(80, 22)
        Me.sInvoice.TabIndex = 21
        '
        'lblInvoice
        '
        Me.lblInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoice.Location = New System.Drawing.Point(25, 377)
        Me.lblInvoice.Name = "lblInvoice"
        Me.lblInvoice.Size = New System.Drawing.Size(88, 24)
        Me.lblInvoice.TabIndex = 123
        Me.lblInvoice.Text = "Invoice"
        Me.lblInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnNewProd)
        Me.NicePanel2.Controls.Add(Me.Grid1)
        Me.NicePanel2.Controls.Add(Me.Label13)
        Me.NicePanel2.Controls.Add(Me.btnSave)
        Me.NicePanel2.Controls.Add(Me.btnCancel)
        Me.NicePanel2.Controls.Add(Me.btnCalc)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Microscope
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Products"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(448, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(560, 608)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Bezel
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.TopCentre
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VGradientMulti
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
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HGradientMulti
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel2.Style = PanelStyle2
        Me.NicePanel2.TabIndex = 232
        '
        'btnNewProd
        '
        Me.btnNewProd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance14.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnNewProd.Appearance = Appearance14
        Me.btnNewProd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNewProd.Location = New System.Drawing.Point(353, 547)
        Me.btnNewProd.Name = "btnNewProd"
        Me.btnNewProd.Size = New System.Drawing.Size(96, 44)
        Me.btnNewProd.TabIndex = 235
        Me.btnNewProd.Text = "New"
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage3.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage3
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Label12)
        Me.NicePanel4.Controls.Add(Me.sUnitCom)
        Me.NicePanel4.Controls.Add(Me.Label11)
        Me.NicePanel4.Controls.Add(Me.sLucro)
        Me.NicePanel4.Controls.Add(Me.Label8)
        Me.NicePanel4.Controls.Add(Me.sDesconto)
        Me.NicePanel4.Controls.Add(Me.Label5)
        Me.NicePanel4.Controls.Add(Me.Label4)
        Me.NicePanel4.Controls.Add(Me.sSemDesc)
        Me.NicePanel4.Controls.Add(Me.sComDesc)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage5
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Calculator
        HeaderImage6.Image = Nothing
        Me.NicePanel4.HeaderImage = HeaderImage6
        Me.NicePanel4.HeaderText = "Total"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(8, 480)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(432, 136)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Bezel
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.TopCentre
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VGradientMulti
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
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HGradientMulti
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel4.Style = PanelStyle3
        Me.NicePanel4.TabIndex = 234
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(124, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(176, 16)
        Me.Label12.TabIndex = 152
        Me.Label12.Text = "Unit Price After Discount"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sUnitCom
        '
        Appearance15.BackColor = System.Drawing.Color.AliceBlue
        Appearance15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance15
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sUnitCom.Location = New System.Drawing.Point(308, 53)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 22)
        Me.sUnitCom.TabIndex = 151
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(300, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 150
        Me.Label11.Text = "Profit"
        '
        'sLucro
        '
        Appearance16.BackColor = System.Drawing.Color.AliceBlue
        Appearance16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance16
        Me.sLucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sLucro.Location = New System.Drawing.Point(300, 101)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(96, 22)
        Me.sLucro.TabIndex = 149
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(108, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "Discount"
        '
        'sDesconto
        '
        Appearance5.BackColor = System.Drawing.Color.AliceBlue
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance5
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sDesconto.Location = New System.Drawing.Point(108, 101)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto.TabIndex = 147
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(204, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "with Discount"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "w/o Discount"
        '
        'sSemDesc
        '
        Appearance19.BackColor = System.Drawing.Color.AliceBlue
        Appearance19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance19
        Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sSemDesc.Location = New System.Drawing.Point(12, 101)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 22)
        Me.sSemDesc.TabIndex = 144
        '
        'sComDesc
        '
        Appearance21.BackColor = System.Drawing.Color.AliceBlue
        Appearance21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance21
        Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sComDesc.Location = New System.Drawing.Point(204, 101)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 22)
        Me.sComDesc.TabIndex = 143
        '
        'PCF122
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1017, 623)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCF122"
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
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.sObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDateDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
