Imports System.Windows.Forms
Imports ElteVan
Imports ElteVan.Tests.ClientTests

''' <summary>Suppliers (issue 16): the supplier list PCFFOR and the screens it opens, on a
''' database made by the first start, with suppliers added through PCFFOR_Novo.</summary>
<Collection("program")>
Public Class SupplierTests

    ''' <summary>Logged in; S001 added from the list's "Add" menu, S002 from the toolbar key every
    ''' module list has (miAddNewForn); the supplier list open (not modal).</summary>
    Private Shared Function Start() As PCFFOR
        LoggedIn()
        Dim l As New PCFFOR
        l.Show()
        Click(l, "mxAdd_Click", NewSupplier("S001", "NORTH CABLES LTD", "2 Mill Road"))
        Click(Nothing, "miAddNewForn", NewSupplier("S002", "ALPHA METALS", ""))
        ' the list does not refresh after an addition: open it again
        l.Dispose()
        l = New PCFFOR
        l.Show()
        Return l
    End Function

    Private Shared Function NewSupplier(ByVal code As String, ByVal name As String, ByVal addr As String) As Func(Of Form, Boolean)
        Return Answer(Of PCFFOR_Novo)(Sub(n)
                                          n.sForCode.Text = code : n.sForNm.Text = name : n.sAddr1.Text = addr : n.sCity.Text = "Sheffield"
                                          Ui.Raise(n, "btnSave_Click")
                                      End Sub)
    End Function

    ''' <summary>Arms the list's action by its key letter and runs it on the row of this supplier
    ''' with Enter, as the keyboard does.</summary>
    Private Shared Sub OnRow(ByVal l As PCFFOR, ByVal code As String, ByVal letter As Char, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Dim r = RowOf(l.Grid2, code)
        Assert.True(r > 0, code & " not in the list")
        l.Grid2.Row = r
        Ui.Raise(l, "Grid2_KeyPress", New KeyPressEventArgs(letter))
        Key(l, ChrW(13), answers)
    End Sub

    Private Shared Sub Key(ByVal l As PCFFOR, ByVal k As Char, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Click(l, "Grid2_KeyPress", New KeyPressEventArgs(k), answers)
    End Sub

    ''' <summary>A key of the list's main menu.</summary>
    Private Shared Sub Menu(ByVal l As PCFFOR, ByVal k As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Click(l, "MainMenu01_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool(k), Nothing), answers)
    End Sub

    ''' <summary>Clicks a key of the list's toolbar as the mouse does: the toolbar raises ToolClick to
    ''' the handlers the list joined to it.</summary>
    Private Shared Sub Tool(ByVal l As PCFFOR, ByVal k As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Dim b = Ui.All(l).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(
            Function(i) TypeOf i.Tag Is Infragistics.Win.UltraWinToolbars.ToolBase AndAlso CType(i.Tag, Infragistics.Win.UltraWinToolbars.ToolBase).Key = k)
        Using New Ui(answers)
            b.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub SupplierToolbarKeysRunOnce()
        Dim l = Start()
        ' CRM arms the list for the supplier's activities; the general CRM list does not open
        Dim general As Boolean
        Tool(l, "CRM", Answer(Of PCFCLI_CRM_Lista_Activities)(Sub(c) general = True))
        Assert.False(general)
        Assert.Equal("Activities", mFunction)
        ' the card key arms the card, with no "not defined"; Enter opens the card of the row
        Tool(l, "Ficha")
        Assert.False(Said("not defined"))
        Dim seen As String = Nothing
        l.Grid2.Row = RowOf(l.Grid2, "S002")
        Key(l, ChrW(13), Answer(Of PCFFOR_Ficha_Supplier)(Sub(c) seen = c.sForNm.Text))
        Assert.Equal("ALPHA METALS", seen)
        ' one page down: both suppliers are on the first page, so the end of the file is said once
        Tool(l, "Pg Dn")
        Assert.Equal(1, Ui.Messages.Where(Function(m) m.Contains("End of file")).Count())
        l.Dispose()
    End Sub

    <Fact>
    Public Sub SupplierListSearchCardNewSupplierModifyAndSave()
        Dim l = Start()
        Assert.Equal(1, RowOf(l.Grid2, "S001"))
        Assert.Equal(2, RowOf(l.Grid2, "S002"))
        ' a blank name is refused; a code already there too
        Dim refused, twice As Boolean
        Click(l, "mxAdd_Click", Answer(Of PCFFOR_Novo)(Sub(n)
                                                           n.sForCode.Text = "S003"
                                                           Ui.Raise(n, "btnSave_Click")
                                                           refused = Said("Supplier name must be entered")
                                                           n.sForCode.Text = "s001" : n.sForNm.Text = "COPY"
                                                           Ui.Raise(n, "btnSave_Click")
                                                           twice = Said("Supplier already exists")
                                                       End Sub))
        Assert.True(refused)
        Assert.True(twice)
        Assert.Null(Field(fPCFFOR, "PCFFOR1", "S003", "F_NAME"))
        ' search by name (N): ALPHA comes first
        Key(l, "N"c, Answer(Of PCFCLI_Pesquisa)(Sub(p)
                                                   p.sText.Text = "ALPHA" : Ui.Raise(p, "btnOk_Click")
                                               End Sub))
        Assert.Equal(1, RowOf(l.Grid2, "S002"))
        Assert.Equal(2, RowOf(l.Grid2, "S001"))
        ' the card (V): a blank name is refused, then modified and saved
        Dim seen As String = Nothing
        OnRow(l, "S001", "V"c, Answer(Of PCFFOR_Ficha_Supplier)(Sub(c)
                                                                    seen = c.sForNm.Text
                                                                    c.sForNm.Text = ""
                                                                    Ui.Raise(c, "btnSave_Click")
                                                                    refused = Said("Supplier name must be entered")
                                                                    c.sForNm.Text = "NORTH CABLES PLC" : c.sContact.Text = "Tom Baker"
                                                                    Ui.Raise(c, "btnSave_Click")
                                                                End Sub))
        Assert.Equal("NORTH CABLES LTD", seen)
        Assert.True(refused)
        Assert.Equal("NORTH CABLES PLC", Field(fPCFFOR, "PCFFOR1", "S001", "F_NAME"))
        Assert.Equal("Tom Baker", Field(fPCFFOR, "PCFFOR1", "S001", "F_CONTACT"))
        ' the list shows the new name after the card
        Assert.Equal("NORTH CABLES PLC", Trim(CStr(l.Grid2.GetData(RowOf(l.Grid2, "S001"), 2))))
        l.Dispose()
    End Sub

    ''' <summary>Documents of S001 as the purchases, payments and supplier orders screens leave
    ''' them: invoice E0000001 of 246.00 with its line (4 x 50.00 + VAT), its payable, a payment of
    ''' 100.00, and an order line of 20 (5 received).</summary>
    Private Shared Sub Documents()
        Dim d = Today.AddDays(-3)
        Rec(fPCFENT, "F_TYPE", "F", "F_NUMBER", "E0000001", "F_CLIENT", "S001", "F_NAME", "NORTH CABLES LTD", "F_INV_DT", d, "F_STATUS", "B",
            "F_MOEDA", "GBP", "F_CAMBIO", 1.0, "F_TOTLIQ", 246.0, "F_IVA", 46.0)
        Rec(fPCFMOV, "A_TYPE", "1", "A_NUMBER", "E0000001", "A_LINHA", "001", "A_CLIENT", "S001", "A_PRODUCT", "P1", "A_DESC_1", "COPPER WIRE",
            "A_DATE", d, "A_DOC_TP", "F", "A_STATUS", "B", "A_MOEDA", "GBP", "A_CAMBIO", 1.0, "A_QUANT", 4.0, "A_UNIT", 50.0, "A_IVA", 23.0)
        Rec(fPCFPAY, "P_ACCOUNT", "S001", "P_TYPE", "F", "P_DOCUM", "E0000001", "P_DATE", d, "P_VENC_DT", Today.AddDays(27), "P_TOTAL", 246.0, "P_PAID", 100.0)
        Rec(fPCFPAG, "R_ACCOUNT", "S001", "R_TYPE", "F", "R_DOCUM", "PAG00001", "R_ENTRY_DT", Today, "R_METHOD", "CHQ", "R_VALUE", 100.0)
        Rec(fPCFEIT, "I_NUMBER", "O0000001", "I_LINHA", "001", "I_SUPPLIER", "S001", "I_STATUS", "A", "I_PRODUCT", "P1", "I_DESC_1", "COPPER WIRE",
            "I_QUANT", 20.0, "I_DELIVERE", 5.0, "I_UNIT", 2.0, "I_DATE", d, "I_PREVISTA", Today.AddDays(4), "I_MOEDA", "GBP", "I_CAMBIO", 1.0)
    End Sub

    <Fact>
    Public Sub SupplierAccountInvoicesOrdersTransactions()
        Dim l = Start()
        Documents()
        Dim seen As String = Nothing, tot As String = Nothing
        OnRow(l, "S001", "S"c, Answer(Of PCFFOR_Conta_Corrente)(Sub(c)
                                                                    seen = Cells(c.Grid1)
                                                                    tot = c.lTotal.Text
                                                                End Sub))
        Assert.StartsWith("2|", seen)
        Assert.Contains("E0000001", seen)
        Assert.Contains("Balance: 146.00", tot)   ' 246.00 owed less the payment
        OnRow(l, "S001", "F"c, Answer(Of PCFFOR_Invoices)(Sub(c)
                                                              seen = Cells(c.Grid1)
                                                              c.Grid1.CurrentCell = c.Grid1.Rows(0).Cells(0)
                                                              tot = Cells(c.Grid2)
                                                          End Sub))
        Assert.Contains("E0000001", seen)
        Assert.Contains("COPPER WIRE", tot)
        OnRow(l, "S001", "E"c, Answer(Of PCFFOR_Encomendas)(Sub(c) seen = Cells(c.UltraGrid1)))
        Assert.StartsWith("1|", seen)
        Assert.Contains("O0000001", seen)
        Assert.Contains("|15|", seen)   ' still to receive
        OnRow(l, "S001", "T"c, Answer(Of PCFFOR_Transacções)(Sub(c)
                                                                  seen = Cells(c.Grid1)
                                                                  tot = c.lTotal.Text
                                                              End Sub))
        Assert.Contains("COPPER WIRE", seen)
        Assert.Contains("Total: 200.00", tot)
        l.Dispose()
    End Sub

    <Fact>
    Public Sub SupplierLabelsAndListReport()
        Dim l = Start()
        ' mailing labels: suppliers with an address only (S002 has none)
        Menu(l, "Mailing Labels", Answer(Of PCFFOR_Labels)(Sub(f) Click(f, "btnPrint_Click", Report())))
        Assert.Contains("2 Mill Road", PrintedText())
        Assert.DoesNotContain("ALPHA", PrintedText())
        ' the list of suppliers in name order
        Menu(l, "List of Suppliers", Answer(Of PCFMAP_FOR_Lista_Suppliers)(Sub(f)
                                                                              f.rbName.Checked = True
                                                                              Click(f, "btnPrint_Click", Report())
                                                                          End Sub))
        Dim t = PrintedText()
        Assert.True(t.IndexOf("ALPHA METALS") >= 0 AndAlso t.IndexOf("ALPHA METALS") < t.IndexOf("NORTH CABLES"), t)
        l.Dispose()
    End Sub
End Class
