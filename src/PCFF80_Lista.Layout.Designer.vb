' Form design of the supplier orders list (controls declared in PCFF80_Lista.vb and PCFF80_Lista.Designer.vb).
Partial Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu0F")
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("Toolbar1")
        Dim miFactFor As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miFactFor")
        Dim miEncBob As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncBob")
        Dim miControlo As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miControlo")
        Dim miAddNewCli As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewCli")
        Dim miAddNewForn As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewForn")
        Dim miAddNewProd As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miAddNewProd")
        Dim miUtil As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miUtil")
        Dim miUtilCalc As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalc")
        Dim miUtilEmail As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilEmail")
        Dim miUtilCalend As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilCalend")
        Dim miUtilProfile As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilProfile")
        Dim miUtilConfig As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miUtilConfig")
        Dim miDataDict As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miDataDict")
        Dim miReportGen1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miReportGen1")
        Dim miInternetSpeed As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miInternetSpeed")
        Dim miHelp As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("miHelp")
        Dim miHelpManual As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpManual")
        Dim miWebPage As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miWebPage")
        Dim miHelpReadme As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpReadme")
        Dim miHelpVersion As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Clients")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Supplier")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Prod")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Up")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Pg Dn")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calc")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calend")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("CRM")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Help")
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
        Me.eBar = New PureComponents.Navigator.Navigator
        Me.Group1 = New PureComponents.Navigator.Group
        Me.Group2 = New PureComponents.Navigator.Group
        Me.Group3 = New PureComponents.Navigator.Group
        Me.Group4 = New PureComponents.Navigator.Group
        Me.Group5 = New PureComponents.Navigator.Group
        Me.Group6 = New PureComponents.Navigator.Group
        Me.Group7 = New PureComponents.Navigator.Group
        Me.Group8 = New PureComponents.Navigator.Group
        Me.Group9 = New PureComponents.Navigator.Group
        Me.Node1 = New PureComponents.Navigator.Node
        Me.Node2 = New PureComponents.Navigator.Node
        Me.Node3 = New PureComponents.Navigator.Node
        Me.ContextF80 = New System.Windows.Forms.ContextMenu
        Me.miAdd = New System.Windows.Forms.MenuItem
        Me.miView = New System.Windows.Forms.MenuItem
        Me.miHeader = New System.Windows.Forms.MenuItem
        Me.miDetails = New System.Windows.Forms.MenuItem
        Me.miPrint = New System.Windows.Forms.MenuItem
        Me.miPrintPor = New System.Windows.Forms.MenuItem
        Me.miPrintSpa = New System.Windows.Forms.MenuItem
        Me.miPrintEng = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.miDelete = New System.Windows.Forms.MenuItem
        Me.miMudaNum = New System.Windows.Forms.MenuItem
        Me.miRecalc = New System.Windows.Forms.MenuItem
        Me.miGera = New System.Windows.Forms.MenuItem
        Me.miArquivo = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.miFind = New System.Windows.Forms.MenuItem
        Me.miFindNum = New System.Windows.Forms.MenuItem
        Me.miFindFor = New System.Windows.Forms.MenuItem
        Me.miFindDate = New System.Windows.Forms.MenuItem
        Me.miSeq = New System.Windows.Forms.MenuItem
        Me.miSeqNum = New System.Windows.Forms.MenuItem
        Me.miSeqFor = New System.Windows.Forms.MenuItem
        Me.miSeqDate = New System.Windows.Forms.MenuItem
        Me.SubMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.SubMenu2 = New System.Windows.Forms.ContextMenu
        Me.miFindEnc2 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.miFindCli2 = New System.Windows.Forms.MenuItem
        Me.miFindDate2 = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.MainMenu0F = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Toolbar1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me._PCF280_Lista_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._Panel1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.StatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.VScroll1 = New Infragistics.Win.UltraWinScrollBar.UltraScrollBar
        Me.NicePanel1 = New PureComponents.NicePanel.NicePanel
        Me.sChave = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.sDate = New AxPOWEREDITLib.AxPowerEdit
        Me.btnOK = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMenu0F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.NicePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'eBar
        '
        Me.eBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.eBar.Groups.AddRange(New PureComponents.Navigator.Group() {Me.Group1, Me.Group2, Me.Group3, Me.Group4, Me.Group5, Me.Group6, Me.Group7, Me.Group8, Me.Group9})
        Me.eBar.Name = "eBar"
        Me.eBar.Size = New System.Drawing.Size(188, 632)
        Me.eBar.TabIndex = 193
        Me.Group1.Navigator = Me.eBar
        Me.Group1.Text = "Invoicing"
        Me.Group2.Navigator = Me.eBar
        Me.Group2.Text = "Client Orders"
        Me.Group3.Navigator = Me.eBar
        Me.Group3.Text = "Quotations"
        Me.Group4.Navigator = Me.eBar
        Me.Group4.Text = "Received"
        Me.Group5.Navigator = Me.eBar
        Me.Group5.Text = "Receivables"
        Me.Group6.Navigator = Me.eBar
        Me.Group6.Text = "Purchases"
        Me.Group7.Navigator = Me.eBar
        Me.Group7.Text = "Supplier Orders"
        Me.Group8.Navigator = Me.eBar
        Me.Group8.Text = "Payments"
        Me.Group9.Navigator = Me.eBar
        Me.Group9.Text = "Payables"
        Me.Group7.Nodes.AddRange(New PureComponents.Navigator.Node() {Me.Node1, Me.Node2, Me.Node3})
        Me.Node1.Group = Me.Group7
        Me.Node1.Navigator = Me.eBar
        Me.Node1.Text = "All"
        Me.Node2.Group = Me.Group7
        Me.Node2.Navigator = Me.eBar
        Me.Node2.Text = "Pending"
        Me.Node3.Group = Me.Group7
        Me.Node3.Navigator = Me.eBar
        Me.Node3.Text = "Completas"
        '
        'ContextF80
        '
        Me.ContextF80.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miAdd, Me.miView, Me.miPrint, Me.MenuItem79, Me.miDelete, Me.miMudaNum, Me.miRecalc, Me.miGera, Me.miArquivo, Me.MenuItem3, Me.miFind, Me.miSeq})
        Me.miAdd.Index = 0
        Me.miAdd.Text = "Add"
        Me.miView.Index = 1
        Me.miView.Text = "View"
        Me.miView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miHeader, Me.miDetails})
        Me.miHeader.Index = 0
        Me.miHeader.Text = "Header"
        Me.miDetails.Index = 1
        Me.miDetails.Text = "Items"
        Me.miPrint.Index = 2
        Me.miPrint.Text = "Print"
        Me.miPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miPrintPor, Me.miPrintSpa, Me.miPrintEng})
        Me.miPrintPor.Index = 0
        Me.miPrintPor.Text = "Portuguese"
        Me.miPrintSpa.Index = 1
        Me.miPrintSpa.Text = "Spanish"
        Me.miPrintEng.Index = 2
        Me.miPrintEng.Text = "English"
        Me.MenuItem79.Index = 3
        Me.MenuItem79.Text = "-"
        Me.miDelete.Index = 4
        Me.miDelete.Text = "Delete"
        Me.miMudaNum.Index = 5
        Me.miMudaNum.Text = "Change Supplier"
        Me.miRecalc.Index = 6
        Me.miRecalc.Text = "Recalculate"
        Me.miGera.Index = 7
        Me.miGera.Text = "Generate Orders"
        Me.miArquivo.Index = 8
        Me.miArquivo.Text = "Documents Archive"
        Me.MenuItem3.Index = 9
        Me.MenuItem3.Text = "-"
        Me.miFind.Index = 10
        Me.miFind.Text = "Find"
        Me.miFind.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindNum, Me.miFindFor, Me.miFindDate})
        Me.miFindNum.Index = 0
        Me.miFindNum.Text = "Number"
        Me.miFindFor.Index = 1
        Me.miFindFor.Text = "Supplier"
        Me.miFindDate.Index = 2
        Me.miFindDate.Text = "Date"
        Me.miSeq.Index = 11
        Me.miSeq.Text = "Sequence"
        Me.miSeq.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miSeqNum, Me.miSeqFor, Me.miSeqDate})
        Me.miSeqNum.Index = 0
        Me.miSeqNum.Text = "Number"
        Me.miSeqFor.Index = 1
        Me.miSeqFor.Text = "Supplier"
        Me.miSeqDate.Index = 2
        Me.miSeqDate.Text = "Date"
        '
        'SubMenu1
        '
        Me.SubMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem1, Me.MenuItem7})
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Header"
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "Items"
        '
        'SubMenu2
        '
        Me.SubMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miFindEnc2, Me.MenuItem2, Me.miFindCli2, Me.miFindDate2})
        Me.miFindEnc2.Index = 0
        Me.miFindEnc2.Text = "Order"
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        Me.miFindCli2.Index = 2
        Me.miFindCli2.Text = "Supplier"
        Me.miFindDate2.Index = 3
        Me.miFindDate2.Text = "Date"
        '
        'Grid1
        '
        Me.Grid1.AllowEditing = False
        Me.Grid1.BackColor = System.Drawing.Color.Lavender
        Me.Grid1.ColumnInfo = "13,1,0,0,0,85,Columns:0{Width:17;Caption:"""";}" & ControlChars.Tab & "1{Width:70;Caption:""Supplier"";}" & ControlChars.Tab & "2{Width:80;Caption:""Date"";}" & ControlChars.Tab & "3{Width:70;Caption:""Order"";}" & ControlChars.Tab & "4{Width:220;Caption:""Name"";}" & ControlChars.Tab & "5{Width:30;Caption:""St"";}" & ControlChars.Tab & "6{Width:90;Caption:""Total"";}" & ControlChars.Tab & "7{Width:80;Caption:""Expected"";}" & ControlChars.Tab & "8{Width:40;Caption:""Cur."";}" & ControlChars.Tab & "9{Width:80;Caption:""Rate"";}" & ControlChars.Tab & "10{Width:90;Caption:""Total (base)"";}" & ControlChars.Tab & "11{Width:200;Caption:""Notes"";}" & ControlChars.Tab & "12{Width:0;Caption:""Rec"";Visible:False;}"
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.ExtendLastCol = True
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Rows.Count = 1
        Me.Grid1.Rows.DefaultSize = 18
        Me.Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.Grid1.Size = New System.Drawing.Size(1081, 632)
        Me.Grid1.TabIndex = 182
        '
        'MainMenu0F
        '
        Me.MainMenu0F.DockWithinContainer = Me
        Me.MainMenu0F.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miFactFor, miUtil, miHelp})
        UltraToolbar1.Text = "Main Menu Supplier Orders"
        Me.MainMenu0F.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        miFactFor.SharedPropsInternal.Caption = "Options"
        miFactFor.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miEncBob, miControlo, miAddNewCli, miAddNewForn, miAddNewProd})
        miEncBob.SharedPropsInternal.Caption = "Reels"
        miControlo.SharedPropsInternal.Caption = "Orders Control"
        miAddNewCli.SharedPropsInternal.Caption = "New Client"
        miAddNewForn.SharedPropsInternal.Caption = "New Supplier"
        miAddNewProd.SharedPropsInternal.Caption = "New Product"
        miUtil.SharedPropsInternal.Caption = "Utilities"
        miUtil.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miUtilCalc, miUtilEmail, miUtilCalend, miUtilProfile, miUtilConfig, miDataDict, miReportGen1, miInternetSpeed})
        miUtilCalc.SharedPropsInternal.Caption = "Calculator"
        miUtilEmail.SharedPropsInternal.Caption = "E-mail"
        miUtilCalend.SharedPropsInternal.Caption = "Calendar"
        miUtilProfile.SharedPropsInternal.Caption = "Profile"
        miUtilConfig.SharedPropsInternal.Caption = "Configuration"
        miDataDict.SharedPropsInternal.Caption = "Data Dictionary"
        miReportGen1.SharedPropsInternal.Caption = "Report Generator"
        miInternetSpeed.SharedPropsInternal.Caption = "Internet Speed"
        miHelp.SharedPropsInternal.Caption = "Help"
        miHelp.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {miHelpManual, miWebPage, miHelpReadme, miHelpVersion})
        miHelpManual.SharedPropsInternal.Caption = "Manual"
        miWebPage.SharedPropsInternal.Caption = "Web Page"
        miHelpReadme.SharedPropsInternal.Caption = "Read Me"
        miHelpVersion.SharedPropsInternal.Caption = "Version"
        '
        'Toolbar1
        '
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12})
        UltraToolbar2.Text = "Toolbar1"
        Me.Toolbar1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar2})
        ButtonTool1.SharedPropsInternal.Caption = "Clients"
        ButtonTool2.SharedPropsInternal.Caption = "Supplier"
        ButtonTool3.SharedPropsInternal.Caption = "Prod"
        ButtonTool4.SharedPropsInternal.Caption = "Menu"
        ButtonTool5.SharedPropsInternal.Caption = "Pg Up"
        ButtonTool6.SharedPropsInternal.Caption = "Pg Dn"
        ButtonTool7.SharedPropsInternal.Caption = "Calc"
        ButtonTool8.SharedPropsInternal.Caption = "Calend"
        ButtonTool9.SharedPropsInternal.Caption = "Email"
        ButtonTool10.SharedPropsInternal.Caption = "CRM"
        ButtonTool11.SharedPropsInternal.Caption = "Exit"
        ButtonTool12.SharedPropsInternal.Caption = "Help"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1288, 64)
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.Name = "_Panel1_Toolbars_Dock_Area_Top"
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.Name = "_PCF280_Lista_Toolbars_Dock_Area_Top"
        Me._PCF280_Lista_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MainMenu0F
        '
        'StatusBar1
        '
        UltraStatusPanel1.Key = "SysName"
        UltraStatusPanel1.Text = "JalvoTro"
        UltraStatusPanel1.Width = 100
        UltraStatusPanel2.Key = "Version"
        UltraStatusPanel2.Text = ""
        UltraStatusPanel2.Width = 120
        UltraStatusPanel3.Key = "Licence"
        UltraStatusPanel3.Text = "Licensed to:"
        UltraStatusPanel3.Width = 370
        UltraStatusPanel4.Key = "Copyright"
        UltraStatusPanel4.Text = ""
        UltraStatusPanel4.Width = 250
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4})
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(19, 632)
        '
        'NicePanel1 (the find panel)
        '
        Me.NicePanel1.Controls.Add(Me.sChave)
        Me.NicePanel1.Controls.Add(Me.sDate)
        Me.NicePanel1.Controls.Add(Me.btnOK)
        Me.NicePanel1.Controls.Add(Me.btnCancel)
        Me.NicePanel1.HeaderText = "Encontra Encomenda"
        Me.NicePanel1.Location = New System.Drawing.Point(420, 220)
        Me.NicePanel1.Name = "NicePanel1"
        Me.NicePanel1.Size = New System.Drawing.Size(300, 120)
        Me.sChave.Location = New System.Drawing.Point(20, 40)
        Me.sChave.Name = "sChave"
        Me.sChave.Size = New System.Drawing.Size(160, 21)
        Me.sDate.Location = New System.Drawing.Point(20, 40)
        Me.sDate.Name = "sDate"
        Me.sDate.Size = New System.Drawing.Size(100, 21)
        Me.btnOK.Location = New System.Drawing.Point(120, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(205, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Text = "Cancel"
        '
        'PCFF80_Lista
        '
        Me.ClientSize = New System.Drawing.Size(1288, 748)
        Me.Controls.Add(Me.NicePanel1)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.eBar)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me._PCF280_Lista_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me.StatusBar1)
        Me.KeyPreview = True
        Me.Name = "PCFF80_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalvoTro - Supplier Orders"
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainMenu0F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NicePanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
