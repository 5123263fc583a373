<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF183_Modify_NonEssential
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
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF183_Modify_NonEssential))
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Receipt", 1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Value", 2)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 3)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage4 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle3 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnClass = New Infragistics.Win.Misc.UltraButton()
        Me.btnDept = New Infragistics.Win.Misc.UltraButton()
        Me.btnVend = New Infragistics.Win.Misc.UltraButton()
        Me.lblEncDt = New System.Windows.Forms.Label()
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNumber = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sStocks = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.sObs1 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblRef = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sRef = New AxPOWEREDITLib.AxPowerEdit()
        Me.sRegion = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblVend = New System.Windows.Forms.Label()
        Me.sDept = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sClass = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sGroup = New AxPOWEREDITLib.AxPowerEdit()
        Me.sVend = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.sObs3 = New AxPOWEREDITLib.AxPowerEdit()
        Me.sObs2 = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.NicePanel3 = New PureComponents.NicePanel.NicePanel()
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.sRecNum = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.sRecvd = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sRecvdDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sStatus = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.sDCargHr = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCargHr = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sLocal = New AxPOWERCOMBOLib.AxPowerCombo()
        Me.sDcargDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.lblCliAddr = New System.Windows.Forms.Label()
        Me.sLocCarg = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.sTransp = New AxPOWEREDITLib.AxPowerEdit()
        Me.sCargDt = New AxPOWEREDITLib.AxPowerEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sLocDecarg = New AxPOWEREDITLib.AxPowerEdit()
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnNext = New Infragistics.Win.Misc.UltraButton()
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.NicePanel3.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.sDCargHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDcargDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocCarg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NicePanel1.SuspendLayout()
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTab1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.btnClass)
        Me.UltraTabPageControl1.Controls.Add(Me.btnDept)
        Me.UltraTabPageControl1.Controls.Add(Me.btnVend)
        Me.UltraTabPageControl1.Controls.Add(Me.lblEncDt)
        Me.UltraTabPageControl1.Controls.Add(Me.sDate)
        Me.UltraTabPageControl1.Controls.Add(Me.sNumber)
        Me.UltraTabPageControl1.Controls.Add(Me.Label5)
        Me.UltraTabPageControl1.Controls.Add(Me.sStocks)
        Me.UltraTabPageControl1.Controls.Add(Me.sObs1)
        Me.UltraTabPageControl1.Controls.Add(Me.sNotes)
        Me.UltraTabPageControl1.Controls.Add(Me.lblRef)
        Me.UltraTabPageControl1.Controls.Add(Me.Label3)
        Me.UltraTabPageControl1.Controls.Add(Me.sRef)
        Me.UltraTabPageControl1.Controls.Add(Me.sRegion)
        Me.UltraTabPageControl1.Controls.Add(Me.Label41)
        Me.UltraTabPageControl1.Controls.Add(Me.lblVend)
        Me.UltraTabPageControl1.Controls.Add(Me.sDept)
        Me.UltraTabPageControl1.Controls.Add(Me.sClass)
        Me.UltraTabPageControl1.Controls.Add(Me.Label14)
        Me.UltraTabPageControl1.Controls.Add(Me.Label17)
        Me.UltraTabPageControl1.Controls.Add(Me.sGroup)
        Me.UltraTabPageControl1.Controls.Add(Me.sVend)
        Me.UltraTabPageControl1.Controls.Add(Me.Label49)
        Me.UltraTabPageControl1.Controls.Add(Me.sObs3)
        Me.UltraTabPageControl1.Controls.Add(Me.sObs2)
        Me.UltraTabPageControl1.Controls.Add(Me.Label23)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(691, 488)
        '
        'btnClass
        '
        Appearance10.Image = resources.GetObject("Appearance10.Image")
        Me.btnClass.Appearance = Appearance10
        Me.btnClass.Location = New System.Drawing.Point(256, 128)
        Me.btnClass.Name = "btnClass"
        Me.btnClass.Size = New System.Drawing.Size(24, 24)
        Me.btnClass.TabIndex = 31
        Me.btnClass.TabStop = False
        Me.btnClass.Text = "?"
        '
        'btnDept
        '
        Appearance13.Image = resources.GetObject("Appearance13.Image")
        Me.btnDept.Appearance = Appearance13
        Me.btnDept.Location = New System.Drawing.Point(256, 177)
        Me.btnDept.Name = "btnDept"
        Me.btnDept.Size = New System.Drawing.Size(24, 24)
        Me.btnDept.TabIndex = 30
        Me.btnDept.TabStop = False
        Me.btnDept.Text = "?"
        '
        'btnVend
        '
        Appearance8.Image = resources.GetObject("Appearance8.Image")
        Me.btnVend.Appearance = Appearance8
        Me.btnVend.Location = New System.Drawing.Point(256, 103)
        Me.btnVend.Name = "btnVend"
        Me.btnVend.Size = New System.Drawing.Size(24, 24)
        Me.btnVend.TabIndex = 28
        Me.btnVend.TabStop = False
        Me.btnVend.Text = "?"
        '
        'lblEncDt
        '
        Me.lblEncDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEncDt.Location = New System.Drawing.Point(36, 65)
        Me.lblEncDt.Name = "lblEncDt"
        Me.lblEncDt.Size = New System.Drawing.Size(128, 22)
        Me.lblEncDt.TabIndex = 22
        Me.lblEncDt.Text = "Document Date"
        Me.lblEncDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDate
        '
        Me.sDate.Location = New System.Drawing.Point(172, 68)
        Me.sDate.Name = "sDate"
        Me.sDate.OcxState = CType(resources.GetObject("sDate.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDate.Size = New System.Drawing.Size(88, 22)
        Me.sDate.TabIndex = 21
        '
        'sNumber
        '
        Me.sNumber.Location = New System.Drawing.Point(172, 40)
        Me.sNumber.Name = "sNumber"
        Me.sNumber.OcxState = CType(resources.GetObject("sNumber.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sNumber.Size = New System.Drawing.Size(84, 22)
        Me.sNumber.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(36, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 22)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Document Number"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStocks
        '
        Me.sStocks.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.sStocks.ItemOrigin = New System.Drawing.Point(6, 0)
        ValueListItem1.DataValue = "S"
        ValueListItem1.DisplayText = "Update Stocks"
        ValueListItem2.DataValue = "N"
        ValueListItem2.DisplayText = "No Stocks Update"
        Me.sStocks.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.sStocks.ItemSpacingHorizontal = 30
        Me.sStocks.ItemSpacingVertical = 6
        Me.sStocks.Location = New System.Drawing.Point(431, 30)
        Me.sStocks.Name = "sStocks"
        Me.sStocks.Size = New System.Drawing.Size(147, 40)
        Me.sStocks.TabIndex = 0
        '
        'sObs1
        '
        Me.sObs1.Location = New System.Drawing.Point(172, 251)
        Me.sObs1.Name = "sObs1"
        Me.sObs1.OcxState = CType(resources.GetObject("sObs1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs1.Size = New System.Drawing.Size(445, 22)
        Me.sObs1.TabIndex = 8
        '
        'sNotes
        '
        Me.sNotes.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sNotes.Location = New System.Drawing.Point(172, 324)
        Me.sNotes.MaxLength = 4096
        Me.sNotes.Multiline = True
        Me.sNotes.Name = "sNotes"
        Me.sNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.sNotes.Size = New System.Drawing.Size(445, 102)
        Me.sNotes.TabIndex = 11
        '
        'lblRef
        '
        Me.lblRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRef.Location = New System.Drawing.Point(36, 227)
        Me.lblRef.Name = "lblRef"
        Me.lblRef.Size = New System.Drawing.Size(130, 22)
        Me.lblRef.TabIndex = 16
        Me.lblRef.Text = "Reference"
        Me.lblRef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(36, 251)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 22)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Remarks"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRef
        '
        Me.sRef.Location = New System.Drawing.Point(172, 227)
        Me.sRef.Name = "sRef"
        Me.sRef.OcxState = CType(resources.GetObject("sRef.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRef.Size = New System.Drawing.Size(297, 22)
        Me.sRef.TabIndex = 7
        '
        'sRegion
        '
        Me.sRegion.Location = New System.Drawing.Point(172, 202)
        Me.sRegion.Name = "sRegion"
        Me.sRegion.OcxState = CType(resources.GetObject("sRegion.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRegion.Size = New System.Drawing.Size(41, 22)
        Me.sRegion.TabIndex = 6
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(36, 202)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(130, 22)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Region"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVend
        '
        Me.lblVend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVend.Location = New System.Drawing.Point(36, 105)
        Me.lblVend.Name = "lblVend"
        Me.lblVend.Size = New System.Drawing.Size(130, 22)
        Me.lblVend.TabIndex = 11
        Me.lblVend.Text = "Operator"
        Me.lblVend.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sDept
        '
        Me.sDept.CausesValidation = False
        Me.sDept.DataSource = Nothing
        Me.sDept.Location = New System.Drawing.Point(172, 179)
        Me.sDept.Name = "sDept"
        Me.sDept.OcxState = CType(resources.GetObject("sDept.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDept.Size = New System.Drawing.Size(81, 21)
        Me.sDept.TabIndex = 5
        '
        'sClass
        '
        Me.sClass.CausesValidation = False
        Me.sClass.DataSource = Nothing
        Me.sClass.Location = New System.Drawing.Point(172, 129)
        Me.sClass.Name = "sClass"
        Me.sClass.OcxState = CType(resources.GetObject("sClass.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sClass.Size = New System.Drawing.Size(81, 21)
        Me.sClass.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(36, 179)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 22)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Department"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(36, 327)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 20)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Notes"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sGroup
        '
        Me.sGroup.Location = New System.Drawing.Point(172, 153)
        Me.sGroup.Name = "sGroup"
        Me.sGroup.OcxState = CType(resources.GetObject("sGroup.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sGroup.Size = New System.Drawing.Size(33, 22)
        Me.sGroup.TabIndex = 4
        '
        'sVend
        '
        Me.sVend.CausesValidation = False
        Me.sVend.DataSource = Nothing
        Me.sVend.Location = New System.Drawing.Point(172, 105)
        Me.sVend.Name = "sVend"
        Me.sVend.OcxState = CType(resources.GetObject("sVend.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sVend.Size = New System.Drawing.Size(81, 21)
        Me.sVend.TabIndex = 2
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(36, 153)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(130, 22)
        Me.Label49.TabIndex = 13
        Me.Label49.Text = "Group"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sObs3
        '
        Me.sObs3.Location = New System.Drawing.Point(172, 299)
        Me.sObs3.Name = "sObs3"
        Me.sObs3.OcxState = CType(resources.GetObject("sObs3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs3.Size = New System.Drawing.Size(445, 22)
        Me.sObs3.TabIndex = 10
        '
        'sObs2
        '
        Me.sObs2.Location = New System.Drawing.Point(172, 275)
        Me.sObs2.Name = "sObs2"
        Me.sObs2.OcxState = CType(resources.GetObject("sObs2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sObs2.Size = New System.Drawing.Size(445, 22)
        Me.sObs2.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(36, 129)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 22)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Document Class"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.NicePanel3)
        Me.UltraTabPageControl5.Controls.Add(Me.sRecNum)
        Me.UltraTabPageControl5.Controls.Add(Me.Label32)
        Me.UltraTabPageControl5.Controls.Add(Me.sRecvd)
        Me.UltraTabPageControl5.Controls.Add(Me.Label33)
        Me.UltraTabPageControl5.Controls.Add(Me.Label1)
        Me.UltraTabPageControl5.Controls.Add(Me.sRecvdDt)
        Me.UltraTabPageControl5.Controls.Add(Me.Label4)
        Me.UltraTabPageControl5.Controls.Add(Me.sStatus)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(691, 488)
        '
        'NicePanel3
        '
        Me.NicePanel3.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel3.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.NicePanel3.ContainerImage = ContainerImage1
        Me.NicePanel3.ContextMenuButton = False
        Me.NicePanel3.Controls.Add(Me.Grid1)
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel3.FooterImage = HeaderImage1
        Me.NicePanel3.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel3.FooterVisible = False
        Me.NicePanel3.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(33, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel3.HeaderImage = HeaderImage2
        Me.NicePanel3.HeaderText = "List of Payments"
        Me.NicePanel3.IsExpanded = True
        Me.NicePanel3.Location = New System.Drawing.Point(176, 198)
        Me.NicePanel3.Name = "NicePanel3"
        Me.NicePanel3.OriginalFooterVisible = False
        Me.NicePanel3.OriginalHeight = 0
        Me.NicePanel3.Resizable = False
        Me.NicePanel3.Size = New System.Drawing.Size(375, 262)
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
        PanelHeaderStyle2.Size = CType(24, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.NicePanel3.Style = PanelStyle1
        Me.NicePanel3.TabIndex = 32
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Appearance14.BackColor = System.Drawing.Color.White
        Me.Grid1.DisplayLayout.Appearance = Appearance14
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 102
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 113
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance15
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 114
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.Grid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.Grid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Grid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.Grid1.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Me.Grid1.DisplayLayout.Override.CellPadding = 3
        Appearance17.TextHAlignAsString = "Left"
        Me.Grid1.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.Grid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.Grid1.DisplayLayout.Override.MaxSelectedRows = 1
        Me.Grid1.DisplayLayout.Override.NullText = ""
        Appearance18.BorderColor = System.Drawing.Color.LightGray
        Appearance18.TextVAlignAsString = "Middle"
        Me.Grid1.DisplayLayout.Override.RowAppearance = Appearance18
        Me.Grid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance19.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.ForeColor = System.Drawing.Color.Black
        Me.Grid1.DisplayLayout.Override.SelectedRowAppearance = Appearance19
        Me.Grid1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid1.Location = New System.Drawing.Point(8, 32)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(355, 219)
        Me.Grid1.TabIndex = 0
        '
        'sRecNum
        '
        Me.sRecNum.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.sRecNum.Location = New System.Drawing.Point(260, 121)
        Me.sRecNum.MaxLength = 135
        Me.sRecNum.Multiline = True
        Me.sRecNum.Name = "sRecNum"
        Me.sRecNum.Size = New System.Drawing.Size(268, 44)
        Me.sRecNum.TabIndex = 30
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(83, 119)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 22)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Receit Numbers"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvd
        '
        Me.sRecvd.Location = New System.Drawing.Point(261, 96)
        Me.sRecvd.Name = "sRecvd"
        Me.sRecvd.OcxState = CType(resources.GetObject("sRecvd.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecvd.Size = New System.Drawing.Size(72, 22)
        Me.sRecvd.TabIndex = 28
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 22)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "Received"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Date Received"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sRecvdDt
        '
        Me.sRecvdDt.Location = New System.Drawing.Point(260, 66)
        Me.sRecvdDt.Name = "sRecvdDt"
        Me.sRecvdDt.OcxState = CType(resources.GetObject("sRecvdDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sRecvdDt.Size = New System.Drawing.Size(95, 24)
        Me.sRecvdDt.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(83, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 22)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Status"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStatus
        '
        Me.sStatus.CausesValidation = False
        Me.sStatus.DataSource = Nothing
        Me.sStatus.Location = New System.Drawing.Point(260, 41)
        Me.sStatus.Name = "sStatus"
        Me.sStatus.OcxState = CType(resources.GetObject("sStatus.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sStatus.Size = New System.Drawing.Size(76, 21)
        Me.sStatus.TabIndex = 24
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.sDCargHr)
        Me.UltraTabPageControl2.Controls.Add(Me.sCargHr)
        Me.UltraTabPageControl2.Controls.Add(Me.Label15)
        Me.UltraTabPageControl2.Controls.Add(Me.sLocal)
        Me.UltraTabPageControl2.Controls.Add(Me.sDcargDt)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCliAddr)
        Me.UltraTabPageControl2.Controls.Add(Me.sLocCarg)
        Me.UltraTabPageControl2.Controls.Add(Me.Label26)
        Me.UltraTabPageControl2.Controls.Add(Me.Label19)
        Me.UltraTabPageControl2.Controls.Add(Me.Label25)
        Me.UltraTabPageControl2.Controls.Add(Me.sTransp)
        Me.UltraTabPageControl2.Controls.Add(Me.sCargDt)
        Me.UltraTabPageControl2.Controls.Add(Me.Label16)
        Me.UltraTabPageControl2.Controls.Add(Me.sLocDecarg)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(691, 488)
        '
        'sDCargHr
        '
        Me.sDCargHr.Location = New System.Drawing.Point(329, 249)
        Me.sDCargHr.Name = "sDCargHr"
        Me.sDCargHr.OcxState = CType(resources.GetObject("sDCargHr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDCargHr.Size = New System.Drawing.Size(63, 24)
        Me.sDCargHr.TabIndex = 7
        '
        'sCargHr
        '
        Me.sCargHr.Location = New System.Drawing.Point(328, 223)
        Me.sCargHr.Name = "sCargHr"
        Me.sCargHr.OcxState = CType(resources.GetObject("sCargHr.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargHr.Size = New System.Drawing.Size(63, 24)
        Me.sCargHr.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(76, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(143, 24)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Form of Delivery"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocal
        '
        Me.sLocal.CausesValidation = False
        Me.sLocal.DataSource = Nothing
        Me.sLocal.Location = New System.Drawing.Point(223, 189)
        Me.sLocal.Name = "sLocal"
        Me.sLocal.OcxState = CType(resources.GetObject("sLocal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocal.Size = New System.Drawing.Size(83, 21)
        Me.sLocal.TabIndex = 3
        '
        'sDcargDt
        '
        Me.sDcargDt.Location = New System.Drawing.Point(225, 249)
        Me.sDcargDt.Name = "sDcargDt"
        Me.sDcargDt.OcxState = CType(resources.GetObject("sDcargDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sDcargDt.Size = New System.Drawing.Size(95, 24)
        Me.sDcargDt.TabIndex = 6
        '
        'lblCliAddr
        '
        Me.lblCliAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliAddr.Location = New System.Drawing.Point(76, 187)
        Me.lblCliAddr.Name = "lblCliAddr"
        Me.lblCliAddr.Size = New System.Drawing.Size(142, 24)
        Me.lblCliAddr.TabIndex = 13
        Me.lblCliAddr.Text = "Client Local Id"
        Me.lblCliAddr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocCarg
        '
        Me.sLocCarg.Location = New System.Drawing.Point(224, 137)
        Me.sLocCarg.Name = "sLocCarg"
        Me.sLocCarg.OcxState = CType(resources.GetObject("sLocCarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocCarg.Size = New System.Drawing.Size(275, 24)
        Me.sLocCarg.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(76, 223)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(143, 24)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Date/Time of Delivery"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(76, 163)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(143, 24)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Delivered To"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(76, 137)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(143, 24)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Delivered From"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sTransp
        '
        Me.sTransp.Location = New System.Drawing.Point(225, 111)
        Me.sTransp.Name = "sTransp"
        Me.sTransp.OcxState = CType(resources.GetObject("sTransp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTransp.Size = New System.Drawing.Size(143, 24)
        Me.sTransp.TabIndex = 0
        '
        'sCargDt
        '
        Me.sCargDt.Location = New System.Drawing.Point(224, 223)
        Me.sCargDt.Name = "sCargDt"
        Me.sCargDt.OcxState = CType(resources.GetObject("sCargDt.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCargDt.Size = New System.Drawing.Size(95, 24)
        Me.sCargDt.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(76, 249)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 24)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Date/Time Received"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sLocDecarg
        '
        Me.sLocDecarg.Location = New System.Drawing.Point(224, 163)
        Me.sLocDecarg.Name = "sLocDecarg"
        Me.sLocDecarg.OcxState = CType(resources.GetObject("sLocDecarg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sLocDecarg.Size = New System.Drawing.Size(275, 24)
        Me.sLocDecarg.TabIndex = 2
        '
        'NicePanel1
        '
        Me.NicePanel1.BackColor = System.Drawing.Color.Transparent
        Me.NicePanel1.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage2.Transparency = 50
        Me.NicePanel1.ContainerImage = ContainerImage2
        Me.NicePanel1.ContextMenuButton = False
        Me.NicePanel1.Controls.Add(Me.Label2)
        Me.NicePanel1.Controls.Add(Me.btnNext)
        Me.NicePanel1.Controls.Add(Me.btnReturn)
        Me.NicePanel1.Controls.Add(Me.btnSave)
        Me.NicePanel1.Controls.Add(Me.btnPrev)
        HeaderImage3.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage3.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage3
        Me.NicePanel1.FooterText = "PCF183"
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage4.ClipArt = CType(17, PureComponents.NicePanel.ImageClipArt)
        HeaderImage4.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage4
        Me.NicePanel1.HeaderText = "Information"
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(3, 4)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = True
        Me.NicePanel1.OriginalHeight = 0
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(223, 512)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle2.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle2.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle2.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = CType(1, PureComponents.NicePanel.Shape)
        PanelStyle2.ContainerStyle = ContainerStyle2
        PanelHeaderStyle3.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle3.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle3.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle3.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle3.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle3.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle3.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle3.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle3.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.FooterStyle = PanelHeaderStyle3
        PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle4.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle4.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle2.HeaderStyle = PanelHeaderStyle4
        Me.NicePanel1.Style = PanelStyle2
        Me.NicePanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 294)
        Me.Label2.TabIndex = 4
        '
        'btnNext
        '
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnNext.Appearance = Appearance5
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.Location = New System.Drawing.Point(115, 368)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 44)
        Me.btnNext.TabIndex = 1
        '
        'btnReturn
        '
        Appearance26.Image = resources.GetObject("Appearance26.Image")
        Me.btnReturn.Appearance = Appearance26
        Me.btnReturn.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnReturn.Location = New System.Drawing.Point(113, 429)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(96, 44)
        Me.btnReturn.TabIndex = 3
        Me.btnReturn.Text = "Return"
        '
        'btnSave
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSave.Location = New System.Drawing.Point(12, 429)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 44)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        '
        'btnPrev
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.btnPrev.Appearance = Appearance4
        Me.btnPrev.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrev.Location = New System.Drawing.Point(59, 368)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(48, 44)
        Me.btnPrev.TabIndex = 0
        '
        'UltraTab1
        '
        Me.UltraTab1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTab1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTab1.Location = New System.Drawing.Point(232, 5)
        Me.UltraTab1.Name = "UltraTab1"
        Me.UltraTab1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTab1.Size = New System.Drawing.Size(695, 511)
        Me.UltraTab1.TabIndex = 1
        Appearance20.BackColor = System.Drawing.Color.LightSteelBlue
        Appearance20.BackColor2 = System.Drawing.Color.LightSteelBlue
        UltraTab2.Appearance = Appearance20
        UltraTab2.Key = "Tab1"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Data"
        Appearance21.BackColor = System.Drawing.Color.Gainsboro
        Appearance21.BackColor2 = System.Drawing.Color.Gainsboro
        UltraTab3.Appearance = Appearance21
        UltraTab3.Key = "Tab2"
        UltraTab3.TabPage = Me.UltraTabPageControl5
        UltraTab3.Text = "Receipts"
        Appearance22.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(224, 224, 224)
        UltraTab4.Appearance = Appearance22
        UltraTab4.Key = "Tab3"
        UltraTab4.TabPage = Me.UltraTabPageControl2
        UltraTab4.Text = "Transport"
        Me.UltraTab1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTab1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(691, 488)
        '
        'PCF183_Modify_NonEssential
        '
        Me.ClientSize = New System.Drawing.Size(934, 524)
        Me.Controls.Add(Me.UltraTab1)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF183_Modify_NonEssential"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.sDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRegion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sVend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sObs2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        Me.NicePanel3.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecvd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRecvdDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.sDCargHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCargHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDcargDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocCarg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTransp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCargDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLocDecarg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        CType(Me.UltraTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTab1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sGroup As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sClass As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents sDCargHr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCargHr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sDcargDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLocCarg As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sTransp As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents sLocDecarg As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCargDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sRegion As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents sLocal As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblCliAddr As System.Windows.Forms.Label
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sObs3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sStatus As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sRecvdDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRecvd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sRecNum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnVend As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDept As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnClass As Infragistics.Win.Misc.UltraButton

End Class
