<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCFMAP_PRO_Imprime_Preços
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
    Friend WithEvents UltraProgressBar1 As Infragistics.Win.UltraWinProgressBar.UltraProgressBar
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents sExclude As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lExclude As System.Windows.Forms.Label
    Friend WithEvents sStock As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sSelType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents sFam As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents sField1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField3 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField4 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField5 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents sField6 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sMapName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sFamFrom As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sFamTo As AxPOWERCOMBOLib.AxPowerCombo
    Private WithEvents sCol1 As AxPOWEREDITLib.AxPowerEdit
    Private WithEvents sCol2 As AxPOWEREDITLib.AxPowerEdit
    Private WithEvents sCol3 As AxPOWEREDITLib.AxPowerEdit
    Private WithEvents sCol4 As AxPOWEREDITLib.AxPowerEdit
    Private WithEvents sCol5 As AxPOWEREDITLib.AxPowerEdit
    Private WithEvents sCol6 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblFase As System.Windows.Forms.Label
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCFMAP_PRO_Imprime_Preços))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Me.UltraProgressBar1 = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sFamTo = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sFamFrom = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sSelType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sFam = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sStock = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.sExclude = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lExclude = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.sCol6 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCol5 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCol4 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCol3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCol2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCol1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sMapName = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sField6 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sField5 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sField4 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sField3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sField2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.sField1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblFase = New System.Windows.Forms.Label()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.sCol6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCol1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sField1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraProgressBar1
        '
        Me.UltraProgressBar1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraProgressBar1.Location = New System.Drawing.Point(304, 352)
        Me.UltraProgressBar1.Name = "UltraProgressBar1"
        Me.UltraProgressBar1.Size = New System.Drawing.Size(352, 24)
        Me.UltraProgressBar1.TabIndex = 225
        Me.UltraProgressBar1.Text = "[Formatted]"
        Me.UltraProgressBar1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnReturn
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Me.btnReturn.Appearance = Appearance4
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(56, 312)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 2
        Me.btnReturn.Text = "Cancel"
        '
        'btnPrint
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Me.btnPrint.Appearance = Appearance5
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(56, 256)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Print"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(248, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(424, 248)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.sFamTo)
        Me.TabPage1.Controls.Add(Me.sFamFrom)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.sFam)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.sStock)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(416, 222)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Critério de Selecção"
        '
        'sFamTo
        '
        Me.sFamTo.CausesValidation = False
        Me.sFamTo.DataSource = Nothing
        Me.sFamTo.Location = New System.Drawing.Point(240, 64)
        Me.sFamTo.Name = "sFamTo"
        Me.sFamTo.OcxState = CType(resources.GetObject("sFamTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamTo.Size = New System.Drawing.Size(88, 21)
        Me.sFamTo.TabIndex = 2
        '
        'sFamFrom
        '
        Me.sFamFrom.CausesValidation = False
        Me.sFamFrom.DataSource = Nothing
        Me.sFamFrom.Location = New System.Drawing.Point(96, 64)
        Me.sFamFrom.Name = "sFamFrom"
        Me.sFamFrom.OcxState = CType(resources.GetObject("sFamFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFamFrom.Size = New System.Drawing.Size(88, 21)
        Me.sFamFrom.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(208, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 21)
        Me.Label4.TabIndex = 242
        Me.Label4.Text = "to"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(48, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 21)
        Me.Label3.TabIndex = 240
        Me.Label3.Text = "From"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sSelType)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Selecção"
        '
        'sSelType
        '
        Me.sSelType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "All as Famílias"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "Desde / until"
        ValueListItem3.DataValue = "ValueListItem2"
        ValueListItem3.DisplayText = "Grupo de Famílias"
        Me.sSelType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.sSelType.ItemSpacingHorizontal = 20
        Me.sSelType.ItemSpacingVertical = 4
        Me.sSelType.Location = New System.Drawing.Point(32, 22)
        Me.sSelType.Name = "sSelType"
        Me.sSelType.Size = New System.Drawing.Size(352, 16)
        Me.sSelType.TabIndex = 0
        '
        'sFam
        '
        Me.sFam.AcceptsReturn = True
        Me.sFam.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.sFam.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.sFam.Location = New System.Drawing.Point(16, 120)
        Me.sFam.Multiline = True
        Me.sFam.Name = "sFam"
        Me.sFam.Size = New System.Drawing.Size(376, 48)
        Me.sFam.TabIndex = 4
        Me.sFam.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 21)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Lista apenas as seguintes Famílias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sStock
        '
        Me.sStock.Location = New System.Drawing.Point(56, 176)
        Me.sStock.Name = "sStock"
        Me.sStock.Size = New System.Drawing.Size(152, 32)
        Me.sStock.TabIndex = 5
        Me.sStock.Text = "Só produtos com Stock"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.sExclude)
        Me.TabPage2.Controls.Add(Me.lExclude)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(416, 222)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Exclusões"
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
        Me.sExclude.TabIndex = 0
        Me.sExclude.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lExclude
        '
        Me.lExclude.BackColor = System.Drawing.Color.Transparent
        Me.lExclude.Location = New System.Drawing.Point(48, 40)
        Me.lExclude.Name = "lExclude"
        Me.lExclude.Size = New System.Drawing.Size(160, 16)
        Me.lExclude.TabIndex = 224
        Me.lExclude.Text = "Excluir as seguintes Familiías"
        Me.lExclude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.sCol6)
        Me.TabPage3.Controls.Add(Me.sCol5)
        Me.TabPage3.Controls.Add(Me.sCol4)
        Me.TabPage3.Controls.Add(Me.sCol3)
        Me.TabPage3.Controls.Add(Me.sCol2)
        Me.TabPage3.Controls.Add(Me.sCol1)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.sMapName)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.sField6)
        Me.TabPage3.Controls.Add(Me.sField5)
        Me.TabPage3.Controls.Add(Me.sField4)
        Me.TabPage3.Controls.Add(Me.sField3)
        Me.TabPage3.Controls.Add(Me.sField2)
        Me.TabPage3.Controls.Add(Me.sField1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(416, 222)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Formato"
        '
        'sCol6
        '
        Me.sCol6.Location = New System.Drawing.Point(240, 136)
        Me.sCol6.Name = "sCol6"
        Me.sCol6.OcxState = CType(resources.GetObject("sCol6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol6.Size = New System.Drawing.Size(120, 22)
        Me.sCol6.TabIndex = 11
        '
        'sCol5
        '
        Me.sCol5.Location = New System.Drawing.Point(240, 112)
        Me.sCol5.Name = "sCol5"
        Me.sCol5.OcxState = CType(resources.GetObject("sCol5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol5.Size = New System.Drawing.Size(120, 22)
        Me.sCol5.TabIndex = 9
        '
        'sCol4
        '
        Me.sCol4.Location = New System.Drawing.Point(240, 88)
        Me.sCol4.Name = "sCol4"
        Me.sCol4.OcxState = CType(resources.GetObject("sCol4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol4.Size = New System.Drawing.Size(120, 22)
        Me.sCol4.TabIndex = 7
        '
        'sCol3
        '
        Me.sCol3.Location = New System.Drawing.Point(240, 64)
        Me.sCol3.Name = "sCol3"
        Me.sCol3.OcxState = CType(resources.GetObject("sCol3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol3.Size = New System.Drawing.Size(120, 22)
        Me.sCol3.TabIndex = 5
        '
        'sCol2
        '
        Me.sCol2.Location = New System.Drawing.Point(240, 40)
        Me.sCol2.Name = "sCol2"
        Me.sCol2.OcxState = CType(resources.GetObject("sCol2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol2.Size = New System.Drawing.Size(120, 22)
        Me.sCol2.TabIndex = 3
        '
        'sCol1
        '
        Me.sCol1.Location = New System.Drawing.Point(240, 16)
        Me.sCol1.Name = "sCol1"
        Me.sCol1.OcxState = CType(resources.GetObject("sCol1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCol1.Size = New System.Drawing.Size(120, 22)
        Me.sCol1.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 22)
        Me.Label10.TabIndex = 245
        Me.Label10.Text = "Map Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sMapName
        '
        Me.sMapName.Location = New System.Drawing.Point(112, 176)
        Me.sMapName.Name = "sMapName"
        Me.sMapName.OcxState = CType(resources.GetObject("sMapName.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sMapName.Size = New System.Drawing.Size(288, 22)
        Me.sMapName.TabIndex = 244
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(32, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 22)
        Me.Label9.TabIndex = 243
        Me.Label9.Text = "Coluna 6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(32, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 22)
        Me.Label8.TabIndex = 242
        Me.Label8.Text = "Coluna 5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 22)
        Me.Label7.TabIndex = 241
        Me.Label7.Text = "Coluna 4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(32, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 22)
        Me.Label6.TabIndex = 240
        Me.Label6.Text = "Coluna 3"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 22)
        Me.Label5.TabIndex = 239
        Me.Label5.Text = "Coluna 2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 22)
        Me.Label2.TabIndex = 238
        Me.Label2.Text = "Coluna 1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sField6
        '
        Me.sField6.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField6.Location = New System.Drawing.Point(112, 136)
        Me.sField6.Name = "sField6"
        Me.sField6.Size = New System.Drawing.Size(120, 21)
        Me.sField6.TabIndex = 10
        '
        'sField5
        '
        Me.sField5.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField5.Location = New System.Drawing.Point(112, 112)
        Me.sField5.Name = "sField5"
        Me.sField5.Size = New System.Drawing.Size(120, 21)
        Me.sField5.TabIndex = 8
        '
        'sField4
        '
        Me.sField4.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField4.Location = New System.Drawing.Point(112, 88)
        Me.sField4.Name = "sField4"
        Me.sField4.Size = New System.Drawing.Size(120, 21)
        Me.sField4.TabIndex = 6
        '
        'sField3
        '
        Me.sField3.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField3.Location = New System.Drawing.Point(112, 64)
        Me.sField3.Name = "sField3"
        Me.sField3.Size = New System.Drawing.Size(120, 21)
        Me.sField3.TabIndex = 4
        '
        'sField2
        '
        Me.sField2.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField2.Location = New System.Drawing.Point(112, 40)
        Me.sField2.Name = "sField2"
        Me.sField2.Size = New System.Drawing.Size(120, 21)
        Me.sField2.TabIndex = 2
        '
        'sField1
        '
        Me.sField1.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sField1.Location = New System.Drawing.Point(112, 16)
        Me.sField1.Name = "sField1"
        Me.sField1.Size = New System.Drawing.Size(120, 21)
        Me.sField1.TabIndex = 0
        '
        'lblFase
        '
        Me.lblFase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFase.Location = New System.Drawing.Point(256, 352)
        Me.lblFase.Name = "lblFase"
        Me.lblFase.Size = New System.Drawing.Size(48, 24)
        Me.lblFase.TabIndex = 273
        Me.lblFase.Text = "Fase1"
        Me.lblFase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance1.BackColor2 = System.Drawing.Color.LightCyan
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.Image = resources.GetObject("Appearance1.Image")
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
        Me.UltraLabel1.TabIndex = 276
        Me.UltraLabel1.Text = "List of Preços"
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
        Me.NicePanel1.Controls.Add(Me.Label12)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PCFMAP_PRO_Imprime_Preços"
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
        Me.NicePanel1.Style = PanelStyle1
        Me.NicePanel1.TabIndex = 325
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(192, 184)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Label12"
        '
        'PCFMAP_PRO_Imprime_Preços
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
        Me.KeyPreview = True
        Me.Name = "PCFMAP_PRO_Imprime_Preços"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Critério de Selecção"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.sFamTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFamFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.sSelType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.sExclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.sCol6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCol1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMapName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sField1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
