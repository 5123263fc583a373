<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PCF129_Imprime_Serie_Invoices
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PCF129_Imprime_Serie_Invoices))
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Number", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Client", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Value", 2)
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Date", 3)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recno", 5)
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sTo = New AxPOWEREDITLib.AxPowerEdit
        Me.sFrom = New AxPOWEREDITLib.AxPowerEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sDtDoc = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.sCopys = New AxPOWEREDITLib.AxPowerEdit
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbFormat4 = New System.Windows.Forms.RadioButton
        Me.rbRecibos2 = New System.Windows.Forms.RadioButton
        Me.rbFormat1 = New System.Windows.Forms.RadioButton
        Me.rbFormat2 = New System.Windows.Forms.RadioButton
        Me.rbFormat3 = New System.Windows.Forms.RadioButton
        Me.rbRecibos1 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Grid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.rbInvoices = New System.Windows.Forms.RadioButton
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.sInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cbSemValores = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.NicePanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.sTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDtDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCopys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.NicePanel1.Controls.Add(Me.GroupBox3)
        Me.NicePanel1.Controls.Add(Me.GroupBox2)
        Me.NicePanel1.Controls.Add(Me.Panel1)
        Me.NicePanel1.Controls.Add(Me.cbSemValores)
        Me.NicePanel1.Controls.Add(Me.Label5)
        Me.NicePanel1.Controls.Add(Me.Label4)
        Me.NicePanel1.Controls.Add(Me.Label3)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.Controls.Add(Me.btnPrint)
        Me.NicePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.NicePanel1.FooterImage = HeaderImage1
        Me.NicePanel1.FooterText = "PureComponents NicePanel for .NET WinForms V1.0."
        Me.NicePanel1.FooterVisible = False
        Me.NicePanel1.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(30, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = Nothing
        Me.NicePanel1.HeaderImage = HeaderImage2
        Me.NicePanel1.HeaderText = "Print Series of Documents"
        Me.NicePanel1.HeaderVisible = False
        Me.NicePanel1.IsExpanded = True
        Me.NicePanel1.Location = New System.Drawing.Point(0, 0)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.OriginalFooterVisible = False
        Me.NicePanel1.OriginalHeight = 136
        Me.NicePanel1.Resizable = False
        Me.NicePanel1.Size = New System.Drawing.Size(947, 528)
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
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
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
        Me.NicePanel1.TabIndex = 268
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.sTo)
        Me.GroupBox3.Controls.Add(Me.sFrom)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.sDtDoc)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.sCopys)
        Me.GroupBox3.Location = New System.Drawing.Point(40, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 136)
        Me.GroupBox3.TabIndex = 294
        Me.GroupBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 22)
        Me.Label6.TabIndex = 270
        Me.Label6.Text = "Day"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 22)
        Me.Label1.TabIndex = 256
        Me.Label1.Text = "Start"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sTo
        '
        Me.sTo.AllowDrop = True
        Me.sTo.Location = New System.Drawing.Point(136, 72)
        Me.sTo.Name = "sTo"
        Me.sTo.OcxState = CType(resources.GetObject("sTo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sTo.Size = New System.Drawing.Size(88, 22)
        Me.sTo.TabIndex = 259
        '
        'sFrom
        '
        Me.sFrom.AllowDrop = True
        Me.sFrom.Location = New System.Drawing.Point(136, 48)
        Me.sFrom.Name = "sFrom"
        Me.sFrom.OcxState = CType(resources.GetObject("sFrom.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sFrom.Size = New System.Drawing.Size(88, 22)
        Me.sFrom.TabIndex = 287
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 22)
        Me.Label2.TabIndex = 258
        Me.Label2.Text = "End"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sDtDoc
        '
        Me.sDtDoc.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sDtDoc.DateButtons.Add(DateButton1)
        Me.sDtDoc.Location = New System.Drawing.Point(136, 24)
        Me.sDtDoc.Name = "sDtDoc"
        Me.sDtDoc.NonAutoSizeHeight = 16
        Me.sDtDoc.Size = New System.Drawing.Size(88, 21)
        Me.sDtDoc.TabIndex = 269
        Me.sDtDoc.Value = New Date(2009, 11, 2, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 22)
        Me.Label7.TabIndex = 271
        Me.Label7.Text = "Copies"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sCopys
        '
        Me.sCopys.Location = New System.Drawing.Point(136, 96)
        Me.sCopys.Name = "sCopys"
        Me.sCopys.OcxState = CType(resources.GetObject("sCopys.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sCopys.Size = New System.Drawing.Size(40, 22)
        Me.sCopys.TabIndex = 272
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbFormat4)
        Me.GroupBox2.Controls.Add(Me.rbRecibos2)
        Me.GroupBox2.Controls.Add(Me.rbFormat1)
        Me.GroupBox2.Controls.Add(Me.rbFormat2)
        Me.GroupBox2.Controls.Add(Me.rbFormat3)
        Me.GroupBox2.Controls.Add(Me.rbRecibos1)
        Me.GroupBox2.Location = New System.Drawing.Point(40, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 184)
        Me.GroupBox2.TabIndex = 293
        Me.GroupBox2.TabStop = False
        '
        'rbFormat4
        '
        Me.rbFormat4.Location = New System.Drawing.Point(24, 96)
        Me.rbFormat4.Name = "rbFormat4"
        Me.rbFormat4.Size = New System.Drawing.Size(280, 24)
        Me.rbFormat4.TabIndex = 291
        Me.rbFormat4.Text = "Invoices Format  4"
        '
        'rbRecibos2
        '
        Me.rbRecibos2.Location = New System.Drawing.Point(24, 152)
        Me.rbRecibos2.Name = "rbRecibos2"
        Me.rbRecibos2.Size = New System.Drawing.Size(296, 24)
        Me.rbRecibos2.TabIndex = 290
        Me.rbRecibos2.Text = "Provisory Receipts mod 2 (1 per page)"
        '
        'rbFormat1
        '
        Me.rbFormat1.Location = New System.Drawing.Point(24, 24)
        Me.rbFormat1.Name = "rbFormat1"
        Me.rbFormat1.Size = New System.Drawing.Size(280, 24)
        Me.rbFormat1.TabIndex = 267
        Me.rbFormat1.Text = "Invoices Format  1"
        '
        'rbFormat2
        '
        Me.rbFormat2.Location = New System.Drawing.Point(24, 48)
        Me.rbFormat2.Name = "rbFormat2"
        Me.rbFormat2.Size = New System.Drawing.Size(280, 24)
        Me.rbFormat2.TabIndex = 268
        Me.rbFormat2.Text = "Invoices Format  2"
        '
        'rbFormat3
        '
        Me.rbFormat3.Location = New System.Drawing.Point(24, 72)
        Me.rbFormat3.Name = "rbFormat3"
        Me.rbFormat3.Size = New System.Drawing.Size(280, 24)
        Me.rbFormat3.TabIndex = 273
        Me.rbFormat3.Text = "Invoices Format  3"
        '
        'rbRecibos1
        '
        Me.rbRecibos1.Location = New System.Drawing.Point(24, 128)
        Me.rbRecibos1.Name = "rbRecibos1"
        Me.rbRecibos1.Size = New System.Drawing.Size(296, 24)
        Me.rbRecibos1.TabIndex = 289
        Me.rbRecibos1.Text = "Provisory Receipts mod 1 (2 per page)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Grid1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.sInicio)
        Me.Panel1.Location = New System.Drawing.Point(400, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 456)
        Me.Panel1.TabIndex = 291
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 416)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 22)
        Me.Label9.TabIndex = 294
        Me.Label9.Text = "Start"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Grid1
        '
        Me.Grid1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Grid1.DisplayLayout.AddNewBox.Prompt = "Add ..."
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 69
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 69
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn3.CellAppearance = Appearance3
        UltraGridColumn3.DataType = GetType(Double)
        UltraGridColumn3.Format = "##,###,##0.00"
        UltraGridColumn3.Header.VisiblePosition = 4
        UltraGridColumn3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        UltraGridColumn3.Width = 70
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.Width = 85
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 183
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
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
        Me.Grid1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.Grid1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.Grid1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.Grid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.Grid1.Location = New System.Drawing.Point(8, 8)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(504, 392)
        Me.Grid1.TabIndex = 288
        Me.Grid1.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnCellChangeOrLostFocus
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.rbInvoices)
        Me.GroupBox1.Controls.Add(Me.rbTodos)
        Me.GroupBox1.Location = New System.Drawing.Point(208, 408)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 36)
        Me.GroupBox1.TabIndex = 292
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 22)
        Me.Label8.TabIndex = 284
        Me.Label8.Text = "Show only ..."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbInvoices
        '
        Me.rbInvoices.Location = New System.Drawing.Point(120, 8)
        Me.rbInvoices.Name = "rbInvoices"
        Me.rbInvoices.Size = New System.Drawing.Size(80, 24)
        Me.rbInvoices.TabIndex = 282
        Me.rbInvoices.Text = "Invoices"
        '
        'rbTodos
        '
        Me.rbTodos.Location = New System.Drawing.Point(208, 8)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(80, 24)
        Me.rbTodos.TabIndex = 283
        Me.rbTodos.Text = "All"
        '
        'sInicio
        '
        Me.sInicio.ButtonStyle = CType(16, Infragistics.Win.UIElementButtonStyle)
        Me.sInicio.DateButtons.Add(DateButton2)
        Me.sInicio.Location = New System.Drawing.Point(56, 417)
        Me.sInicio.Name = "sInicio"
        Me.sInicio.NonAutoSizeHeight = 16
        Me.sInicio.Size = New System.Drawing.Size(88, 21)
        Me.sInicio.TabIndex = 281
        Me.sInicio.Value = New Date(2009, 11, 2, 0, 0, 0, 0)
        '
        'cbSemValores
        '
        Me.cbSemValores.AutoSize = True
        Me.cbSemValores.Location = New System.Drawing.Point(160, 400)
        Me.cbSemValores.Name = "cbSemValores"
        Me.cbSemValores.Size = New System.Drawing.Size(98, 17)
        Me.cbSemValores.TabIndex = 278
        Me.cbSemValores.Text = "Without Values"
        Me.cbSemValores.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 504)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 266
        Me.Label5.Text = "PCF129"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(104, 432)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 24)
        Me.Label4.TabIndex = 265
        Me.Label4.Text = "Calculating ..."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 432)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 264
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.btnCancel.Appearance = Appearance1
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.Location = New System.Drawing.Point(216, 472)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 44)
        Me.btnCancel.TabIndex = 253
        Me.btnCancel.Text = "Return"
        '
        'btnPrint
        '
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.btnPrint.Appearance = Appearance2
        Me.btnPrint.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnPrint.Location = New System.Drawing.Point(88, 472)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 44)
        Me.btnPrint.TabIndex = 252
        Me.btnPrint.Text = "Print"
        '
        'PCF129_Imprime_Serie_Invoices
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(947, 528)
        Me.Controls.Add(Me.NicePanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PCF129_Imprime_Serie_Invoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RobotNet"
        Me.NicePanel1.ResumeLayout(False)
        Me.NicePanel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.sTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDtDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCopys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sTo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rbFormat1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat2 As System.Windows.Forms.RadioButton
    Friend WithEvents sDtDoc As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sCopys As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents cbSemValores As System.Windows.Forms.CheckBox
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbInvoices As System.Windows.Forms.RadioButton
    Friend WithEvents sInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents sFrom As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Grid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents rbRecibos1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRecibos2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbFormat4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbFormat3 As System.Windows.Forms.RadioButton
End Class
