<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_PRO_Imprime_Stocks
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_PRO_Imprime_Stocks))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.sSumario = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.sFamTo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sFamFrom = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sLim = New AxPOWEREDITLib.AxPowerEdit()
        Me.sMapType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sSelType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.sPrice = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sFam = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.sExclude = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.sArm = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblFase = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sSumario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sLim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReturn
        '
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.btnReturn.Appearance = Appearance3
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(56, 320)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 272)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print"
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraProgressBar1.Location = New System.Drawing.Point(280, 432)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(400, 24)
        Me.UltraProgressBar1.TabIndex = 216
        Me.UltraProgressBar1.Text = "[Formatted]"
        Me.UltraProgressBar1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(224, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(472, 344)
        Me.TabControl1.TabIndex = 227
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.sFamTo)
        Me.TabPage1.Controls.Add(Me.sFamFrom)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.sFam)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(464, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Critério de Selecção"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sSumario)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 37)
        Me.GroupBox4.TabIndex = 248
        Me.GroupBox4.TabStop = False
        '
        'sSumario
        '
        Me.sSumario.Location = New System.Drawing.Point(20, 8)
        Me.sSumario.Name = "sSumario"
        Me.sSumario.Size = New System.Drawing.Size(140, 24)
        Me.sSumario.TabIndex = 4
        Me.sSumario.Text = "Information"
        '
        'sFamTo
        '
        Me.sFamTo.CausesValidation = False
        Me.sFamTo.DataSource = Nothing
        Me.sFamTo.Location = New System.Drawing.Point(192, 72)
        Me.sFamTo.Name = "sFamTo"
        Me.sFamTo.OcxState = CType(resources.GetObject("sFamTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamTo.Size = New System.Drawing.Size(88, 21)
        Me.sFamTo.TabIndex = 247
        '
        'sFamFrom
        '
        Me.sFamFrom.CausesValidation = False
        Me.sFamFrom.DataSource = Nothing
        Me.sFamFrom.Location = New System.Drawing.Point(64, 72)
        Me.sFamFrom.Name = "sFamFrom"
        Me.sFamFrom.OcxState = CType(resources.GetObject("sFamFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamFrom.Size = New System.Drawing.Size(88, 21)
        Me.sFamFrom.TabIndex = 246
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sLim)
        Me.GroupBox3.Controls.Add(Me.sMapType)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 88)
        Me.GroupBox3.TabIndex = 236
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Map Type"
        '
        'sLim
        '
        Me.sLim.Location = New System.Drawing.Point(368, 56)
        Me.sLim.Name = "sLim"
        Me.sLim.OcxState = CType(resources.GetObject("sLim.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLim.Size = New System.Drawing.Size(52, 22)
        Me.sLim.TabIndex = 247
        '
        'sMapType
        '
        Me.sMapType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "Todos os Produtos"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Só Produtos com Stock"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Stock menor que zero"
        ValueListItem4.DataValue = "ValueListItem3"
        ValueListItem4.DisplayText = "Abaixo do Ponto de Encomenda"
        ValueListItem5.DataValue = "ValueListItem4"
        ValueListItem5.DisplayText = "Abaixo do Stock Minímo"
        ValueListItem6.DataValue = "ValueListItem5"
        ValueListItem6.DisplayText = "Controlo de Preços"
        Me.sMapType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.sMapType.ItemSpacingHorizontal = 20
        Me.sMapType.ItemSpacingVertical = 4
        Me.sMapType.Location = New System.Drawing.Point(16, 24)
        Me.sMapType.Name = "sMapType"
        Me.sMapType.Size = New System.Drawing.Size(344, 56)
        Me.sMapType.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(160, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 21)
        Me.Label4.TabIndex = 234
        Me.Label4.Text = "to"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 21)
        Me.Label3.TabIndex = 232
        Me.Label3.Text = "From"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sSelType)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 48)
        Me.GroupBox2.TabIndex = 231
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Selecção"
        '
        'sSelType
        '
        Me.sSelType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem7.DataValue = "ValueListItem0"
        ValueListItem7.DisplayText = "All as Famílias"
        ValueListItem8.DataValue = "ValueListItem1"
        ValueListItem8.DisplayText = "Desde / until"
        ValueListItem9.DataValue = "ValueListItem2"
        ValueListItem9.DisplayText = "Grupo de Famílias"
        Me.sSelType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9})
        Me.sSelType.ItemSpacingHorizontal = 20
        Me.sSelType.ItemSpacingVertical = 4
        Me.sSelType.Location = New System.Drawing.Point(48, 24)
        Me.sSelType.Name = "sSelType"
        Me.sSelType.Size = New System.Drawing.Size(352, 16)
        Me.sSelType.TabIndex = 231
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sPrice)
        Me.GroupBox1.Location = New System.Drawing.Point(312, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 144)
        Me.GroupBox1.TabIndex = 229
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Basear o PVP no Preço"
        '
        'sPrice
        '
        Me.sPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem10.DataValue = "Default Item"
        ValueListItem10.DisplayText = "Price 1"
        ValueListItem11.DataValue = "ValueListItem1"
        ValueListItem11.DisplayText = "Price 2"
        ValueListItem12.DataValue = "ValueListItem2"
        ValueListItem12.DisplayText = "Price 3"
        ValueListItem13.DataValue = "ValueListItem3"
        ValueListItem13.DisplayText = "Price 4"
        ValueListItem14.DataValue = "ValueListItem4"
        ValueListItem14.DisplayText = "Price 5"
        ValueListItem15.DataValue = "ValueListItem5"
        ValueListItem15.DisplayText = "Price 6"
        Me.sPrice.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15})
        Me.sPrice.ItemSpacingHorizontal = 20
        Me.sPrice.ItemSpacingVertical = 4
        Me.sPrice.Location = New System.Drawing.Point(24, 24)
        Me.sPrice.Name = "sPrice"
        Me.sPrice.Size = New System.Drawing.Size(96, 112)
        Me.sPrice.TabIndex = 0
        '
        'sFam
        '
        Me.sFam.AcceptsReturn = True
        Me.sFam.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sFam.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sFam.Location = New System.Drawing.Point(16, 128)
        Me.sFam.Multiline = True
        Me.sFam.Name = "sFam"
        Me.sFam.Size = New System.Drawing.Size(280, 48)
        Me.sFam.TabIndex = 228
        Me.sFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 21)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "Lista apenas as seguintes Famílias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.sExclude)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(464, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Exclusões"
        Me.TabPage2.Visible = False
        '
        'sExclude
        '
        Me.sExclude.AcceptsReturn = True
        Me.sExclude.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sExclude.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sExclude.Location = New System.Drawing.Point(48, 56)
        Me.sExclude.Multiline = True
        Me.sExclude.Name = "sExclude"
        Me.sExclude.Size = New System.Drawing.Size(312, 64)
        Me.sExclude.TabIndex = 223
        Me.sExclude.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(48, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 16)
        Me.Label2.TabIndex = 224
        Me.Label2.Text = "Excluir as seguintes Familiías"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.sArm)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.sMapName)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(464, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Formato"
        '
        'sArm
        '
        Me.sArm.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem16.DataValue = "Default Item"
        ValueListItem16.DisplayText = "Todos os Warehouses"
        ValueListItem17.DataValue = "ValueListItem1"
        ValueListItem17.DisplayText = "Armazém A"
        ValueListItem18.DataValue = "ValueListItem2"
        ValueListItem18.DisplayText = "Armazém B"
        ValueListItem19.DataValue = "ValueListItem3"
        ValueListItem19.DisplayText = "Armazém C"
        ValueListItem20.DataValue = "ValueListItem4"
        ValueListItem20.DisplayText = "Armazém D"
        ValueListItem21.DataValue = "ValueListItem5"
        ValueListItem21.DisplayText = "Armazém E"
        ValueListItem22.DataValue = "ValueListItem6"
        ValueListItem22.DisplayText = "Armazém F"
        ValueListItem23.DataValue = "ValueListItem7"
        ValueListItem23.DisplayText = "Armazém G"
        ValueListItem24.DataValue = "ValueListItem8"
        ValueListItem24.DisplayText = "Armazém H"
        ValueListItem25.DataValue = "ValueListItem9"
        ValueListItem25.DisplayText = "Armazém I"
        ValueListItem26.DataValue = "ValueListItem10"
        ValueListItem26.DisplayText = "Armazém J"
        Me.sArm.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26})
        Me.sArm.ItemSpacingHorizontal = 20
        Me.sArm.ItemSpacingVertical = 4
        Me.sArm.Location = New System.Drawing.Point(112, 120)
        Me.sArm.Name = "sArm"
        Me.sArm.Size = New System.Drawing.Size(264, 112)
        Me.sArm.TabIndex = 248
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 22)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "Map Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(108, 64)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(288, 22)
        Me.sMapName.TabIndex = 246
        '
        'lblFase
        '
        Me.lblFase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFase.Location = New System.Drawing.Point(232, 432)
        Me.lblFase.Name = "lblFase"
        Me.lblFase.Size = New System.Drawing.Size(48, 24)
        Me.lblFase.TabIndex = 274
        Me.lblFase.Text = "Fase1"
        Me.lblFase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.BackColorInternal = System.Drawing.Color.Silver
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraLabel1.InnerBorderPadding = New System.Drawing.Size(2, 2)
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(688, 48)
        Me.UltraLabel1.TabIndex = 275
        Me.UltraLabel1.Text = "List of Stocks"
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
        Me.NicePanel1.Controls.Add(Me.Label6)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_PRO_Imprime_Stocks"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(8, 64)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(208, 392)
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
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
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
        Me.NicePanel1.TabIndex = 324
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 184)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Label6"
        '
        'PCFMAP_PRO_Imprime_Stocks
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 466)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.lblFase)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.UltraProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCFMAP_PRO_Imprime_Stocks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Critério de Selecção"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.sSumario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.sLim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.sArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sFam As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents sExclude As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sPrice As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sSelType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sMapName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sMapType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sFamTo As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sFamFrom As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sArm As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblFase As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sLim As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sSumario As Infragistics.Win.UltraWinEditors.UltraCheckEditor
End Class
