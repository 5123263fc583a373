Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid

' Designer layout of PCFL23 (the items of a client order), whose InitializeComponent the first
' commit lacks: the order lines (Grid1), the selected line's figures (NicePanel5), the product
' finder whose rows are dragged onto the lines (NicePanel3, Grid2), the buttons and the context menu.
Partial Public Class PCFL23

    ''' <summary>Band with the product finder's columns, as Load names them.</summary>
    Friend Shared Function xProductBand() As UltraGridBand
        Dim b As New UltraGridBand("Products", -1)
        ' These names must match the keys Load uses to set widths and formats and to hide Recno,
        ' so renaming one breaks those lookups.
        Dim k() As String = {"Product", "Name", "Stock", "Price1", "Price2", "Price3", "Price4", "Price5", "Price6", "Recno"}
        For i As Integer = 0 To k.Length - 1
            ' Each column's position is its index in k, so Product is 0 and Recno is 9.
            b.Columns.Add(New UltraGridColumn(k(i), i))
        Next
        Return b
    End Function

    ''' <summary>The same tools in the manager and on its one toolbar.</summary>
    Friend Shared Sub xToolbar(ByVal m As UltraToolbarsManager, ByVal mName As String, ByVal ParamArray keys() As String)
        Dim tb As New UltraToolbar(mName)
        For Each k As String In keys
            ' The caption is set only on the manager's tool. The toolbar gets its own ButtonTool
            ' with the same key, and Toolbar1_ToolClick compares that key, for example "Return".
            Dim t As New ButtonTool(k) : t.SharedProps.Caption = k : m.Tools.Add(t)
            tb.NonInheritedTools.Add(New ButtonTool(k))
        Next
        tb.DockedColumn = 0 : tb.DockedRow = 0 : tb.Text = mName
        m.Toolbars.Add(tb)
    End Sub

    ''' <summary>
    ''' Puts a caption and a bordered, right-aligned value on one row at height y. Both are 18 high,
    ''' so rows placed 22 apart do not overlap.
    ''' </summary>
    Private Sub xLabel(ByVal p As Control, ByVal caption As Label, ByVal t As String, ByVal value As Label, ByVal y As Integer)
        caption.Text = t : caption.Location = New Point(8, y) : caption.Size = New Size(96, 18)
        value.Location = New Point(108, y) : value.Size = New Size(130, 18) : value.TextAlign = ContentAlignment.MiddleRight
        value.BorderStyle = BorderStyle.FixedSingle
        p.Controls.Add(caption) : p.Controls.Add(value)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.m1View = New MenuItem("View item  (V)") : Me.m1Add = New MenuItem("Add item  (A)") : Me.m1Mod = New MenuItem("Modify item  (M)")
        Me.m1Del = New MenuItem("Delete item  (E)") : Me.MenuItem21 = New MenuItem("-") : Me.m1Tot = New MenuItem("Totals  (T)")
        Me.miCopyEnc = New MenuItem("from another Order") : Me.miCopyOrc = New MenuItem("from a Quotation")
        Me.m1Copy = New MenuItem("Copy items", New MenuItem() {Me.miCopyEnc, Me.miCopyOrc})
        Me.MenuItem22 = New MenuItem("-") : Me.m1Mem = New MenuItem("Memorize product code  (Z)") : Me.m1Prod = New MenuItem("New product  (N)")
        Me.L23Context = New ContextMenu(New MenuItem() {Me.m1View, Me.m1Add, Me.m1Mod, Me.m1Del, Me.MenuItem21, Me.m1Tot, Me.m1Copy, Me.MenuItem22, Me.m1Mem, Me.m1Prod})
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.Toolbar1 = New UltraToolbarsManager(Me.components)
        Me.Panel1 = New Panel : Me._Panel1_Toolbars_Dock_Area_Top = New UltraToolbarsDockArea
        Me.NicePanel2 = New PureComponents.NicePanel.NicePanel : Me.NicePanel3 = New PureComponents.NicePanel.NicePanel
        Me.NicePanel5 = New PureComponents.NicePanel.NicePanel : Me.Panel2 = New Panel
        Me.Grid1 = New C1.Win.C1FlexGrid.C1FlexGrid : Me.Grid2 = New UltraGrid
        Me.sProduct = New AxPOWEREDITLib.AxPowerEdit : Me.Label4 = New Label
        Me.btnFam = New Infragistics.Win.Misc.UltraButton : Me.btnGen = New Infragistics.Win.Misc.UltraButton : Me.btnNom = New Infragistics.Win.Misc.UltraButton
        Me.btnPrev = New Infragistics.Win.Misc.UltraButton : Me.btnNext = New Infragistics.Win.Misc.UltraButton : Me.btnHeader = New Infragistics.Win.Misc.UltraButton
        Me.btnAdd = New Infragistics.Win.Misc.UltraButton : Me.btnPrint = New Infragistics.Win.Misc.UltraButton : Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        Me.sQuant = New Label : Me.sUnit = New Label : Me.sDesct = New Label : Me.sPrc = New Label : Me.sValor = New Label
        Me.sIVA = New Label : Me.sIvaAmt = New Label : Me.sTotal = New Label : Me.sCusto = New Label : Me.sLucro = New Label
        Me.sMargem = New Label : Me.sEncCli = New Label : Me.sEmb = New Label
        Me.Label1 = New Label : Me.Label2 = New Label : Me.Label6 = New Label : Me.Label7 = New Label : Me.Label8 = New Label
        Me.Label9 = New Label : Me.Label10 = New Label : Me.Label11 = New Label : Me.Label12 = New Label : Me.Label13 = New Label
        Me.Label14 = New Label : Me.Label21 = New Label : Me.Label22 = New Label
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        ' Toolbar
        Me.Panel1.Dock = DockStyle.Top : Me.Panel1.Height = 44
        Me._Panel1_Toolbars_Dock_Area_Top.DockedPosition = DockedPosition.Top
        Me._Panel1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.Toolbar1
        Me.Panel1.Controls.Add(Me._Panel1_Toolbars_Dock_Area_Top)
        Me.Toolbar1.DockWithinContainer = Me.Panel1
        xToolbar(Me.Toolbar1, "L23", "Return", "Clients", "Supplier", "Prod", "Help")
        ' Order lines
        Me.NicePanel2.Location = New Point(4, 48) : Me.NicePanel2.Size = New Size(744, 330)
        Me.NicePanel2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Grid1.Dock = DockStyle.Fill
        Me.Grid1.Cols.Count = 11
        Dim caps() As String = {"", "Product", "Description", "Quant", "Unit price", "Disc. %", "Value", "Delivered", "Pack", "Expected", "Rec"}
        Dim wid() As Integer = {12, 90, 200, 60, 80, 60, 80, 60, 40, 72, 40}
        For i As Integer = 0 To 10
            Me.Grid1.Cols(i).Caption = caps(i) : Me.Grid1.Cols(i).Width = wid(i)
        Next
        Me.NicePanel2.Controls.Add(Me.Grid1)
        ' Selected line
        Me.NicePanel5.Location = New Point(752, 48) : Me.NicePanel5.Size = New Size(250, 330)
        Me.NicePanel5.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        xLabel(NicePanel5, Label1, "Quantity", sQuant, 30) : xLabel(NicePanel5, Label2, "Unit price", sUnit, 52)
        xLabel(NicePanel5, Label6, "Discounts", sDesct, 74) : xLabel(NicePanel5, Label7, "Net unit", sPrc, 96)
        xLabel(NicePanel5, Label8, "Value", sValor, 118) : xLabel(NicePanel5, Label9, "VAT %", sIVA, 140)
        xLabel(NicePanel5, Label21, "VAT", sIvaAmt, 162) : xLabel(NicePanel5, Label22, "Total", sTotal, 184)
        xLabel(NicePanel5, Label10, "Cost", sCusto, 206) : xLabel(NicePanel5, Label11, "Profit", sLucro, 228)
        xLabel(NicePanel5, Label12, "Margin %", sMargem, 250) : xLabel(NicePanel5, Label13, "Client order", sEncCli, 272)
        xLabel(NicePanel5, Label14, "Packing", sEmb, 294)
        ' Product finder
        Me.NicePanel3.Location = New Point(4, 382) : Me.NicePanel3.Size = New Size(998, 250)
        Me.NicePanel3.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.NicePanel3.HeaderText = "Products: enter a code, a name or a generic reference, then drag a row onto the order"
        Me.Label4.Text = "Product" : Me.Label4.Location = New Point(8, 30) : Me.Label4.Size = New Size(60, 18)
        Me.sProduct.Location = New Point(72, 28) : Me.sProduct.Size = New Size(140, 21)
        Me.btnFam.Text = "Family" : Me.btnFam.Location = New Point(220, 26) : Me.btnFam.Size = New Size(80, 24)
        Me.btnNom.Text = "Name" : Me.btnNom.Location = New Point(304, 26) : Me.btnNom.Size = New Size(80, 24)
        Me.btnGen.Text = "Generic" : Me.btnGen.Location = New Point(388, 26) : Me.btnGen.Size = New Size(80, 24)
        Me.Grid2.Location = New Point(8, 56) : Me.Grid2.Size = New Size(982, 186)
        Me.Grid2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Grid2.DisplayLayout.BandsSerializer.Add(xProductBand())
        Me.NicePanel3.Controls.AddRange(New Control() {Me.Label4, Me.sProduct, Me.btnFam, Me.btnNom, Me.btnGen, Me.Grid2})
        ' Buttons
        Me.Panel2.Dock = DockStyle.Bottom : Me.Panel2.Height = 44
        Dim b() As Infragistics.Win.Misc.UltraButton = {btnPrev, btnNext, btnHeader, btnAdd, btnPrint, btnReturn}
        Dim t() As String = {"< Previous", "Next >", "Header", "Add item", "Print", "Return"}
        For i As Integer = 0 To 5
            b(i).Text = t(i) : b(i).Location = New Point(8 + i * 112, 6) : b(i).Size = New Size(104, 32)
            Me.Panel2.Controls.Add(b(i))
        Next
        Me.ToolTip1.AutoPopDelay = 15000 : Me.ToolTip1.InitialDelay = 100 : Me.ToolTip1.ShowAlways = True
        Me.ClientSize = New Size(1006, 680)
        Me.Controls.AddRange(New Control() {Me.NicePanel2, Me.NicePanel5, Me.NicePanel3, Me.Panel2, Me.Panel1})
        Me.KeyPreview = True
        Me.Name = "PCFL23"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "RobotNet - Order Items"
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
