Partial Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFK24_AddItem))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 2)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1", 3)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2", 4)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3", 5)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4", 6)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5", 7)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6", 8)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Matricula", 0)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Local", 2)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Supplier", 3)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Typ", 4)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pas", 5)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicial", 6)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Actual", 7)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 8)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Res", 9)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuts", 10)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PS1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Cs1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PH1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PH2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PS2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Cs2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PH3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PH4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PS3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Cs3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PH5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PH6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim ContainerImage4 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage7 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage8 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PS4 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Cs4 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PH7 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PH8 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.btnCalc = New Infragistics.Win.Misc.UltraButton
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.Grid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.sPrazoEntDt = New AxPOWEREDITLib.AxPowerEdit
        Me.sPrazoEnt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.sAlter = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.sLinha = New AxPOWEREDITLib.AxPowerEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.sObsExt = New AxPOWEREDITLib.AxPowerEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.sObsInt = New AxPOWEREDITLib.AxPowerEdit
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sPack = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sUn = New AxPOWERCOMBOLib.AxPowerCombo
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc4 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc3 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc2 = New AxPOWEREDITLib.AxPowerEdit
        Me.sDesc1 = New AxPOWEREDITLib.AxPowerEdit
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.sKm = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblPack = New System.Windows.Forms.Label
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
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel4 = New PureComponents.NicePanel.NicePanel
        Me.btnNewProd = New Infragistics.Win.Misc.UltraButton
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        Me.NicePanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(24, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 16)
        Me.Label12.TabIndex = 142
        Me.Label12.Text = "Unit Price w/Discount"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sUnitCom
        '
        Appearance1.BackColor = System.Drawing.Color.AliceBlue
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.sUnitCom.Appearance = Appearance1
        Me.sUnitCom.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sUnitCom.Location = New System.Drawing.Point(32, 64)
        Me.sUnitCom.Name = "sUnitCom"
        Me.sUnitCom.Size = New System.Drawing.Size(88, 22)
        Me.sUnitCom.TabIndex = 141
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(186, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 16)
        Me.Label11.TabIndex = 140
        Me.Label11.Text = "Profit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sLucro
        '
        Appearance2.BackColor = System.Drawing.Color.AliceBlue
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.sLucro.Appearance = Appearance2
        Me.sLucro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sLucro.Location = New System.Drawing.Point(304, 104)
        Me.sLucro.Name = "sLucro"
        Me.sLucro.Size = New System.Drawing.Size(88, 22)
        Me.sLucro.TabIndex = 139
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(186, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 16)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "Discount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDesconto
        '
        Appearance3.BackColor = System.Drawing.Color.AliceBlue
        Appearance3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.sDesconto.Appearance = Appearance3
        Me.sDesconto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sDesconto.Location = New System.Drawing.Point(304, 56)
        Me.sDesconto.Name = "sDesconto"
        Me.sDesconto.Size = New System.Drawing.Size(88, 22)
        Me.sDesconto.TabIndex = 137
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(186, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Value w/o Discount"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(186, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 16)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Value w/o Discount"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSemDesc
        '
        Appearance22.BackColor = System.Drawing.Color.AliceBlue
        Appearance22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.sSemDesc.Appearance = Appearance22
        Me.sSemDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sSemDesc.Location = New System.Drawing.Point(304, 32)
        Me.sSemDesc.Name = "sSemDesc"
        Me.sSemDesc.Size = New System.Drawing.Size(88, 22)
        Me.sSemDesc.TabIndex = 134
        '
        'sComDesc
        '
        Appearance5.BackColor = System.Drawing.Color.AliceBlue
        Appearance5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.sComDesc.Appearance = Appearance5
        Me.sComDesc.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.sComDesc.Location = New System.Drawing.Point(304, 80)
        Me.sComDesc.Name = "sComDesc"
        Me.sComDesc.Size = New System.Drawing.Size(88, 22)
        Me.sComDesc.TabIndex = 133
        '
        'btnCalc
        '
        Appearance4.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        Me.btnCalc.Appearance = Appearance4
        Me.btnCalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCalc.Location = New System.Drawing.Point(122, 629)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(96, 44)
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "Calcula"
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance6.BackColor = System.Drawing.Color.AliceBlue
        Appearance6.BorderColor = System.Drawing.Color.MidnightBlue
        Me.Grid1.DisplayLayout.Appearance = Appearance6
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
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn4.CellAppearance = Appearance8
        UltraGridColumn4.DataType = GetType(Double)
        UltraGridColumn4.Format = "###,##0.00000"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn4.Width = 70
        Appearance9.TextHAlignAsString = "Right"
        UltraGridColumn5.CellAppearance = Appearance9
        UltraGridColumn5.Format = "###,###.00000"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 70
        Appearance10.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance10
        UltraGridColumn6.DataType = GetType(Double)
        UltraGridColumn6.Format = "###,##0.00000"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 70
        Appearance11.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance11
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,##0.00000"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 70
        Appearance12.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance12
        UltraGridColumn8.DataType = GetType(Double)
        UltraGridColumn8.Format = "###,##0.00000"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Width = 70
        Appearance13.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance13
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = "###,##0.00000"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Width = 70
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.Color.AliceBlue
        Me.Grid1.DisplayLayout.Override.CellAppearance = Appearance14
        Appearance15.AlphaLevel = CType(255, Short)
        Appearance15.BackColor = System.Drawing.Color.PaleTurquoise
        Appearance15.BackColor2 = System.Drawing.Color.White
        Appearance15.BackColorDisabled = System.Drawing.Color.White
        Appearance15.BackColorDisabled2 = System.Drawing.Color.White
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid1.DisplayLayout.RowConnectorColor = System.Drawing.SystemColors.Highlight
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(8, 48)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(544, 312)
        Me.Grid1.TabIndex = 236
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        Me.Grid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Appearance16.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.btnCancel.Appearance = Appearance16
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(234, 629)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'Grid2
        '
        Me.Grid2.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance18.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.DisplayLayout.Appearance = Appearance18
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 100
        UltraGridColumn11.Header.VisiblePosition = 2
        UltraGridColumn11.Width = 80
        UltraGridColumn12.Header.VisiblePosition = 3
        UltraGridColumn12.Width = 80
        UltraGridColumn13.Header.VisiblePosition = 4
        UltraGridColumn13.Width = 80
        UltraGridColumn14.Header.VisiblePosition = 0
        UltraGridColumn14.Width = 30
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn15.CellAppearance = Appearance19
        UltraGridColumn15.Header.VisiblePosition = 5
        UltraGridColumn15.Width = 30
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn16.CellAppearance = Appearance20
        UltraGridColumn16.Header.VisiblePosition = 7
        UltraGridColumn16.Width = 80
        Appearance21.TextHAlignAsString = "Right"
        UltraGridColumn17.CellAppearance = Appearance21
        UltraGridColumn17.Header.VisiblePosition = 9
        UltraGridColumn17.Width = 80
        Appearance23.TextHAlignAsString = "Right"
        UltraGridColumn18.CellAppearance = Appearance23
        UltraGridColumn18.Header.VisiblePosition = 10
        UltraGridColumn18.Width = 60
        UltraGridColumn19.Header.VisiblePosition = 6
        UltraGridColumn19.Width = 30
        Appearance24.TextHAlignAsString = "Right"
        UltraGridColumn20.CellAppearance = Appearance24
        UltraGridColumn20.Header.VisiblePosition = 8
        UltraGridColumn20.Width = 70
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        Appearance17.BackColor = System.Drawing.Color.LightSalmon
        UltraGridBand2.Override.ActiveRowAppearance = Appearance17
        UltraGridBand2.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand2.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid2.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance25.BackColor = System.Drawing.Color.DarkGoldenrod
        Appearance25.BackColor2 = System.Drawing.Color.White
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.FontData.BoldAsString = "True"
        Me.Grid2.DisplayLayout.CaptionAppearance = Appearance25
        Me.Grid2.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.Grid2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid2.DisplayLayout.Override.NullText = ""
        Appearance26.BackColor = System.Drawing.Color.LightYellow
        Me.Grid2.DisplayLayout.Override.RowAppearance = Appearance26
        Me.Grid2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.Grid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid2.Location = New System.Drawing.Point(8, 32)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.Size = New System.Drawing.Size(544, 248)
        Me.Grid2.TabIndex = 239
        Me.Grid2.Text = "Reels"
        Me.Grid2.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        Me.Grid2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'sPrazoEntDt
        '
        Me.sPrazoEntDt.Location = New System.Drawing.Point(240, 376)
        Me.sPrazoEntDt.Name = "sPrazoEntDt"
        Me.sPrazoEntDt.OcxState = CType(resources.GetObject("sPrazoEntDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEntDt.Size = New System.Drawing.Size(88, 22)
        Me.sPrazoEntDt.TabIndex = 215
        Me.sPrazoEntDt.TabStop = False
        '
        'sPrazoEnt
        '
        Me.sPrazoEnt.Location = New System.Drawing.Point(120, 376)
        Me.sPrazoEnt.Name = "sPrazoEnt"
        Me.sPrazoEnt.OcxState = CType(resources.GetObject("sPrazoEnt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPrazoEnt.Size = New System.Drawing.Size(64, 22)
        Me.sPrazoEnt.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(192, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 22)
        Me.Label15.TabIndex = 211
        Me.Label15.Text = "days -->"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 376)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 22)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "Delivery in"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sAlter
        '
        Appearance29.FontData.BoldAsString = "False"
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sAlter.Appearance = Appearance29
        Me.sAlter.Location = New System.Drawing.Point(280, 8)
        Me.sAlter.Name = "sAlter"
        Me.sAlter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sAlter.Size = New System.Drawing.Size(120, 24)
        Me.sAlter.TabIndex = 10
        Me.sAlter.Text = "Alternative Product"
        '
        'sLinha
        '
        Me.sLinha.Location = New System.Drawing.Point(120, 184)
        Me.sLinha.Name = "sLinha"
        Me.sLinha.OcxState = CType(resources.GetObject("sLinha.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLinha.Size = New System.Drawing.Size(48, 22)
        Me.sLinha.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 183)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 24)
        Me.Label14.TabIndex = 122
        Me.Label14.Text = "Line"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsExt
        '
        Me.sObsExt.Location = New System.Drawing.Point(120, 432)
        Me.sObsExt.Name = "sObsExt"
        Me.sObsExt.OcxState = CType(resources.GetObject("sObsExt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsExt.Size = New System.Drawing.Size(288, 22)
        Me.sObsExt.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(24, 431)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Rmk (External)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sObsInt
        '
        Me.sObsInt.Location = New System.Drawing.Point(120, 408)
        Me.sObsInt.Name = "sObsInt"
        Me.sObsInt.OcxState = CType(resources.GetObject("sObsInt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObsInt.Size = New System.Drawing.Size(288, 22)
        Me.sObsInt.TabIndex = 23
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(120, 304)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 18
        '
        'sPack
        '
        Me.sPack.DataSource = Nothing
        Me.sPack.Location = New System.Drawing.Point(120, 232)
        Me.sPack.Name = "sPack"
        Me.sPack.OcxState = CType(resources.GetObject("sPack.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sPack.Size = New System.Drawing.Size(80, 21)
        Me.sPack.TabIndex = 12
        '
        'sUn
        '
        Me.sUn.DataSource = Nothing
        Me.sUn.Location = New System.Drawing.Point(120, 328)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(80, 21)
        Me.sUn.TabIndex = 20
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(288, 280)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(48, 22)
        Me.sDesct4.TabIndex = 17
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(232, 280)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(48, 22)
        Me.sDesct3.TabIndex = 16
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(176, 280)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(48, 22)
        Me.sDesct2.TabIndex = 15
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(120, 280)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(48, 22)
        Me.sDesct1.TabIndex = 14
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(120, 256)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 22)
        Me.sUnit.TabIndex = 13
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(120, 208)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 11
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(120, 352)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(80, 22)
        Me.sCusto.TabIndex = 21
        '
        'sDesc4
        '
        Me.sDesc4.Location = New System.Drawing.Point(120, 160)
        Me.sDesc4.Name = "sDesc4"
        Me.sDesc4.OcxState = CType(resources.GetObject("sDesc4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc4.Size = New System.Drawing.Size(288, 22)
        Me.sDesc4.TabIndex = 8
        '
        'sDesc3
        '
        Me.sDesc3.Location = New System.Drawing.Point(120, 136)
        Me.sDesc3.Name = "sDesc3"
        Me.sDesc3.OcxState = CType(resources.GetObject("sDesc3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc3.Size = New System.Drawing.Size(288, 22)
        Me.sDesc3.TabIndex = 7
        '
        'sDesc2
        '
        Me.sDesc2.Location = New System.Drawing.Point(120, 112)
        Me.sDesc2.Name = "sDesc2"
        Me.sDesc2.OcxState = CType(resources.GetObject("sDesc2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc2.Size = New System.Drawing.Size(288, 22)
        Me.sDesc2.TabIndex = 6
        '
        'sDesc1
        '
        Me.sDesc1.Location = New System.Drawing.Point(120, 88)
        Me.sDesc1.Name = "sDesc1"
        Me.sDesc1.OcxState = CType(resources.GetObject("sDesc1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesc1.Size = New System.Drawing.Size(288, 22)
        Me.sDesc1.TabIndex = 5
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(120, 56)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(160, 24)
        Me.sProduct.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 328)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 21)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "Units"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sKm
        '
        Appearance31.FontData.BoldAsString = "False"
        Me.sKm.Appearance = Appearance31
        Me.sKm.Location = New System.Drawing.Point(272, 208)
        Me.sKm.Name = "sKm"
        Me.sKm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sKm.Size = New System.Drawing.Size(120, 24)
        Me.sKm.TabIndex = 21
        Me.sKm.Text = "Invoiceção ao Km"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Custo Unit"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPack
        '
        Me.lblPack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPack.Location = New System.Drawing.Point(24, 230)
        Me.lblPack.Name = "lblPack"
        Me.lblPack.Size = New System.Drawing.Size(96, 24)
        Me.lblPack.TabIndex = 113
        Me.lblPack.Text = "Packaging"
        Me.lblPack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(24, 407)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 24)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Rmk (Internal)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 302)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Tax Rate"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 279)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 93
        Me.Label9.Text = "Discounts"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 24)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Unit Price"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 207)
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
        Me.Label1.Size = New System.Drawing.Size(88, 22)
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
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.White
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnNom.Appearance = Appearance27
        Me.btnNom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.btnNom.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNom.Location = New System.Drawing.Point(336, 52)
        Me.btnNom.Name = "btnNom"
        Me.btnNom.Size = New System.Drawing.Size(40, 32)
        Me.btnNom.TabIndex = 3
        Me.btnNom.TabStop = False
        Me.btnNom.Text = "Nom"
        Me.btnNom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnGen
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.White
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnGen.Appearance = Appearance28
        Me.btnGen.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.btnGen.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGen.Location = New System.Drawing.Point(384, 52)
        Me.btnGen.Name = "btnGen"
        Me.btnGen.Size = New System.Drawing.Size(40, 32)
        Me.btnGen.TabIndex = 4
        Me.btnGen.TabStop = False
        Me.btnGen.Text = "Gen"
        Me.btnGen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnFam
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.White
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFam.Appearance = Appearance30
        Me.btnFam.BackColorInternal = System.Drawing.Color.Transparent
        Me.btnFam.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.btnFam.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFam.Location = New System.Drawing.Point(288, 52)
        Me.btnFam.Name = "btnFam"
        Me.btnFam.Size = New System.Drawing.Size(40, 32)
        Me.btnFam.TabIndex = 2
        Me.btnFam.TabStop = False
        Me.btnFam.Text = "Fam"
        Me.btnFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        Me.btnSave.Appearance = Appearance32
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(10, 629)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 16)
        Me.Label17.TabIndex = 240
        Me.Label17.Text = "PCFK24_AddItem"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Stretched
        ContainerImage1.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage1
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.sCusto)
        Me.NicePanel1.Controls.Add(Me.sTaxaIva)
        Me.NicePanel1.Controls.Add(Me.sDesc4)
        Me.NicePanel1.Controls.Add(Me.sPack)
        Me.NicePanel1.Controls.Add(Me.sDesc3)
        Me.NicePanel1.Controls.Add(Me.sUn)
        Me.NicePanel1.Controls.Add(Me.sDesc2)
        Me.NicePanel1.Controls.Add(Me.sDesct4)
        Me.NicePanel1.Controls.Add(Me.sDesc1)
        Me.NicePanel1.Controls.Add(Me.sProduct)
        Me.NicePanel1.Controls.Add(Me.sDesct3)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.sKm)
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.lblPack)
        Me.NicePanel1.Controls.Add(Me.Label22)
        Me.NicePanel1.Controls.Add(Me.Label10)
        Me.NicePanel1.Controls.Add(Me.Label9)
        Me.NicePanel1.Controls.Add(Me.sDesct2)
        Me.NicePanel1.Controls.Add(Me.Label7)
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.Label1)
        Me.NicePanel1.Controls.Add(Me.lblCliNm)
        Me.NicePanel1.Controls.Add(Me.btnNom)
        Me.NicePanel1.Controls.Add(Me.btnGen)
        Me.NicePanel1.Controls.Add(Me.sPrazoEntDt)
        Me.NicePanel1.Controls.Add(Me.btnFam)
        Me.NicePanel1.Controls.Add(Me.sPrazoEnt)
        Me.NicePanel1.Controls.Add(Me.Label15)
        Me.NicePanel1.Controls.Add(Me.Label16)
        Me.NicePanel1.Controls.Add(Me.sAlter)
        Me.NicePanel1.Controls.Add(Me.sLinha)
        Me.NicePanel1.Controls.Add(Me.Label14)
        Me.NicePanel1.Controls.Add(Me.sObsExt)
        Me.NicePanel1.Controls.Add(Me.sDesct1)
        Me.NicePanel1.Controls.Add(Me.sUnit)
        Me.NicePanel1.Controls.Add(Me.Label13)
        Me.NicePanel1.Controls.Add(Me.sObsInt)
        Me.NicePanel1.Controls.Add(Me.sQuant)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Cog
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Quotation Item"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(432, 464)
        Cs1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Cs1.BaseColor = System.Drawing.Color.Transparent
        Cs1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Cs1.BorderStyle = PureComponents.NicePanel.BorderStyle.Fixed3D
        Cs1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        Cs1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Cs1.FillStyle = PureComponents.NicePanel.FillStyle.Darkness
        Cs1.FlashItemBackColor = System.Drawing.Color.Red
        Cs1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Cs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cs1.ForeColor = System.Drawing.Color.Black
        Cs1.Shape = PureComponents.NicePanel.Shape.Round
        PS1.ContainerStyle = Cs1
        PH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH1.FillStyle = PureComponents.NicePanel.FillStyle.Soft
        PH1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH1.FlashForeColor = System.Drawing.Color.White
        PH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PH1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PH1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PS1.FooterStyle = PH1
        PH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH2.FillStyle = PureComponents.NicePanel.FillStyle.Light
        PH2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH2.FlashForeColor = System.Drawing.Color.White
        PH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PH2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PH2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PS1.HeaderStyle = PH2
        Me.NicePanel1.Style = PS1
        Me.NicePanel1.TabIndex = 241
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Stretched
        ContainerImage2.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage2
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.sLucro)
        Me.NicePanel2.Controls.Add(Me.Label8)
        Me.NicePanel2.Controls.Add(Me.sDesconto)
        Me.NicePanel2.Controls.Add(Me.Label5)
        Me.NicePanel2.Controls.Add(Me.Label17)
        Me.NicePanel2.Controls.Add(Me.Label4)
        Me.NicePanel2.Controls.Add(Me.sSemDesc)
        Me.NicePanel2.Controls.Add(Me.sComDesc)
        Me.NicePanel2.Controls.Add(Me.Label12)
        Me.NicePanel2.Controls.Add(Me.sUnitCom)
        Me.NicePanel2.Controls.Add(Me.Label11)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage3
        Me.NicePanel2.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel2.FooterVisible = False
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Histogram
        HeaderImage4.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage4
        Me.NicePanel2.HeaderText = "Totais"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 480)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = False
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(432, 144)
        Cs2.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Cs2.BaseColor = System.Drawing.Color.Transparent
        Cs2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Cs2.BorderStyle = PureComponents.NicePanel.BorderStyle.Fixed3D
        Cs2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        Cs2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Cs2.FillStyle = PureComponents.NicePanel.FillStyle.Darkness
        Cs2.FlashItemBackColor = System.Drawing.Color.Red
        Cs2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Cs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cs2.ForeColor = System.Drawing.Color.Black
        Cs2.Shape = PureComponents.NicePanel.Shape.Round
        PS2.ContainerStyle = Cs2
        PH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH3.FillStyle = PureComponents.NicePanel.FillStyle.Soft
        PH3.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH3.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH3.FlashForeColor = System.Drawing.Color.White
        PH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PH3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PH3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PS2.FooterStyle = PH3
        PH4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH4.FillStyle = PureComponents.NicePanel.FillStyle.Light
        PH4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH4.FlashForeColor = System.Drawing.Color.White
        PH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PH4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PH4.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PS2.HeaderStyle = PH4
        Me.NicePanel2.Style = PS2
        Me.NicePanel2.TabIndex = 242
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Stretched
        ContainerImage3.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage3
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Grid1)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage5
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Clipboard_List
        HeaderImage6.Image = CType(resources.GetObject("HeaderImage6.Image"), System.Drawing.Image)
        Me.NicePanel3.HeaderImage = HeaderImage6
        Me.NicePanel3.HeaderText = "Products File"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(448, 8)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(560, 368)
        Cs3.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Cs3.BaseColor = System.Drawing.Color.Transparent
        Cs3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Cs3.BorderStyle = PureComponents.NicePanel.BorderStyle.Fixed3D
        Cs3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        Cs3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Cs3.FillStyle = PureComponents.NicePanel.FillStyle.Darkness
        Cs3.FlashItemBackColor = System.Drawing.Color.Red
        Cs3.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Cs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cs3.ForeColor = System.Drawing.Color.Black
        Cs3.Shape = PureComponents.NicePanel.Shape.Round
        PS3.ContainerStyle = Cs3
        PH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH5.FillStyle = PureComponents.NicePanel.FillStyle.Soft
        PH5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH5.FlashForeColor = System.Drawing.Color.White
        PH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PH5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PH5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PS3.FooterStyle = PH5
        PH6.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH6.FillStyle = PureComponents.NicePanel.FillStyle.Light
        PH6.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH6.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH6.FlashForeColor = System.Drawing.Color.White
        PH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PH6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PH6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PS3.HeaderStyle = PH6
        Me.NicePanel3.Style = PS3
        Me.NicePanel3.TabIndex = 243
        '
        'NicePanel4
        '
        Me.NicePanel4.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel4.CollapseButton = False
        ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage4.Image = Nothing
        ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Stretched
        ContainerImage4.Transparency = 50
        Me.NicePanel4.ContainerImage = ContainerImage4
        Me.NicePanel4.ContextMenuButton = False
        Me.NicePanel4.Controls.Add(Me.Grid2)
        HeaderImage7.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage7.Image = Nothing
        Me.NicePanel4.FooterImage = HeaderImage7
        Me.NicePanel4.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel4.FooterVisible = False
        Me.NicePanel4.ForeColor = System.Drawing.Color.Black
        HeaderImage8.ClipArt = PureComponents.NicePanel.ImageClipArt.Clipboard_List
        HeaderImage8.Image = CType(resources.GetObject("HeaderImage8.Image"), System.Drawing.Image)
        Me.NicePanel4.HeaderImage = HeaderImage8
        Me.NicePanel4.HeaderText = "Reels Available"
        Me.NicePanel4.IsExpanded = True
        Me.NicePanel4.Location = New System.Drawing.Point(448, 384)
        Me.NicePanel4.Name = "NicePanel4"
        Me.NicePanel4.OriginalFooterVisible = False
        Me.NicePanel4.OriginalHeight = 0
        Me.NicePanel4.Resizable = False
        Me.NicePanel4.Size = New System.Drawing.Size(560, 288)
        Cs4.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Cs4.BaseColor = System.Drawing.Color.Transparent
        Cs4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Cs4.BorderStyle = PureComponents.NicePanel.BorderStyle.Fixed3D
        Cs4.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        Cs4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(252, Byte), Integer))
        Cs4.FillStyle = PureComponents.NicePanel.FillStyle.Darkness
        Cs4.FlashItemBackColor = System.Drawing.Color.Red
        Cs4.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Cs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cs4.ForeColor = System.Drawing.Color.Black
        Cs4.Shape = PureComponents.NicePanel.Shape.Round
        PS4.ContainerStyle = Cs4
        PH7.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH7.FillStyle = PureComponents.NicePanel.FillStyle.Soft
        PH7.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH7.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH7.FlashForeColor = System.Drawing.Color.White
        PH7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PH7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PH7.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PS4.FooterStyle = PH7
        PH8.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PH8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PH8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PH8.FillStyle = PureComponents.NicePanel.FillStyle.Light
        PH8.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PH8.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PH8.FlashForeColor = System.Drawing.Color.White
        PH8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PH8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PH8.Size = PureComponents.NicePanel.PanelHeaderSize.Medium
        PS4.HeaderStyle = PH8
        Me.NicePanel4.Style = PS4
        Me.NicePanel4.TabIndex = 244
        '
        'btnNewProd
        '
        Appearance33.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.btnNewProd.Appearance = Appearance33
        Me.btnNewProd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNewProd.Location = New System.Drawing.Point(343, 629)
        Me.btnNewProd.Name = "btnNewProd"
        Me.btnNewProd.Size = New System.Drawing.Size(96, 44)
        Me.btnNewProd.TabIndex = 245
        Me.btnNewProd.Text = "New"
        '
        'PCFK24_AddItem
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1014, 676)
        Me.Controls.Add(Me.btnNewProd)
        Me.Controls.Add(Me.NicePanel4)
        Me.Controls.Add(Me.NicePanel3)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFK24_AddItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEntDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPrazoEnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAlter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLinha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObsInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sKm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.NicePanel3.ResumeLayout(False)
        Me.NicePanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
