<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFPRO_Transacções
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 0)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type", 1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Client/Supplier", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 3)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Document", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("War", 5)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("In", 6)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Exit", 7)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stock", 8)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Value", 9)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 10)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Doc", 11)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFPRO_Transacções))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim ContainerImage3 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage5 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage6 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle3 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle3 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle6 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnFicha = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.sSoComStock = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lStocks = New System.Windows.Forms.GroupBox()
        Me.sMarMedia = New AxPOWEREDITLib.AxPowerEdit()
        Me.lMarMedia = New System.Windows.Forms.Label()
        Me.sCustoTot = New AxPOWEREDITLib.AxPowerEdit()
        Me.lCusto2 = New System.Windows.Forms.Label()
        Me.sBonus = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sArm = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCliName = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotal = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTotIva = New AxPOWEREDITLib.AxPowerEdit()
        Me.sLiquido = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCusto = New AxPOWEREDITLib.AxPowerEdit()
        Me.sTaxaIva = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sUn = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sMoeda = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVend = New AxPOWEREDITLib.AxPowerEdit()
        Me.sEncNum = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.sClient = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCambio = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDocDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDesct1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sUnit = New AxPOWEREDITLib.AxPowerEdit()
        Me.sQuant = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sDescr1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit()
        Me.lStockTp = New Infragistics.Win.Misc.UltraLabel()
        Me.lDocName = New Infragistics.Win.Misc.UltraLabel()
        Me.lTotCom = New System.Windows.Forms.Label()
        Me.lTotIva = New System.Windows.Forms.Label()
        Me.lTotSem = New System.Windows.Forms.Label()
        Me.lCusto1 = New System.Windows.Forms.Label()
        Me.lEncnum = New System.Windows.Forms.Label()
        Me.sIvaTp = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lTaxaIva = New System.Windows.Forms.Label()
        Me.lMoeda = New System.Windows.Forms.Label()
        Me.lArm = New System.Windows.Forms.Label()
        Me.lVend = New System.Windows.Forms.Label()
        Me.lDesct = New System.Windows.Forms.Label()
        Me.lUn = New System.Windows.Forms.Label()
        Me.lUnit = New System.Windows.Forms.Label()
        Me.lQuant = New System.Windows.Forms.Label()
        Me.sCabo = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lDocDt = New System.Windows.Forms.Label()
        Me.lDate = New System.Windows.Forms.Label()
        Me.lNumber = New System.Windows.Forms.Label()
        Me.lClient = New System.Windows.Forms.Label()
        Me.lDescr = New System.Windows.Forms.Label()
        Me.lProd = New System.Windows.Forms.Label()
        Me.sSoEntradas = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sMargemMedia = New AxPOWEREDITLib.AxPowerEdit()
        Me.miOrcam = New Infragistics.Win.Misc.UltraButton()
        Me.C1SizerLight2 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.NicePanel0 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSoComStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lStocks.SuspendLayout()
        CType(Me.sMarMedia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCustoTot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTotIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLiquido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDocDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDescr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCabo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSoEntradas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMargemMedia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel0.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.NicePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraGrid1
        '
        Me.UltraGrid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.UltraGrid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance1.TextHAlignAsString = "Right"
        UltraGridColumn1.CellAppearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 11
        UltraGridColumn1.Width = 60
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance2
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 35
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 80
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance3
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 80
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Width = 80
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance4
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Width = 30
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn7.CellAppearance = Appearance5
        UltraGridColumn7.DataType = GetType(Double)
        UltraGridColumn7.Format = "###,###,###"
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Width = 70
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn8.CellAppearance = Appearance6
        UltraGridColumn8.DataType = GetType(Double)
        UltraGridColumn8.Format = "###,###,###"
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Width = 70
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn9.CellAppearance = Appearance7
        UltraGridColumn9.DataType = GetType(Double)
        UltraGridColumn9.Format = ""
        UltraGridColumn9.Header.VisiblePosition = 9
        UltraGridColumn9.MaskInput = ""
        UltraGridColumn9.NullText = "0"
        UltraGridColumn9.Width = 80
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance8
        UltraGridColumn10.DataType = GetType(Double)
        UltraGridColumn10.Format = "###,###,##0.00"
        UltraGridColumn10.Header.VisiblePosition = 10
        UltraGridColumn10.MaskInput = ""
        UltraGridColumn10.Width = 80
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(320, 0)
        UltraGridColumn11.Width = 300
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn12.CellAppearance = Appearance9
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Width = 30
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid1.DisplayLayout.Override.NullText = ""
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.UltraGrid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid1.Location = New System.Drawing.Point(8, 48)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(896, 264)
        Me.UltraGrid1.TabIndex = 129
        '
        'btnFicha
        '
        Appearance14.Image = resources.GetObject("Appearance14.Image")
        Me.btnFicha.Appearance = Appearance14
        Me.btnFicha.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnFicha.Location = New System.Drawing.Point(72, 376)
        Me.btnFicha.Name = "btnFicha"
        Me.btnFicha.Size = New System.Drawing.Size(104, 44)
        Me.btnFicha.TabIndex = 138
        Me.btnFicha.Text = "Client"
        '
        'btnReturn
        '
        Appearance15.Image = resources.GetObject("Appearance15.Image")
        Me.btnReturn.Appearance = Appearance15
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(72, 472)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(104, 44)
        Me.btnReturn.TabIndex = 137
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseMnemonic = False
        '
        'btnNext
        '
        Appearance16.Image = resources.GetObject("Appearance16.Image")
        Appearance16.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance16
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(128, 520)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 136
        '
        'btnPrev
        '
        Appearance17.Image = resources.GetObject("Appearance17.Image")
        Appearance17.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance17
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(72, 520)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 135
        '
        'sSoComStock
        '
        Appearance10.ForeColor = System.Drawing.Color.Black
        Me.sSoComStock.Appearance = Appearance10
        Me.sSoComStock.BackColor = System.Drawing.Color.Transparent
        Me.sSoComStock.BackColorInternal = System.Drawing.Color.Transparent
        Me.sSoComStock.Location = New System.Drawing.Point(48, 584)
        Me.sSoComStock.Name = "sSoComStock"
        Me.sSoComStock.Size = New System.Drawing.Size(176, 16)
        Me.sSoComStock.TabIndex = 134
        Me.sSoComStock.Text = "Show Update Stocks Only"
        '
        'lStocks
        '
        Me.lStocks.Controls.Add(Me.sMarMedia)
        Me.lStocks.Controls.Add(Me.lMarMedia)
        Me.lStocks.Controls.Add(Me.sCustoTot)
        Me.lStocks.Controls.Add(Me.lCusto2)
        Me.lStocks.Controls.Add(Me.sBonus)
        Me.lStocks.Controls.Add(Me.Label2)
        Me.lStocks.Controls.Add(Me.sArm)
        Me.lStocks.Controls.Add(Me.sCliName)
        Me.lStocks.Controls.Add(Me.sTotal)
        Me.lStocks.Controls.Add(Me.sTotIva)
        Me.lStocks.Controls.Add(Me.sLiquido)
        Me.lStocks.Controls.Add(Me.sCusto)
        Me.lStocks.Controls.Add(Me.sTaxaIva)
        Me.lStocks.Controls.Add(Me.sUn)
        Me.lStocks.Controls.Add(Me.Label1)
        Me.lStocks.Controls.Add(Me.sMoeda)
        Me.lStocks.Controls.Add(Me.sVend)
        Me.lStocks.Controls.Add(Me.sEncNum)
        Me.lStocks.Controls.Add(Me.sNumber)
        Me.lStocks.Controls.Add(Me.sClient)
        Me.lStocks.Controls.Add(Me.sCambio)
        Me.lStocks.Controls.Add(Me.sDocDate)
        Me.lStocks.Controls.Add(Me.sDate)
        Me.lStocks.Controls.Add(Me.sDesct4)
        Me.lStocks.Controls.Add(Me.sDesct3)
        Me.lStocks.Controls.Add(Me.sDesct2)
        Me.lStocks.Controls.Add(Me.sDesct1)
        Me.lStocks.Controls.Add(Me.sUnit)
        Me.lStocks.Controls.Add(Me.sQuant)
        Me.lStocks.Controls.Add(Me.sDescr4)
        Me.lStocks.Controls.Add(Me.sDescr3)
        Me.lStocks.Controls.Add(Me.sDescr2)
        Me.lStocks.Controls.Add(Me.sDescr1)
        Me.lStocks.Controls.Add(Me.sProduct)
        Me.lStocks.Controls.Add(Me.lStockTp)
        Me.lStocks.Controls.Add(Me.lDocName)
        Me.lStocks.Controls.Add(Me.lTotCom)
        Me.lStocks.Controls.Add(Me.lTotIva)
        Me.lStocks.Controls.Add(Me.lTotSem)
        Me.lStocks.Controls.Add(Me.lCusto1)
        Me.lStocks.Controls.Add(Me.lEncnum)
        Me.lStocks.Controls.Add(Me.sIvaTp)
        Me.lStocks.Controls.Add(Me.lTaxaIva)
        Me.lStocks.Controls.Add(Me.lMoeda)
        Me.lStocks.Controls.Add(Me.lArm)
        Me.lStocks.Controls.Add(Me.lVend)
        Me.lStocks.Controls.Add(Me.lDesct)
        Me.lStocks.Controls.Add(Me.lUn)
        Me.lStocks.Controls.Add(Me.lUnit)
        Me.lStocks.Controls.Add(Me.lQuant)
        Me.lStocks.Controls.Add(Me.sCabo)
        Me.lStocks.Controls.Add(Me.lDocDt)
        Me.lStocks.Controls.Add(Me.lDate)
        Me.lStocks.Controls.Add(Me.lNumber)
        Me.lStocks.Controls.Add(Me.lClient)
        Me.lStocks.Controls.Add(Me.lDescr)
        Me.lStocks.Controls.Add(Me.lProd)
        Me.lStocks.Location = New System.Drawing.Point(8, 48)
        Me.lStocks.Name = "lStocks"
        Me.lStocks.Size = New System.Drawing.Size(896, 280)
        Me.lStocks.TabIndex = 139
        Me.lStocks.TabStop = False
        '
        'sMarMedia
        '
        Me.sMarMedia.Location = New System.Drawing.Point(800, 168)
        Me.sMarMedia.Name = "sMarMedia"
        Me.sMarMedia.OcxState = CType(resources.GetObject("sMarMedia.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMarMedia.Size = New System.Drawing.Size(88, 22)
        Me.sMarMedia.TabIndex = 184
        '
        'lMarMedia
        '
        Me.lMarMedia.Location = New System.Drawing.Point(688, 168)
        Me.lMarMedia.Name = "lMarMedia"
        Me.lMarMedia.Size = New System.Drawing.Size(104, 21)
        Me.lMarMedia.TabIndex = 183
        Me.lMarMedia.Text = "Profit Margin"
        '
        'sCustoTot
        '
        Me.sCustoTot.Location = New System.Drawing.Point(800, 144)
        Me.sCustoTot.Name = "sCustoTot"
        Me.sCustoTot.OcxState = CType(resources.GetObject("sCustoTot.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCustoTot.Size = New System.Drawing.Size(88, 22)
        Me.sCustoTot.TabIndex = 182
        '
        'lCusto2
        '
        Me.lCusto2.Location = New System.Drawing.Point(688, 144)
        Me.lCusto2.Name = "lCusto2"
        Me.lCusto2.Size = New System.Drawing.Size(104, 21)
        Me.lCusto2.TabIndex = 181
        Me.lCusto2.Text = "Total Cost"
        '
        'sBonus
        '
        Me.sBonus.Location = New System.Drawing.Point(504, 232)
        Me.sBonus.Name = "sBonus"
        Me.sBonus.OcxState = CType(resources.GetObject("sBonus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sBonus.Size = New System.Drawing.Size(64, 22)
        Me.sBonus.TabIndex = 180
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(392, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 22)
        Me.Label2.TabIndex = 179
        Me.Label2.Text = "Bonus"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sArm
        '
        Me.sArm.Location = New System.Drawing.Point(504, 160)
        Me.sArm.Name = "sArm"
        Me.sArm.OcxState = CType(resources.GetObject("sArm.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sArm.Size = New System.Drawing.Size(32, 22)
        Me.sArm.TabIndex = 178
        '
        'sCliName
        '
        Me.sCliName.Location = New System.Drawing.Point(504, 64)
        Me.sCliName.Name = "sCliName"
        Me.sCliName.OcxState = CType(resources.GetObject("sCliName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCliName.Size = New System.Drawing.Size(296, 22)
        Me.sCliName.TabIndex = 177
        '
        'sTotal
        '
        Me.sTotal.Location = New System.Drawing.Point(800, 248)
        Me.sTotal.Name = "sTotal"
        Me.sTotal.OcxState = CType(resources.GetObject("sTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotal.Size = New System.Drawing.Size(88, 22)
        Me.sTotal.TabIndex = 176
        '
        'sTotIva
        '
        Me.sTotIva.Location = New System.Drawing.Point(800, 224)
        Me.sTotIva.Name = "sTotIva"
        Me.sTotIva.OcxState = CType(resources.GetObject("sTotIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTotIva.Size = New System.Drawing.Size(88, 22)
        Me.sTotIva.TabIndex = 175
        '
        'sLiquido
        '
        Me.sLiquido.Location = New System.Drawing.Point(800, 200)
        Me.sLiquido.Name = "sLiquido"
        Me.sLiquido.OcxState = CType(resources.GetObject("sLiquido.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLiquido.Size = New System.Drawing.Size(88, 22)
        Me.sLiquido.TabIndex = 174
        '
        'sCusto
        '
        Me.sCusto.Location = New System.Drawing.Point(800, 120)
        Me.sCusto.Name = "sCusto"
        Me.sCusto.OcxState = CType(resources.GetObject("sCusto.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCusto.Size = New System.Drawing.Size(88, 22)
        Me.sCusto.TabIndex = 173
        '
        'sTaxaIva
        '
        Me.sTaxaIva.DataSource = Nothing
        Me.sTaxaIva.Location = New System.Drawing.Point(504, 184)
        Me.sTaxaIva.Name = "sTaxaIva"
        Me.sTaxaIva.OcxState = CType(resources.GetObject("sTaxaIva.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTaxaIva.Size = New System.Drawing.Size(64, 21)
        Me.sTaxaIva.TabIndex = 172
        '
        'sUn
        '
        Me.sUn.Location = New System.Drawing.Point(328, 176)
        Me.sUn.Name = "sUn"
        Me.sUn.OcxState = CType(resources.GetObject("sUn.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUn.Size = New System.Drawing.Size(48, 22)
        Me.sUn.TabIndex = 170
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(218, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 22)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Exchange Rate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMoeda
        '
        Me.sMoeda.Location = New System.Drawing.Point(96, 248)
        Me.sMoeda.Name = "sMoeda"
        Me.sMoeda.OcxState = CType(resources.GetObject("sMoeda.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMoeda.Size = New System.Drawing.Size(64, 22)
        Me.sMoeda.TabIndex = 168
        '
        'sVend
        '
        Me.sVend.Location = New System.Drawing.Point(504, 136)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(56, 22)
        Me.sVend.TabIndex = 167
        '
        'sEncNum
        '
        Me.sEncNum.Location = New System.Drawing.Point(504, 208)
        Me.sEncNum.Name = "sEncNum"
        Me.sEncNum.OcxState = CType(resources.GetObject("sEncNum.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sEncNum.Size = New System.Drawing.Size(96, 22)
        Me.sEncNum.TabIndex = 166
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(504, 16)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(72, 22)
        Me.sNumber.TabIndex = 165
        '
        'sClient
        '
        Me.sClient.Location = New System.Drawing.Point(504, 40)
        Me.sClient.Name = "sClient"
        Me.sClient.OcxState = CType(resources.GetObject("sClient.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClient.Size = New System.Drawing.Size(72, 22)
        Me.sClient.TabIndex = 164
        '
        'sCambio
        '
        Me.sCambio.Location = New System.Drawing.Point(288, 248)
        Me.sCambio.Name = "sCambio"
        Me.sCambio.OcxState = CType(resources.GetObject("sCambio.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCambio.Size = New System.Drawing.Size(88, 22)
        Me.sCambio.TabIndex = 163
        '
        'sDocDate
        '
        Me.sDocDate.Location = New System.Drawing.Point(504, 112)
        Me.sDocDate.Name = "sDocDate"
        Me.sDocDate.OcxState = CType(resources.GetObject("sDocDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDocDate.Size = New System.Drawing.Size(88, 22)
        Me.sDocDate.TabIndex = 161
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(504, 88)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 160
        '
        'sDesct4
        '
        Me.sDesct4.Location = New System.Drawing.Point(312, 224)
        Me.sDesct4.Name = "sDesct4"
        Me.sDesct4.OcxState = CType(resources.GetObject("sDesct4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct4.Size = New System.Drawing.Size(64, 22)
        Me.sDesct4.TabIndex = 159
        '
        'sDesct3
        '
        Me.sDesct3.Location = New System.Drawing.Point(240, 224)
        Me.sDesct3.Name = "sDesct3"
        Me.sDesct3.OcxState = CType(resources.GetObject("sDesct3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct3.Size = New System.Drawing.Size(64, 22)
        Me.sDesct3.TabIndex = 158
        '
        'sDesct2
        '
        Me.sDesct2.Location = New System.Drawing.Point(168, 224)
        Me.sDesct2.Name = "sDesct2"
        Me.sDesct2.OcxState = CType(resources.GetObject("sDesct2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct2.Size = New System.Drawing.Size(64, 22)
        Me.sDesct2.TabIndex = 157
        '
        'sDesct1
        '
        Me.sDesct1.Location = New System.Drawing.Point(96, 224)
        Me.sDesct1.Name = "sDesct1"
        Me.sDesct1.OcxState = CType(resources.GetObject("sDesct1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDesct1.Size = New System.Drawing.Size(64, 22)
        Me.sDesct1.TabIndex = 156
        '
        'sUnit
        '
        Me.sUnit.Location = New System.Drawing.Point(96, 200)
        Me.sUnit.Name = "sUnit"
        Me.sUnit.OcxState = CType(resources.GetObject("sUnit.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sUnit.Size = New System.Drawing.Size(88, 22)
        Me.sUnit.TabIndex = 155
        '
        'sQuant
        '
        Me.sQuant.Location = New System.Drawing.Point(96, 176)
        Me.sQuant.Name = "sQuant"
        Me.sQuant.OcxState = CType(resources.GetObject("sQuant.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sQuant.Size = New System.Drawing.Size(88, 22)
        Me.sQuant.TabIndex = 154
        '
        'sDescr4
        '
        Me.sDescr4.Location = New System.Drawing.Point(96, 152)
        Me.sDescr4.Name = "sDescr4"
        Me.sDescr4.OcxState = CType(resources.GetObject("sDescr4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr4.Size = New System.Drawing.Size(280, 22)
        Me.sDescr4.TabIndex = 153
        '
        'sDescr3
        '
        Me.sDescr3.Location = New System.Drawing.Point(96, 128)
        Me.sDescr3.Name = "sDescr3"
        Me.sDescr3.OcxState = CType(resources.GetObject("sDescr3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr3.Size = New System.Drawing.Size(280, 22)
        Me.sDescr3.TabIndex = 152
        '
        'sDescr2
        '
        Me.sDescr2.Location = New System.Drawing.Point(96, 104)
        Me.sDescr2.Name = "sDescr2"
        Me.sDescr2.OcxState = CType(resources.GetObject("sDescr2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr2.Size = New System.Drawing.Size(280, 22)
        Me.sDescr2.TabIndex = 151
        '
        'sDescr1
        '
        Me.sDescr1.Location = New System.Drawing.Point(96, 80)
        Me.sDescr1.Name = "sDescr1"
        Me.sDescr1.OcxState = CType(resources.GetObject("sDescr1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDescr1.Size = New System.Drawing.Size(280, 22)
        Me.sDescr1.TabIndex = 150
        '
        'sProduct
        '
        Me.sProduct.Location = New System.Drawing.Point(96, 56)
        Me.sProduct.Name = "sProduct"
        Me.sProduct.OcxState = CType(resources.GetObject("sProduct.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sProduct.Size = New System.Drawing.Size(104, 22)
        Me.sProduct.TabIndex = 149
        '
        'lStockTp
        '
        Appearance11.BackColor = System.Drawing.Color.Yellow
        Appearance11.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.ForeColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lStockTp.Appearance = Appearance11
        Me.lStockTp.BackColorInternal = System.Drawing.Color.Silver
        Me.lStockTp.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lStockTp.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lStockTp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStockTp.ImageSize = New System.Drawing.Size(32, 32)
        Me.lStockTp.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lStockTp.Location = New System.Drawing.Point(608, 16)
        Me.lStockTp.Name = "lStockTp"
        Me.lStockTp.Size = New System.Drawing.Size(280, 32)
        Me.lStockTp.TabIndex = 148
        Me.lStockTp.Text = "Update Stocks"
        '
        'lDocName
        '
        Appearance12.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance12.BackColor2 = System.Drawing.Color.Silver
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.ForeColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lDocName.Appearance = Appearance12
        Me.lDocName.BackColorInternal = System.Drawing.Color.Silver
        Me.lDocName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.lDocName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lDocName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDocName.ImageSize = New System.Drawing.Size(32, 32)
        Me.lDocName.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.lDocName.Location = New System.Drawing.Point(8, 8)
        Me.lDocName.Name = "lDocName"
        Me.lDocName.Size = New System.Drawing.Size(368, 40)
        Me.lDocName.TabIndex = 147
        Me.lDocName.Text = "Client Invoice"
        '
        'lTotCom
        '
        Me.lTotCom.Location = New System.Drawing.Point(688, 248)
        Me.lTotCom.Name = "lTotCom"
        Me.lTotCom.Size = New System.Drawing.Size(104, 21)
        Me.lTotCom.TabIndex = 144
        Me.lTotCom.Text = "Total with Tax"
        '
        'lTotIva
        '
        Me.lTotIva.Location = New System.Drawing.Point(688, 224)
        Me.lTotIva.Name = "lTotIva"
        Me.lTotIva.Size = New System.Drawing.Size(104, 21)
        Me.lTotIva.TabIndex = 142
        Me.lTotIva.Text = "Tax Total"
        '
        'lTotSem
        '
        Me.lTotSem.Location = New System.Drawing.Point(688, 200)
        Me.lTotSem.Name = "lTotSem"
        Me.lTotSem.Size = New System.Drawing.Size(104, 21)
        Me.lTotSem.TabIndex = 141
        Me.lTotSem.Text = "Total w/o Tax"
        '
        'lCusto1
        '
        Me.lCusto1.Location = New System.Drawing.Point(688, 120)
        Me.lCusto1.Name = "lCusto1"
        Me.lCusto1.Size = New System.Drawing.Size(104, 21)
        Me.lCusto1.TabIndex = 136
        Me.lCusto1.Text = "Associated Costs"
        '
        'lEncnum
        '
        Me.lEncnum.Location = New System.Drawing.Point(392, 208)
        Me.lEncnum.Name = "lEncnum"
        Me.lEncnum.Size = New System.Drawing.Size(112, 21)
        Me.lEncnum.TabIndex = 134
        Me.lEncnum.Text = "Order Number"
        Me.lEncnum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sIvaTp
        '
        Me.sIvaTp.BackColor = System.Drawing.Color.Transparent
        Me.sIvaTp.BackColorInternal = System.Drawing.Color.Transparent
        Me.sIvaTp.Location = New System.Drawing.Point(504, 260)
        Me.sIvaTp.Name = "sIvaTp"
        Me.sIvaTp.Size = New System.Drawing.Size(178, 24)
        Me.sIvaTp.TabIndex = 133
        Me.sIvaTp.Text = "VAT included on price"
        '
        'lTaxaIva
        '
        Me.lTaxaIva.Location = New System.Drawing.Point(392, 184)
        Me.lTaxaIva.Name = "lTaxaIva"
        Me.lTaxaIva.Size = New System.Drawing.Size(112, 21)
        Me.lTaxaIva.TabIndex = 132
        Me.lTaxaIva.Text = "Tax Rate"
        Me.lTaxaIva.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lMoeda
        '
        Me.lMoeda.Location = New System.Drawing.Point(16, 248)
        Me.lMoeda.Name = "lMoeda"
        Me.lMoeda.Size = New System.Drawing.Size(80, 22)
        Me.lMoeda.TabIndex = 127
        Me.lMoeda.Text = "Currency"
        Me.lMoeda.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lArm
        '
        Me.lArm.Location = New System.Drawing.Point(392, 160)
        Me.lArm.Name = "lArm"
        Me.lArm.Size = New System.Drawing.Size(112, 21)
        Me.lArm.TabIndex = 125
        Me.lArm.Text = "Warehouse"
        Me.lArm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lVend
        '
        Me.lVend.Location = New System.Drawing.Point(392, 136)
        Me.lVend.Name = "lVend"
        Me.lVend.Size = New System.Drawing.Size(112, 21)
        Me.lVend.TabIndex = 124
        Me.lVend.Text = "Salesperson"
        Me.lVend.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDesct
        '
        Me.lDesct.Location = New System.Drawing.Point(16, 224)
        Me.lDesct.Name = "lDesct"
        Me.lDesct.Size = New System.Drawing.Size(80, 22)
        Me.lDesct.TabIndex = 123
        Me.lDesct.Text = "Discounts"
        Me.lDesct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lUn
        '
        Me.lUn.Location = New System.Drawing.Point(264, 176)
        Me.lUn.Name = "lUn"
        Me.lUn.Size = New System.Drawing.Size(64, 22)
        Me.lUn.TabIndex = 118
        Me.lUn.Text = "Units"
        Me.lUn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lUnit
        '
        Me.lUnit.Location = New System.Drawing.Point(16, 200)
        Me.lUnit.Name = "lUnit"
        Me.lUnit.Size = New System.Drawing.Size(80, 22)
        Me.lUnit.TabIndex = 116
        Me.lUnit.Text = "Unit Price"
        Me.lUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lQuant
        '
        Me.lQuant.Location = New System.Drawing.Point(16, 176)
        Me.lQuant.Name = "lQuant"
        Me.lQuant.Size = New System.Drawing.Size(80, 22)
        Me.lQuant.TabIndex = 39
        Me.lQuant.Text = "Quantity"
        Me.lQuant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCabo
        '
        Me.sCabo.BackColor = System.Drawing.Color.Transparent
        Me.sCabo.BackColorInternal = System.Drawing.Color.Transparent
        Me.sCabo.Location = New System.Drawing.Point(728, 88)
        Me.sCabo.Name = "sCabo"
        Me.sCabo.Size = New System.Drawing.Size(160, 24)
        Me.sCabo.TabIndex = 38
        Me.sCabo.Text = "This Product is a Cable"
        '
        'lDocDt
        '
        Me.lDocDt.Location = New System.Drawing.Point(392, 112)
        Me.lDocDt.Name = "lDocDt"
        Me.lDocDt.Size = New System.Drawing.Size(112, 21)
        Me.lDocDt.TabIndex = 34
        Me.lDocDt.Text = "Document Date"
        Me.lDocDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDate
        '
        Me.lDate.Location = New System.Drawing.Point(392, 88)
        Me.lDate.Name = "lDate"
        Me.lDate.Size = New System.Drawing.Size(112, 21)
        Me.lDate.TabIndex = 33
        Me.lDate.Text = "Date"
        Me.lDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lNumber
        '
        Me.lNumber.Location = New System.Drawing.Point(392, 16)
        Me.lNumber.Name = "lNumber"
        Me.lNumber.Size = New System.Drawing.Size(112, 21)
        Me.lNumber.TabIndex = 32
        Me.lNumber.Text = "Document"
        Me.lNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lClient
        '
        Me.lClient.Location = New System.Drawing.Point(392, 40)
        Me.lClient.Name = "lClient"
        Me.lClient.Size = New System.Drawing.Size(112, 21)
        Me.lClient.TabIndex = 30
        Me.lClient.Text = "Client"
        Me.lClient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lDescr
        '
        Me.lDescr.Location = New System.Drawing.Point(16, 80)
        Me.lDescr.Name = "lDescr"
        Me.lDescr.Size = New System.Drawing.Size(80, 22)
        Me.lDescr.TabIndex = 29
        Me.lDescr.Text = "Description"
        Me.lDescr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lProd
        '
        Me.lProd.Location = New System.Drawing.Point(16, 56)
        Me.lProd.Name = "lProd"
        Me.lProd.Size = New System.Drawing.Size(80, 22)
        Me.lProd.TabIndex = 28
        Me.lProd.Text = "Product"
        Me.lProd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sSoEntradas
        '
        Appearance13.ForeColor = System.Drawing.Color.Black
        Me.sSoEntradas.Appearance = Appearance13
        Me.sSoEntradas.BackColor = System.Drawing.Color.Transparent
        Me.sSoEntradas.BackColorInternal = System.Drawing.Color.Transparent
        Me.sSoEntradas.Location = New System.Drawing.Point(48, 608)
        Me.sSoEntradas.Name = "sSoEntradas"
        Me.sSoEntradas.Size = New System.Drawing.Size(128, 16)
        Me.sSoEntradas.TabIndex = 147
        Me.sSoEntradas.Text = "Show Inputs only"
        '
        'sMargemMedia
        '
        Me.sMargemMedia.Location = New System.Drawing.Point(816, 8)
        Me.sMargemMedia.Name = "sMargemMedia"
        Me.sMargemMedia.OcxState = CType(resources.GetObject("sMargemMedia.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMargemMedia.Size = New System.Drawing.Size(80, 22)
        Me.sMargemMedia.TabIndex = 175
        '
        'miOrcam
        '
        Appearance20.Image = resources.GetObject("Appearance20.Image")
        Me.miOrcam.Appearance = Appearance20
        Me.miOrcam.ImageSize = New System.Drawing.Size(32, 32)
        Me.miOrcam.Location = New System.Drawing.Point(72, 424)
        Me.miOrcam.Name = "miOrcam"
        Me.miOrcam.Size = New System.Drawing.Size(104, 44)
        Me.miOrcam.TabIndex = 176
        Me.miOrcam.Text = "Quotations"
        '
        'NicePanel0
        '
        Me.NicePanel0.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel0.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.NicePanel0.ContainerImage = ContainerImage1
        Me.NicePanel0.ContextMenuButton = False
        Me.NicePanel0.Controls.Add(Me.UltraGrid1)
        Me.NicePanel0.Controls.Add(Me.sMargemMedia)
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.NicePanel0.FooterImage = HeaderImage1
        Me.NicePanel0.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel0.FooterVisible = False
        Me.NicePanel0.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Documents
        HeaderImage2.Image = CType(resources.GetObject("HeaderImage2.Image"), System.Drawing.Image)
        Me.NicePanel0.HeaderImage = HeaderImage2
        Me.NicePanel0.HeaderText = "List of Transactions"
        Me.NicePanel0.IsExpanded = True
        Me.NicePanel0.Location = New System.Drawing.Point(256, 8)
        Me.NicePanel0.Name = "NicePanel0"
        Me.NicePanel0.OriginalFooterVisible = False
        Me.NicePanel0.OriginalHeight = 0
        Me.NicePanel0.Resizable = False
        Me.NicePanel0.Size = New System.Drawing.Size(912, 320)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel0.Style = PanelStyle1
        Me.NicePanel0.TabIndex = 178
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.lStocks)
        HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.Documents
        HeaderImage4.Image = CType(resources.GetObject("HeaderImage4.Image"), System.Drawing.Image)
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Transaction"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(256, 336)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(912, 336)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 179
        '
        'NicePanel2
        '
        Me.NicePanel2.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel2.CollapseButton = False
        ContainerImage3.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage3.Image = Nothing
        ContainerImage3.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage3.Transparency = 50
        Me.NicePanel2.ContainerImage = ContainerImage3
        Me.NicePanel2.ContextMenuButton = False
        Me.NicePanel2.Controls.Add(Me.btnFicha)
        Me.NicePanel2.Controls.Add(Me.miOrcam)
        Me.NicePanel2.Controls.Add(Me.sSoEntradas)
        Me.NicePanel2.Controls.Add(Me.sSoComStock)
        Me.NicePanel2.Controls.Add(Me.btnReturn)
        Me.NicePanel2.Controls.Add(Me.btnNext)
        Me.NicePanel2.Controls.Add(Me.btnPrev)
        HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage5.Image = Nothing
        Me.NicePanel2.FooterImage = HeaderImage5
        Me.NicePanel2.FooterText = "PCFPRO_Transacções"
        Me.NicePanel2.ForeColor = System.Drawing.Color.Black
        HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.Information
        HeaderImage6.Image = Nothing
        Me.NicePanel2.HeaderImage = HeaderImage6
        Me.NicePanel2.HeaderText = "Summary"
        Me.NicePanel2.IsExpanded = True
        Me.NicePanel2.Location = New System.Drawing.Point(8, 8)
        Me.NicePanel2.Name = "NicePanel2"
        Me.NicePanel2.OriginalFooterVisible = True
        Me.NicePanel2.OriginalHeight = 0
        Me.NicePanel2.Resizable = False
        Me.NicePanel2.Size = New System.Drawing.Size(240, 664)
        ContainerStyle3.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle3.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle3.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle3.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle3.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle3.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle3.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle3.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle3.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle3.ForeColor = System.Drawing.Color.Black
        ContainerStyle3.Shape = PureComponents.NicePanel.Shape.Rounded
        PanelStyle3.ContainerStyle = ContainerStyle3
        PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle3.FooterStyle = PanelHeaderStyle5
        PanelHeaderStyle6.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle6.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle6.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle6.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle6.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle6.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle6.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle6.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle6.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle3.HeaderStyle = PanelHeaderStyle6
        Me.NicePanel2.Style = PanelStyle3
        Me.NicePanel2.TabIndex = 180
        '
        'PCFPRO_Transacções
        '
        Me.C1SizerLight2.SetAutoResize(Me, True)
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1174, 676)
        Me.Controls.Add(Me.NicePanel2)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.NicePanel0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PCFPRO_Transacções"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSoComStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lStocks.ResumeLayout(False)
        CType(Me.sMarMedia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCustoTot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sBonus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCliName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTotIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLiquido, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCusto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTaxaIva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMoeda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sEncNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCambio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDocDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDesct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sQuant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDescr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sIvaTp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCabo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSoEntradas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMargemMedia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel0.ResumeLayout(False)
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnFicha As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sSoComStock As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sIvaTp As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sCabo As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents sSoEntradas As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lTotCom As System.Windows.Forms.Label
    Friend WithEvents lTotIva As System.Windows.Forms.Label
    Friend WithEvents lTotSem As System.Windows.Forms.Label
    Friend WithEvents lEncnum As System.Windows.Forms.Label
    Friend WithEvents lTaxaIva As System.Windows.Forms.Label
    Friend WithEvents lMoeda As System.Windows.Forms.Label
    Friend WithEvents lArm As System.Windows.Forms.Label
    Friend WithEvents lVend As System.Windows.Forms.Label
    Friend WithEvents lDesct As System.Windows.Forms.Label
    Friend WithEvents lUn As System.Windows.Forms.Label
    Friend WithEvents lUnit As System.Windows.Forms.Label
    Friend WithEvents lQuant As System.Windows.Forms.Label
    Friend WithEvents lDocDt As System.Windows.Forms.Label
    Friend WithEvents lDate As System.Windows.Forms.Label
    Friend WithEvents lNumber As System.Windows.Forms.Label
    Friend WithEvents lClient As System.Windows.Forms.Label
    Friend WithEvents lDescr As System.Windows.Forms.Label
    Friend WithEvents lProd As System.Windows.Forms.Label
    Friend WithEvents lStocks As System.Windows.Forms.GroupBox
    Friend WithEvents lDocName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lStockTp As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDescr3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sQuant As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sUnit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct4 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDesct1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCambio As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sClient As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncNum As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVend As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sMoeda As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sUn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTaxaIva As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sCusto As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLiquido As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTotIva As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sTotal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sArm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCliName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDocDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBonus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lCusto1 As System.Windows.Forms.Label
    Friend WithEvents sCustoTot As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lCusto2 As System.Windows.Forms.Label
    Friend WithEvents sMargemMedia As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lMarMedia As System.Windows.Forms.Label
    Friend WithEvents sMarMedia As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents miOrcam As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C1SizerLight2 As C1.Win.C1Sizer.C1SizerLight
    Friend WithEvents NicePanel0 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    Friend WithEvents C1SizerLight1 As C1.Win.C1Sizer.C1SizerLight
End Class
