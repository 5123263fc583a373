Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan

''' <summary>Purchases, supplier orders, payables and payments (issue 14): PCF280_Lista, PCFF80_Lista,
''' PCF780_Lista, PCF770_Lista, PCF700_Lista_CP and the screens they open.</summary>
<Collection("program")>
Public Class PurchaseTests

    ''' <summary>A new database made by the first start, the operator logged in, supplier F001 made
    ''' with PCFFOR_Novo and two products with PCFPRO_Novo (10.00 and 50.00, VAT 23%).</summary>
    Private Shared P1, P2 As String

    ''' <summary>
    ''' Builds the shared starting point each test calls first: a fresh database from FirstStart,
    ''' the operator logged in, supplier F001, and the two products whose codes are kept in P1 and
    ''' P2 for the asserts.
    ''' </summary>
    Private Shared Sub NewCompany()
        Dim f = FirstStart()
        ' The login runs in its own Ui scope, which is disposed before the supplier and products
        ' are made in a second scope.
        Using New Ui()
            LogIn(f, Oper, Pass)
        End Using
        ' After the login, F180 is disposed and its shared reference cleared, then the first-start
        ' form f is disposed as well.
        F180.Dispose() : F180 = Nothing
        f.Dispose()
        ' The code is cut to mProdlen - 1 characters and a final digit is added, so it fills the
        ' product code length exactly when that length is at most 23. For mProdlen = 8, "P1" plus
        ' zeros cut to 7 characters gives "P100000", then "P1000001". P2 differs in its last
        ' character, so the two codes never clash.
        P1 = Left("P1" & New String("0"c, 20), mProdlen - 1) & "1"
        P2 = Left("P2" & New String("0"c, 20), mProdlen - 1) & "2"
        Using New Ui()
            Dim s As New PCFFOR_Novo
            s.Show()
            ' Supplier F001 must exist before any document, order or payment below chooses it in a
            ' supplier box.
            s.sForCode.Text = "F001" : s.sForNm.Text = "STEEL SUPPLIES LTD"
            Ui.Raise(s, "btnSave_Click")
            ' The costs 10 and 50 are the unit prices the totals in the tests are worked from.
            Product(P1, "CABLE 3X2.5", "10")
            Product(P2, "SWITCH", "50")
        End Using
    End Sub

    Private Shared Sub Product(ByVal code As String, ByVal name As String, ByVal cost As String)
        Dim p As New PCFPRO_Novo
        p.Show()
        ' The sale price is twice the cost, so "10" gives "20" and "50" gives "100". CDbl parses
        ' the cost string with the current culture before doubling.
        p.sProduct.Text = code : p.sName.Text = name : p.sCusto.Text = cost : p.sVen1E.Text = CStr(2 * CDbl(cost)) : p.sIVA.Text = "23"
        Ui.Raise(p, "btnSave_Click")
    End Sub

    ''' <summary>The screens the answers dealt with, disposed at the end of each test (Mono's
    ''' finalizer of a form left undisposed fails and delays the end of the run).</summary>
    Private Shared ReadOnly Answered As New List(Of Form)

    ''' <summary>
    ''' Disposes each recorded form that is still open and then empties the list, so the next test
    ''' starts with none; each test calls it last.
    ''' </summary>
    Private Shared Sub DisposeAnswered()
        For Each f In Answered
            If Not f.IsDisposed Then f.Dispose()
        Next
        Answered.Clear()
    End Sub

    ''' <summary>An answer for the first form of type T that shows: runs act on it.</summary>
    Private Shared Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Func(Of Form, Boolean)
        ' The returned function returns False for any form not of type T, so several answers can
        ' share one Ui scope and each reacts to its own screen type. A match is added to Answered
        ' before act runs, so it is in the list DisposeAnswered works through even when act
        ' throws.
        Return Function(f)
                   If Not TypeOf f Is T Then Return False
                   Answered.Add(f)
                   Try
                       act(CType(f, T))
                   Catch ex As Exception
                       Console.WriteLine("answer to " & f.Name & " failed: " & ex.ToString())   ' the dialog then stays open
                       ' The bare Throw rethrows the same exception with its stack, after the
                       ' screen's name is written out.
                       Throw
                   End Try
                   ' True tells the caller that this answer took the form.
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' Reads one field of record rec of a data file, opening and closing the file around the read
    ''' so no table stays open between asserts.
    ''' </summary>
    Private Shared Function Field(ByVal file As String, ByVal rec As Integer, ByVal name As String) As Object
        XUSE(file, "SHARE")
        sx_Go(rec)
        ' A name starting with "#" reads the rest of the name as a Double; any other name gives
        ' the trimmed string. CObj gives both branches of If the common type Object, so
        ' "#F_TOTLIQ" returns a number and "F_NUMBER" returns text.
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    ''' <summary>
    ''' Counts records by walking from the top with sx_Skip until sx_Eof returns nonzero, so an
    ''' empty file gives 0.
    ''' </summary>
    Private Shared Function Count(ByVal file As String) As Integer
        XUSE(file, "SHARE")
        Dim n = 0
        sx_GoTop()
        Do While sx_Eof() = 0 : n += 1 : sx_Skip(1) : Loop
        sx_Close()
        Return n
    End Function

    ''' <summary>PCF222_AddItem: product by code (family search), quantity and price, saved.</summary>
    Private Shared Sub AddLine(ByVal a As PCF222_AddItem, ByVal prod As String, ByVal qty As String, ByVal unit As String)
        ' The code typed in sProduct feeds the family search. The double-click on Grid1 then takes
        ' the row found, and only after that are the quantity, price and 23% VAT filled in and
        ' saved.
        a.sProduct.Text = prod
        Ui.Raise(a, "btnFam_Click")
        Ui.Raise(a, "Grid1_DoubleClick")
        a.sQuant.Text = qty : a.sUnit.Text = unit : a.sTaxaIva.EditText = "23"
        Ui.Raise(a, "btnSave_Click")
    End Sub

    ''' <summary>
    ''' A named wrapper around Ui.Raise for the menu handlers of a list.
    ''' </summary>
    Private Shared Sub Menu(ByVal l As Form, ByVal handler As String)
        Ui.Raise(l, handler)
    End Sub

    <Fact>
    Public Sub PurchaseDocumentWithItemsHeaderDeleteRenumberConvertTotalsAndReports()
        ' Record numbers in the asserts depend on the order of entry. FT1 is header record 1 and
        ' its lines are PCFMOV records 1 and 2. P1 is product record 1.
        NewCompany()
        Dim lines = 0
        Dim l As New PCF280_Lista
        l.Show()
        ' new invoice FT1 of F001: header, then its items: 2 x 10 + 1 x 50 = 70 + VAT 23%
        Using New Ui(Answer(Of PCF211_Novo_Documento)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtNumber.Text = "FT1"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCF220_ListItens)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     ' Grid1 has a header row, so Rows.Count - 1 is the
                                                     ' number of item lines; two adds give 2.
                                                     lines = i.Grid1.Rows.Count - 1
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub),
                     Answer(Of PCF222_AddItem)(Sub(a) AddLine(a, If(Count(fPCFMOV) = 0, P1, P2), If(Count(fPCFMOV) = 0, "2", "1"), If(Count(fPCFMOV) = 0, "10", "50"))))
            ' The menu opens the header screen. The answers then take the items list and both add
            ' screens as they show, so the whole document is entered inside this one call.
            Menu(l, "InvoiceToolStripMenuItem1_Click")
        End Using
        Assert.Equal(2, lines)
        Assert.Equal(2, Count(fPCFMOV))
        Assert.Equal("FT1", Field(fPCFENT, 1, "F_NUMBER"))
        ' 2 x 10 + 1 x 50 = 70 net; 70 x 23% = 16.10 VAT; 70 + 16.10 = 86.10.
        Assert.Equal(86.1, CDbl(Field(fPCFENT, 1, "#F_TOTLIQ")), 2)
        Assert.Equal(16.1, CDbl(Field(fPCFENT, 1, "#F_IVA")), 2)
        ' Only P1's stock is checked here: the 2 units of its line.
        Assert.Equal(2.0, CDbl(Field(fPCFPRO, 1, "#P_STK_QUA")), 2)
        ' Column 5 of the list holds the document number, the same column Row searches.
        Assert.Equal("FT1", Trim(l.Grid1.GetData(1, 5)))

        ' header: delivery note reference and expenses of 7.00 spread over the lines' costs
        Using New Ui(Answer(Of PCF212_FctHdr_Mod)(Sub(h)
                                                      ' On the modify header screen the supplier box is
                                                      ' disabled.
                                                      Assert.False(h.cboSupplier.Enabled)
                                                      h.txtGuia.Text = "GR77" : h.txtDiv.Text = "7"
                                                      ' btnOK_Click is private to PCF211_Novo_Documento,
                                                      ' from which h's screen derives. It is therefore
                                                      ' looked up on the base type and invoked by
                                                      ' reflection on h, as RaiseIn does.
                                                      GetType(PCF211_Novo_Documento).GetMethod("btnOK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h, New Object() {h, EventArgs.Empty})
                                                  End Sub))
            Row(l, "FT1", "View Header")
        End Using
        Assert.Equal("GR77", Field(fPCFENT, 1, "F_GUIA"))
        ' The first line is 20 of the 70 net, so it takes 7 x 20/70 = 2.00 of the expenses, and
        ' (20 + 2) / 2 units = 11.00 a unit.
        Assert.Equal(11.0, CDbl(Field(fPCFMOV, 1, "#A_CUSTOS")), 2)   ' 20 + 7 x 20/70 over 2 units

        ' items: the first line to 3 units, then the document's totals: 80 + 18.40 VAT
        Dim tot As String = ""
        Using New Ui(Answer(Of PCF220_ListItens)(Sub(i)
                                                     ' Row 1 is the first item line, below the header
                                                     ' row. The confirm writes the new quantity before
                                                     ' the totals screen is opened.
                                                     i.Grid1.Row = 1
                                                     i.sQuant.Text = "3"
                                                     Ui.Raise(i, "btnConfirm_Click")
                                                     Ui.Raise(i, "miTot_Click")
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub),
                     Answer(Of PCF229_Totais)(Sub(t)
                                                  ' The total is read as shown text, so the assert
                                                  ' compares the string "98.40" with its two decimals.
                                                  tot = t.txtTotal.Text
                                                  t.Close()
                                              End Sub))
            Row(l, "FT1", "View Items")
        End Using
        Assert.Equal(3.0, CDbl(Field(fPCFMOV, 1, "#A_QUANT")), 2)
        ' 3 x 10 + 1 x 50 = 80 net; 80 x 23% = 18.40 VAT; 98.40 in all. The header total and the
        ' payable follow the change.
        Assert.Equal("98.40", tot)
        Assert.Equal(98.4, CDbl(Field(fPCFENT, 1, "#F_TOTLIQ")), 2)
        Assert.Equal(98.4, Payable("FT1"), 2)

        ' a delivery note GR1 with one line, turned into invoice FT2
        Using New Ui(Answer(Of PCF211_Novo_Documento)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtNumber.Text = "GR1"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCF220_ListItens)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub),
                     Answer(Of PCF222_AddItem)(Sub(a) AddLine(a, P2, "2", "50")))
            ' The delivery note menu goes through the same header, items and add screens as the
            ' invoice menu, so the same kinds of answers serve it.
            Menu(l, "GuiaDeRemessaToolStripMenuItem1_Click")
        End Using
        ' GR1 is header record 2, with type "G". It has no payable, so Payable gives 0.
        Assert.Equal("G", Field(fPCFENT, 2, "F_TYPE"))
        Assert.Equal(0.0, Payable("GR1"), 2)
        ' the Shipping Documents node, then the scroll bar at its top and at its bottom: GR1 heads the page
        Using New Ui()
            Dim nodeClick = GetType(PCF280_Lista).GetMethod("eBar_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The handler is invoked by reflection with a new Node that carries only the text of
            ' the tree node chosen. "Shipping Documents" filters the list, and "All" below
            ' restores it for the rows searched later.
            nodeClick.Invoke(l, New Object() {EventArgs.Empty, New PureComponents.Navigator.Node With {.Text = "Shipping Documents"}})
            For Each v In {0, 91}
                ' Each thumb position is sent as a ThumbPosition scroll event, and after each one
                ' the first data row is checked.
                Ui.Raise(l, "VScroll1_Scroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, v))
                Assert.Equal("GR1", Trim(l.Grid1.GetData(1, 5)))
            Next
            nodeClick.Invoke(l, New Object() {EventArgs.Empty, New PureComponents.Navigator.Node With {.Text = "All"}})
        End Using
        Using New Ui(Answer(Of PCF240_Converte_Guia_em_Invoice)(Sub(c)
                                                                    c.txtNumber.Text = "FT2"
                                                                    Ui.Raise(c, "btnOK_Click")
                                                                End Sub))
            ' The convert keeps GR1's header record 2 and its line record 3. It changes the type
            ' to "F" and the number to FT2, and keeps GR1 as the delivery note reference.
            Row(l, "GR1", "Convert")
        End Using
        Assert.Equal("F", Field(fPCFENT, 2, "F_TYPE"))
        Assert.Equal("FT2", Field(fPCFENT, 2, "F_NUMBER"))
        Assert.Equal("GR1", Field(fPCFENT, 2, "F_GUIA"))
        Assert.Equal("FT2", Field(fPCFMOV, 3, "A_NUMBER"))
        ' GR1's line is 2 x 50 = 100 net plus 23.00 VAT, so FT2's payable is 123.00.
        Assert.Equal(123.0, Payable("FT2"), 2)

        ' change number FT1 to FT1A: lines and payable follow
        Using New Ui(Answer(Of PCF230_Muda_Número)(Sub(c)
                                                       c.txtNew.Text = "FT1A"
                                                       Ui.Raise(c, "btnOK_Click")
                                                   End Sub))
            Row(l, "FT1", "Change Num")
        End Using
        Assert.Equal("FT1A", Field(fPCFENT, 1, "F_NUMBER"))
        ' FT1's lines are PCFMOV records 1 and 2; record 2 is checked to carry the new number.
        Assert.Equal("FT1A", Field(fPCFMOV, 2, "A_NUMBER"))
        Assert.Equal(98.4, Payable("FT1A"), 2)

        ' purchase totals: two invoices, 80 + 100 net
        Dim tc As New PCF281_Total_Compras
        tc.Show()
        ' Row 0 counts the invoices (2), and row 4 is the total row. Column 2 holds the net, 80 +
        ' 100 = 180.00, and column 4 the total, 98.40 + 123.00 = 221.40.
        Assert.Equal(2, CInt(tc.gridTot.Rows(0).Cells(1).Value))
        Assert.Equal("180.00", tc.gridTot.Rows(4).Cells(2).Value)
        Assert.Equal("221.40", tc.gridTot.Rows(4).Cells(4).Value)
        tc.Dispose()

        ' reports by supplier and by product
        Using New Ui(AddressOf CloseReport)
            Menu2(l, "miPrtDocs", Answer(Of PCFMAP_250_Documents_Supplier)(Sub(r) PrintClose(r)))
            ' mReport and the temp files T0000250 and T0000290 are what each print leaves behind,
            ' so they are checked right after it.
            Assert.Equal(mPath8 & "CR_PCF250.rpt", mReport)
            Assert.Equal(2, Rows(mTempFolder & "T0000250"))
            Menu2(l, "miPrtCompras1", Answer(Of PCFMAP_290_Compras_Produtos)(Sub(r) PrintClose(r)))
            Assert.Equal(mPath8 & "CR_PCF290.rpt", mReport)
            Assert.Equal(3, Rows(mTempFolder & "T0000290"))
        End Using

        ' delete FT1A: header, lines and payable go, the stock of the first product too
        Using New Ui(Answer(Of PCF225_Delete)(Sub(d) Ui.Raise(d, "btnDelete_Click")))
            ' Row searches by number, so the new number FT1A is used.
            Row(l, "FT1A", "Delete")
        End Using
        ' Header, line and payable records lose FT1A's share, while FT2 and its one line remain.
        Assert.Equal(1, Count(fPCFENT))
        Assert.Equal(1, Count(fPCFMOV))
        Assert.Equal(0.0, Payable("FT1A"), 2)
        ' P1's stock goes back to 0 once FT1A's line of 3 units is gone.
        Assert.Equal(0.0, CDbl(Field(fPCFPRO, 1, "#P_STK_QUA")), 2)
        ' The list is disposed before DisposeAnswered, so no form of the test stays open.
        l.Dispose()
        DisposeAnswered()
    End Sub

    ''' <summary>PCFF24_AddItem: product by its full code (Enter), quantity and price, saved.</summary>
    Private Shared Sub AddOrderLine(ByVal a As PCFF24_AddItem, ByVal prod As String, ByVal qty As String, ByVal unit As String)
        ' The full code is confirmed with a key-down event of key code 13, Enter, sent to the
        ' non-public sProduct_KeyDownEvent by reflection. The quantity and price are filled only
        ' after the product is taken.
        a.sProduct.Text = prod
        GetType(PCFF24_AddItem).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a,
            New Object() {a.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
        a.sQuant.Text = qty : a.sUnit.Text = unit
        Ui.Raise(a, "btnSave_Click")
    End Sub

    ''' <summary>Runs a row action of the supplier orders list on the row of order num.</summary>
    Private Shared Sub OrderRow(ByVal l As PCFF80_Lista, ByVal num As String, ByVal func As String)
        ' The list is put in sequence-number order, then column 3 is searched. The last matching
        ' row is selected; if no row matches, the selection stays elsewhere and the assert fails.
        Ui.Raise(l, "miSeqNum_Click")
        For r = 1 To l.Grid1.Rows.Count - 1
            If Trim(l.Grid1.GetData(r, 3)) = num Then l.Grid1.Row = r
        Next
        Assert.Equal(num, Trim(l.Grid1.GetData(l.Grid1.Row, 3)))
        ' mGridActive and mFunction are set just before the double-click, so the list runs the
        ' chosen row action on the selected row.
        mGridActive = True : mFunction = func
        Ui.Raise(l, "Grid1_DoubleClick")
    End Sub

    <Fact>
    Public Sub SupplierOrderWithItemsModifyChangeSupplierDeleteGenerateControlAndReels()
        ' A second supplier, F002, is made for the change of supplier and for the reel below.
        NewCompany()
        Using New Ui()
            Dim s As New PCFFOR_Novo
            s.Show()
            s.sForCode.Text = "F002" : s.sForNm.Text = "CABLES OF THE NORTH"
            Ui.Raise(s, "btnSave_Click")
        End Using
        Dim l As New PCFF80_Lista
        l.Show()
        ' order 1 of F001: 2 x 10 + 1 x 50 = 70 + 23% VAT
        Using New Ui(Answer(Of PCFF11_Nova_Encomenda)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtEncNum.Text = "REF7"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCFF23_ListItems)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnClose_Click")
                                                 End Sub),
                     Answer(Of PCFF24_AddItem)(Sub(a)
                                                   ' The first add screen finds no order line yet and
                                                   ' writes P1, 2 at 10. The second finds one line and
                                                   ' writes P2, 1 at 50.
                                                   If Count(fPCFEIT) = 0 Then AddOrderLine(a, P1, "2", "10") Else AddOrderLine(a, P2, "1", "50")
                                               End Sub))
            Ui.Raise(l, "miAdd_Click")
        End Using
        Assert.Equal("1", Field(fPCFENC, 1, "E_NUMBER"))
        Assert.Equal(2, Count(fPCFEIT))
        ' The same sums as the purchase: 70 net, 16.10 VAT, 86.10.
        Assert.Equal(86.1, CDbl(Field(fPCFENC, 1, "#E_TOTAL")), 2)
        Assert.Equal("REF7", Field(fPCFEIT, 2, "I_ENCNUM"))   ' the order's reference on its lines
        ' A new order starts with status "A"; the order control below changes it.
        Assert.Equal("A", Field(fPCFENC, 1, "E_STATUS"))

        ' header: remarks; items: the first line to 5 units, the second deleted: 50 + VAT
        Using New Ui(Answer(Of PCFF22_EncHdr_Mod)(Sub(h)
                                                      h.txtObs.Text = "URGENT"
                                                      ' As with the purchase header, the modify screen
                                                      ' derives from PCFF11_Nova_Encomenda, and its
                                                      ' private OK handler is invoked on the base type.
                                                      GetType(PCFF11_Nova_Encomenda).GetMethod("btnOK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h, New Object() {h, EventArgs.Empty})
                                                  End Sub))
            OrderRow(l, "1", "View Header")
        End Using
        Assert.Equal("URGENT", Field(fPCFENC, 1, "E_OBS_1"))
        Using New Ui(Answer(Of PCFF23_ListItems)(Sub(i)
                                                     ' The quantity is set in the first line's grid cell
                                                     ' and saved before the second line is made current
                                                     ' and deleted.
                                                     i.gridItems.Rows(0).Cells("nQty").Value = "5"
                                                     Ui.Raise(i, "btnSave_Click")
                                                     i.gridItems.CurrentCell = i.gridItems.Rows(1).Cells(1)
                                                     Ui.Raise(i, "btnDelete_Click")
                                                     Ui.Raise(i, "btnClose_Click")
                                                 End Sub))
            OrderRow(l, "1", "View Items")
        End Using
        Assert.Equal(1, Count(fPCFEIT))
        Assert.Equal(5.0, CDbl(Field(fPCFEIT, 1, "#I_QUANT")), 2)
        ' 5 x 10 = 50 net; 50 x 23% = 11.50 VAT; 61.50 in all.
        Assert.Equal(61.5, CDbl(Field(fPCFENC, 1, "#E_TOTAL")), 2)

        ' change supplier: the order and its lines go to F002
        Using New Ui(Answer(Of PCFF26_Muda_Supplier)(Sub(c)
                                                         c.cboSupplier.Text = "F002"
                                                         Ui.Raise(c, "btnOK_Click")
                                                     End Sub))
            OrderRow(l, "1", "Change Supplier")
        End Using
        ' The header takes both the new supplier's code and its name, and line record 1 takes the
        ' code.
        Assert.Equal("F002", Field(fPCFENC, 1, "E_SUPPLIER"))
        Assert.Equal("CABLES OF THE NORTH", Field(fPCFENC, 1, "E_NAME"))
        Assert.Equal("F002", Field(fPCFEIT, 1, "I_SUPPLIER"))

        ' order control: the pending line of F002, then closed, which closes the order
        Dim c79 As New PCFF79_Controlo_de_Encomendas
        c79.Show()
        ' One pending line of 5 units remains after the delete above.
        Assert.Equal(1, c79.gridLines.Rows.Count)
        Assert.Equal(5.0, CDbl(c79.gridLines.Rows(0).Cells("nPen").Value), 2)
        Using New Ui()
            c79.gridLines.CurrentCell = c79.gridLines.Rows(0).Cells(1)
            Ui.Raise(c79, "btnCloseLine_Click")
        End Using
        ' Closing the order's last pending line moves the order status from "A" to "C".
        Assert.Equal("C", Field(fPCFENC, 1, "E_STATUS"))
        c79.Dispose()

        ' generate: the second product is below its minimum of 4 and was last bought from F001
        XUSE(fPCFPRO, "RW") : sx_Go(2) : sx_PutDouble("P_STK_MIN", 4) : sx_Commit() : sx_Close()
        ' Invoice FT9 of F001 buys 1 unit of P2, which makes F001 P2's last supplier and leaves P2
        ' with a stock of 1.
        Using New Ui(Answer(Of PCF211_Novo_Documento)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtNumber.Text = "FT9"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCF220_ListItens)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub),
                     Answer(Of PCF222_AddItem)(Sub(a) AddLine(a, P2, "1", "50")))
            Dim f280 As New PCF280_Lista
            f280.Show()
            Ui.Raise(f280, "InvoiceToolStripMenuItem1_Click")
            ' The list's context menu Context280 is closed before the list is disposed.
            f280.Context280.Close()
            f280.Dispose()
        End Using
        mContrib = "502884347"
        Using New Ui(Answer(Of PCFF50_Gera_Encomenda)(Sub(g)
                                                          Ui.Raise(g, "btnCalc_Click")
                                                          ' One suggestion row is expected, for P2.
                                                          Assert.Equal(1, g.gridSug.Rows.Count)
                                                          Ui.Raise(g, "btnGera_Click")
                                                          g.Close()
                                                      End Sub))
            Ui.Raise(l, "miGera_Click")
        End Using
        ' The generated order is header record 2, for F001.
        Assert.Equal(2, Count(fPCFENC))
        Assert.Equal("F001", Field(fPCFENC, 2, "E_SUPPLIER"))
        Assert.Equal(P2, Field(fPCFEIT, 3, "I_PRODUCT"))   ' record 2 is the deleted line
        ' The quantity of 3 matches P2's minimum of 4 less the 1 unit in stock.
        Assert.Equal(3.0, CDbl(Field(fPCFEIT, 3, "#I_QUANT")), 2)

        ' delete order 2
        Using New Ui(Answer(Of PCFF27_Elimina_Encomenda)(Sub(d) Ui.Raise(d, "btnDelete_Click")))
            ' Order 2 is the generated one. Its header and its one line go, leaving order 1 and
            ' its line.
            OrderRow(l, "2", "Delete")
        End Using
        Assert.Equal(1, Count(fPCFENC))
        Assert.Equal(1, Count(fPCFEIT))

        ' reels: a reel of the first product from F002, and a new order for that supplier from there
        mProduct = P1
        Using New Ui()
            Dim b As New PCFPRO_Bobines
            b.Show()
            ' Reel BOB/1 of supplier F002 starts with 100 units and status "A".
            b.sBobine.Text = "BOB/1" : b.sForn.Text = "F002" : b.sQtyIni.Text = "100" : b.sStatus.Text = "A"
            Ui.Raise(b, "btnSave_Click")
            b.Dispose()
        End Using
        Using New Ui(Answer(Of PCFF81_Enc_Bobines)(Sub(r)
                                                       ' The reel screen lists the one reel of 100 units.
                                                       ' Its first cell is made current before the order is
                                                       ' asked for.
                                                       Assert.Equal(1, r.gridBob.Rows.Count)
                                                       Assert.Equal(100.0, CDbl(r.gridBob.Rows(0).Cells("nQty").Value), 2)
                                                       r.gridBob.CurrentCell = r.gridBob.Rows(0).Cells(0)
                                                       Ui.Raise(r, "btnOrder_Click")
                                                       r.Close()
                                                   End Sub),
                     Answer(Of PCFF11_Nova_Encomenda)(Sub(h)
                                                          ' The order screen opened from the reel comes with
                                                          ' F002 already chosen; pcCode takes the code from
                                                          ' the box's text.
                                                          Assert.Equal("F002", pcCode(h.cboSupplier.Text))
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCFF23_ListItems)(Sub(i) Ui.Raise(i, "btnClose_Click")))
            ' The reels screen opens from the toolbar tool keyed "miEncBob", passed in a
            ' ToolClickEventArgs built here.
            Ui.Raise(l, "UltraToolbarsManager1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool("miEncBob"), Nothing))
        End Using
        Assert.Equal(2, Count(fPCFENC))
        ' The order made from the reel is header record 3, for F002.
        Assert.Equal("F002", Field(fPCFENC, 3, "E_SUPPLIER"))
        l.Dispose()
        DisposeAnswered()
    End Sub

    <Fact>
    Public Sub PendingOrderLineDroppedOnADocumentTakesItsProductsWeightAndCost()
        ' Checks that dragging a pending order line onto a document's lines copies the product's
        ' weight and cost into the new line.
        NewCompany()
        ' Before the order is made, P1 gets weight 2.5 and P_PMC 10, and P2 gets P_PMC 50, written
        ' directly into product records 1 and 2.
        XUSE(fPCFPRO, "RW") : sx_Go(1) : sx_PutDouble("P_WEIGHT", 2.5) : sx_PutDouble("P_PMC", 10) : sx_Go(2) : sx_PutDouble("P_PMC", 50) : sx_Commit() : sx_Close()
        ' order of F001, the second product first: the first product's line is order line record 2
        Dim l As New PCFF80_Lista
        l.Show()
        Using New Ui(Answer(Of PCFF11_Nova_Encomenda)(Sub(h)
                                                          h.cboSupplier.Text = "F001"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCFF23_ListItems)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnClose_Click")
                                                 End Sub),
                     Answer(Of PCFF24_AddItem)(Sub(a)
                                                   ' The order is entered with P2 first, so P1's line
                                                   ' is order line record 2.
                                                   If Count(fPCFEIT) = 0 Then AddOrderLine(a, P2, "1", "50") Else AddOrderLine(a, P1, "2", "10")
                                               End Sub))
            Ui.Raise(l, "miAdd_Click")
        End Using
        l.Dispose()
        ' invoice FT1: the first product's pending line dragged from the orders grid onto the lines
        Dim hdr As String = ""
        Using New Ui(Answer(Of PCF211_Novo_Documento)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtNumber.Text = "FT1"
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCF220_ListItens)(Sub(i)
                                                     ' The second row of Grid3 is taken as P1's pending
                                                     ' line; its Recno3 cell holds the record number the
                                                     ' drop reads.
                                                     Dim r = i.Grid3.Rows(1)
                                                     ' The drop reads the private fields mRecNo and
                                                     ' mGridOrigem, which a real drag would set. They are
                                                     ' set here by reflection: mRecNo to that line's
                                                     ' record number from Recno3, and mGridOrigem to
                                                     ' "Grid3", the grid the line came from.
                                                     GetType(PCF220_ListItens).GetField("mRecNo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(i, CDbl(r.Cells("Recno3").Text))
                                                     GetType(PCF220_ListItens).GetField("mGridOrigem", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(i, "Grid3")
                                                     ' The DragEventArgs carries no data, because the
                                                     ' line is identified by the two fields set above.
                                                     Ui.Raise(i, "Grid1_DragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                                                     ' a euro document: its second column is the value in pounds, the base currency
                                                     i.Grid1.Row = 1
                                                     ' Hdr2 is the header text of the second column, read
                                                     ' with the first line selected.
                                                     hdr = i.Hdr2.Text
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub))
            Dim f280 As New PCF280_Lista
            f280.Show()
            Ui.Raise(f280, "InvoiceToolStripMenuItem1_Click")
            f280.Context280.Close()
            f280.Dispose()
        End Using
        ' The new line, PCFMOV record 1, holds P1 with weight 2.5 and cost 10 taken from the
        ' product file.
        Assert.Equal(P1, Field(fPCFMOV, 1, "A_PRODUCT"))
        Assert.Equal(2.5, CDbl(Field(fPCFMOV, 1, "#A_PESO")), 3)
        Assert.Equal(10.0, CDbl(Field(fPCFMOV, 1, "#A_PMC")), 3)
        Assert.Equal("GBP", hdr)
        DisposeAnswered()
    End Sub

    ''' <summary>Purchase invoice num of F001 through the purchases list, one line of qty x unit (VAT 23%).</summary>
    Private Shared Sub Invoice(ByVal num As String, ByVal qty As String, ByVal unit As String, Optional ByVal handler As String = "InvoiceToolStripMenuItem1_Click")
        ' Every invoice this helper makes is for F001, with one line of P1 at qty x unit plus 23%
        ' VAT.
        Using New Ui(Answer(Of PCF211_Novo_Documento)(Sub(h)
                                                          h.cboSupplier.Text = "F001" : h.txtNumber.Text = num
                                                          Ui.Raise(h, "btnOK_Click")
                                                      End Sub),
                     Answer(Of PCF220_ListItens)(Sub(i)
                                                     Ui.Raise(i, "btnAdd_Click")
                                                     Ui.Raise(i, "btnReturn_Click")
                                                 End Sub),
                     Answer(Of PCF222_AddItem)(Sub(a) AddLine(a, P1, qty, unit)))
            Dim f280 As New PCF280_Lista
            f280.Show()
            ' handler picks the menu, and with it the kind of document. The default makes an
            ' invoice; the tests below pass other handlers for a credit note and a delivery note.
            Ui.Raise(f280, handler)
            f280.Context280.Close()
            f280.Dispose()
        End Using
    End Sub

    ''' <summary>Runs a row action (mFunction) of a payables/payments list on the row whose column col holds val.</summary>
    Private Shared Sub ListRow(ByVal l As Form, ByVal col As Integer, ByVal val As String, ByVal func As String)
        ' The grid is found by name anywhere in the form's controls, so the helper serves any list
        ' with a Grid1; the first match is used.
        Dim g As C1.Win.C1FlexGrid.C1FlexGrid = l.Controls.Find("Grid1", True)(0)
        Ui.Raise(l, "miSeqNum_Click")
        ' The last row whose column col holds val is selected. If none matched, the assert fails.
        For r = 1 To g.Rows.Count - 1
            If Trim(g.GetData(r, col)) = val Then g.Row = r
        Next
        Assert.Equal(val, Trim(g.GetData(g.Row, col)))
        mGridActive = True : mFunction = func
        Ui.Raise(l, "Grid1_DoubleClick")
    End Sub

    ''' <summary>Payable of document num: total, paid and discount (P_TOTAL, P_PAID, P_DISCOUNT).</summary>
    Private Shared Function Pay(ByVal num As String) As Double()
        ' Returns the total, paid and discount of the last payable whose document is num, of any
        ' P_TYPE. It returns Nothing when none matches, which the tests check with Assert.Null
        ' after a delete.
        XUSE(fPCFPAY, "SHARE")
        Dim v() As Double = Nothing
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString("P_DOCUM")) = num Then v = {sx_GetDouble("P_TOTAL"), sx_GetDouble("P_PAID"), sx_GetDouble("P_DISCOUNT")}
            sx_Skip(1)
        Loop
        sx_Close()
        Return v
    End Function

    <Fact>
    Public Sub PayablesAndPaymentsRegisterViewModifyDeleteAndTheListPrints()
        NewCompany()
        ' The payable is 2 x 10 = 20 net plus 4.60 VAT.
        Invoice("FT1", "2", "10")                       ' payable of 24.60
        Dim l As New PCF770_Lista
        l.Show()
        ' two sundry payables by hand: rent 100.00 and a wrong one
        For Each d In {"RENT1", "WRONG"}
            ' Each payable gets its own Ui scope, with the same add-screen answer filling in the
            ' document name d.
            Using New Ui(Answer(Of PCF720_Add_Item)(Sub(a)
                                                        a.cboSupplier.Text = "F001" : a.txtDocum.Text = d : a.txtTotal.Text = "100"
                                                        Ui.Raise(a, "btnOK_Click")
                                                    End Sub))
                Ui.Raise(l, "MenuItem2_Click")
            End Using
        Next
        ' Sundry payables get P_TYPE "D"; RENT1 is payable record 2, after FT1's.
        Assert.Equal("D", Field(fPCFPAY, 2, "P_TYPE"))
        Assert.Equal(100.0, Pay("RENT1")(0), 2)
        ' view, modify (rent to 120.00) and delete a payable
        Dim seen As String = ""
        Using New Ui(Answer(Of PCF721_View_Item)(Sub(v)
                                                     ' The view screen shows the total and hides OK,
                                                     ' which gives "100 False".
                                                     seen = v.txtTotal.Text & " " & v.btnOK.Visible
                                                     v.Close()
                                                 End Sub))
            ListRow(l, 5, "RENT1", "View")
        End Using
        Assert.Equal("100 False", seen)
        Using New Ui(Answer(Of PCF722_Mod_Item)(Sub(m)
                                                    m.txtTotal.Text = "120"
                                                    ' PCF722_Mod_Item derives from PCF720_Add_Item,
                                                    ' whose private OK handler saves the change.
                                                    GetType(PCF720_Add_Item).GetMethod("btnOK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, New Object() {m, EventArgs.Empty})
                                                End Sub))
            ListRow(l, 5, "RENT1", "Modify")
        End Using
        Assert.Equal(120.0, Pay("RENT1")(0), 2)
        ' The delete screen likewise runs the OK handler of PCF720_Add_Item.
        Using New Ui(Answer(Of PCF723_Del_Item)(Sub(m) RaiseIn(GetType(PCF720_Add_Item), m, "btnOK_Click")))
            ListRow(l, 5, "WRONG", "Delete")
        End Using
        Assert.Null(Pay("WRONG"))

        ' a payment to F001: the invoice in full, 50.00 of the rent with 5.00 discount
        Using New Ui(Answer(Of PCF710_Registo_de_Pagamento)(Sub(p)
                                                                p.cboSupplier.Text = "F001"
                                                                ' Choosing F001 and raising the change handler fills
                                                                ' gridOpen with the open payables, FT1 and RENT1.
                                                                Ui.Raise(p, "cboSupplier_Changed")
                                                                Assert.Equal(2, p.gridOpen.Rows.Count)
                                                                For Each r As DataGridViewRow In p.gridOpen.Rows
                                                                    ' In a one-line If, both statements after Else
                                                                    ' belong to it. So FT1 is paid 24.60 in full, and
                                                                    ' RENT1 is paid 50.00 with a 5.00 discount.
                                                                    If r.Cells("cDoc").Value = "FT1" Then r.Cells("nPay").Value = 24.6 Else r.Cells("nPay").Value = 50 : r.Cells("nDes").Value = 5
                                                                Next
                                                                Ui.Raise(p, "btnSave_Click")
                                                            End Sub))
            ' The "R" key pressed on the list's grid opens the payment screen.
            Ui.Raise(l, "Grid1_KeyPress", New KeyPressEventArgs("R"c))
        End Using
        ' xUnit compares the arrays element by element: total 24.60, paid 24.60, discount 0.
        Assert.Equal({24.6, 24.6, 0.0}, Pay("FT1"))
        Assert.Equal({120.0, 50.0, 5.0}, Pay("RENT1"))
        ' The save writes two PCFPAG records for the two rows paid; record 1 carries the number
        ' PAG00001.
        Assert.Equal(2, Count(fPCFPAG))
        Assert.Equal("PAG00001", Field(fPCFPAG, 1, "R_DOCUM"))
        ' the list of payables prints (report CR_PCF700)
        Using New Ui(AddressOf CloseReport, Answer(Of PCF700_Lista_CP)(Sub(r) Ui.Raise(r, "btnPrint_Click")))
            ' The payables list prints from its toolbar tool "miPrtPagar". The answer presses
            ' print on the PCF700_Lista_CP screen, and CloseReport closes the preview.
            Ui.Raise(l, "UltraToolbarsManager1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrtPagar"), Nothing))
        End Using
        Assert.Equal(mPath8 & "CR_PCF700.rpt", mReport)
        Assert.Equal(1, Rows(mTempFolder & "T0000700"))   ' only the rent is still open
        l.Dispose()

        ' the payments list: view, modify (rent payment to 60.00), delete (the invoice's)
        Dim p780 As New PCF780_Lista
        p780.Show()
        ' The order of the two payment records is not assumed. rent is whichever record (1 or 2)
        ' has R_FACTNUM RENT1, and 3 - rent is the other one, the invoice's.
        Dim rent = If(Field(fPCFPAG, 1, "R_FACTNUM") = "RENT1", 1, 2)
        Using New Ui(Answer(Of PCF781_View_Pagamento)(Sub(v)
                                                          seen = v.txtFact.Text & " " & v.btnOK.Visible
                                                          v.Close()
                                                      End Sub))
            ' mPointer1 is set to the rent's record before the view is run.
            mPointer1 = rent
            ListRowRec(p780, rent, "View")
        End Using
        Assert.Equal("RENT1 False", seen)
        Using New Ui(Answer(Of PCF782_Mod_Pagamento)(Sub(m)
                                                         m.txtValue.Text = "60"
                                                         Ui.Raise(m, "btnOK_Click")
                                                     End Sub))
            ListRowRec(p780, rent, "Modify")
        End Using
        Assert.Equal(60.0, CDbl(Field(fPCFPAG, rent, "#R_VALUE")), 2)
        ' Only the paid amount changes, from 50.00 to 60.00; the total and discount stay.
        Assert.Equal({120.0, 60.0, 5.0}, Pay("RENT1"))
        Using New Ui(Answer(Of PCF783_Delete_Pagamento)(Sub(m) RaiseIn(GetType(PCF782_Mod_Pagamento), m, "btnOK_Click")))
            ' 3 - rent picks FT1's payment record; deleting it puts FT1's paid amount back to 0.
            ListRowRec(p780, 3 - rent, "Delete")
        End Using
        Assert.Equal(1, Count(fPCFPAG))
        Assert.Equal({24.6, 0.0, 0.0}, Pay("FT1"))
        p780.Dispose()
        DisposeAnswered()
    End Sub

    ''' <summary>Calls handler of the base screen t (a private handler Ui.Raise does not see on the
    ''' derived screen), then closes the screen when it is still open and close is asked.</summary>
    Private Shared Sub RaiseIn(ByVal t As Type, ByVal f As Form, ByVal handler As String, Optional ByVal close As Boolean = False)
        ' Type.GetMethod on a derived type does not return private methods declared on a base
        ' type. The handler is therefore looked up on t and invoked on f, with f as sender and
        ' empty event args.
        t.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
        ' The IsDisposed check covers a screen that already closed itself inside the handler.
        If close AndAlso Not f.IsDisposed Then f.Close()
    End Sub

    ''' <summary>Runs a row action of the payments list on the row of PCFPAG record rec (last column).</summary>
    Private Shared Sub ListRowRec(ByVal l As PCF780_Lista, ByVal rec As Integer, ByVal func As String)
        Ui.Raise(l, "miSeqNum_Click")
        For r = 1 To l.Grid1.Rows.Count - 1
            ' The record number is in the last column; CInt converts the cell so it can be
            ' compared with rec.
            If CInt(l.Grid1.GetData(r, l.Grid1.Cols.Count - 1)) = rec Then l.Grid1.Row = r
        Next
        Assert.Equal(rec, CInt(l.Grid1.GetData(l.Grid1.Row, l.Grid1.Cols.Count - 1)))
        mGridActive = True : mFunction = func
        Ui.Raise(l, "Grid1_DoubleClick")
    End Sub

    <Fact>
    Public Sub SupplierTotalsAndPaymentBalanceRules()
        ' Works from invoice FT1, 2 x 10 = 20 net.
        NewCompany()
        ' a header discount of 10% (type 2) and 10.00 of expenses: lines 2 x 10 + 1 x 50 = 70
        Invoice("FT1", "2", "10")
        ' Header type "2" with value 10 is the 10% discount, written directly into header record
        ' 1. The totals are then recalculated and posted again below.
        XUSE(fPCFENT, "RW") : sx_Go(1) : sx_PutString("F_DOWN_TP", "2") : sx_PutDouble("F_DOWN", 10) : sx_Commit() : sx_Close()
        mForCode = "F001"
        ' mForCode is set to F001 before the recalculation.
        XcalcDocForn("FT1")
        xLançaInvoiceSupplier("F001", "FT1")   ' as the header and items screens post it after the totals
        ' 20 less 10% is 18 net; 18 x 23% = 4.14 VAT; total 22.14.
        Assert.Equal(22.14, CDbl(Field(fPCFENT, 1, "#F_TOTLIQ")), 2)   ' 20 - 10% = 18 + 23% VAT
        Assert.Equal(4.14, CDbl(Field(fPCFENT, 1, "#F_IVA")), 2)
        ' a credit note posts a negative payable and reduces the purchase totals; a delivery note
        ' counts in neither
        Invoice("NC1", "1", "10", "DevoluçãoDeMaterialToolStripMenuItem_Click")
        Invoice("GR1", "5", "10", "GuiaDeRemessaToolStripMenuItem1_Click")
        ' NC1 is 1 x 10 = 10 net plus 2.30 VAT, giving a payable of -12.30. GR1 posts none.
        Assert.Equal(-12.3, Pay("NC1")(0), 2)
        Assert.Null(Pay("GR1"))
        Dim tc As New PCF281_Total_Compras
        tc.Show()
        ' Rows 0, 1 and 4 hold invoices, delivery notes and the total. The credit note's 10 net is
        ' taken off the total.
        Assert.Equal("18.00", tc.gridTot.Rows(0).Cells(2).Value)        ' invoices: net
        Assert.Equal("50.00", tc.gridTot.Rows(1).Cells(2).Value)        ' delivery notes, shown apart
        Assert.Equal("8.00", tc.gridTot.Rows(4).Cells(2).Value)         ' total: 18 - 10
        tc.Dispose()
        ' stock: 2 in, 1 returned, 5 delivered
        Assert.Equal(6.0, CDbl(Field(fPCFPRO, 1, "#P_STK_QUA")), 2)

        ' balances: a partly paid payable stays open with the rest, a paid one is no longer offered,
        ' and neither it nor its document can be deleted while it has payments
        PaymentToF001(Sub(p)
                          ' The All button fills every open row. Row 0, which the asserts show is
                          ' FT1's, is then set to 10, while NC1 keeps its full -12.30.
                          Ui.Raise(p, "btnAll_Click")
                          Assert.Equal("9.84", p.txtTotal.Text)   ' 22.14 - 12.30
                          p.gridOpen.Rows(0).Cells("nPay").Value = 10
                          Ui.Raise(p, "btnSave_Click")
                      End Sub)
        ' FT1 stays open with 22.14 - 10 = 12.14 still due, while NC1 is settled in full.
        Assert.Equal({22.14, 10.0, 0.0}, Pay("FT1"))
        Assert.Equal({-12.3, -12.3, 0.0}, Pay("NC1"))
        Dim open As Integer = -1
        PaymentToF001(Sub(p)
                          ' Opened again, the screen offers only FT1's open rest; NC1, fully paid,
                          ' is no longer there.
                          open = p.gridOpen.Rows.Count
                          p.Close()
                      End Sub)
        Assert.Equal(1, open)
        Using New Ui(Answer(Of PCF723_Del_Item)(Sub(m) RaiseIn(GetType(PCF720_Add_Item), m, "btnOK_Click", True)))
            ' mPointer1 gets the record number of the first payable in the file, FT1's, which the
            ' delete screen works on.
            XUSE(fPCFPAY, "SHARE") : sx_GoTop() : mPointer1 = sx_RecNo() : sx_Close()
            Dim d As New PCF723_Del_Item
            ' The screen is shown modal. The answer invokes the base OK handler, then closes the
            ' screen if it is still open after the refusal.
            d.ShowDialog()
            d.Dispose()
        End Using
        ' Ui.Messages holds one message, the refusal, and FT1's payable is unchanged.
        Assert.Single(Ui.Messages)   ' the refusal
        Assert.Equal({22.14, 10.0, 0.0}, Pay("FT1"))
        Using New Ui(Answer(Of PCF225_Delete)(Sub(d) RaiseIn(GetType(PCF225_Delete), d, "btnDelete_Click", True)))
            ' mPointer1 = 1 points the document delete screen at header record 1, FT1.
            mPointer1 = 1
            Dim d As New PCF225_Delete
            d.ShowDialog()
            d.Dispose()
        End Using
        Assert.Single(Ui.Messages)   ' the refusal, before any question
        ' FT1's header is still there after the refused delete.
        Assert.Equal("FT1", Field(fPCFENT, 1, "F_NUMBER"))
        DisposeAnswered()
    End Sub

    ''' <summary>Runs a row action of the purchases list on the row of document mNum.</summary>
    Private Shared Sub Row(ByVal l As PCF280_Lista, ByVal num As String, ByVal func As String)
        Ui.Raise(l, "NúmeroToolStripMenuItem1_Click")   ' number order: the list shows every document
        ' Column 5 is searched for the number. The last matching row is selected, and the assert
        ' fails if none matched.
        For r = 1 To l.Grid1.Rows.Count - 1
            If Trim(l.Grid1.GetData(r, 5)) = num Then l.Grid1.Row = r
        Next
        Assert.Equal(num, Trim(l.Grid1.GetData(l.Grid1.Row, 5)))
        mGridActive = True : mFunction = func
        Ui.Raise(l, "Grid1_DoubleClick")
    End Sub

    ''' <summary>A menu key of the list's main menu, with the answer for the screen it opens.</summary>
    Private Shared Sub Menu2(ByVal l As PCF280_Lista, ByVal key As String, ByVal a As Func(Of Form, Boolean))
        ' The inner scope adds the answer a alongside CloseReport, so both the screen the menu
        ' opens and any report preview are answered while the handler runs.
        Using New Ui(a, AddressOf CloseReport)
            Ui.Raise(l, "UltraToolbarsManager1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool(key), Nothing))
        End Using
    End Sub

    Private Shared Sub PrintClose(ByVal f As Form)
        ' The report screen is printed and then closed.
        Ui.Raise(f, "btnPrint_Click")
        f.Close()
    End Sub

    Private Shared Function CloseReport(ByVal f As Form) As Boolean
        ' Report previews are added to Answered so that DisposeAnswered disposes them; any other
        ' form returns False and is left for the other answers.
        If TypeOf f Is CRPrint Then Answered.Add(f) : f.Close() : Return True
        Return False
    End Function

    Private Shared Function Rows(ByVal file As String) As Integer
        ' The temp file is opened read-only under the alias "TMP" with the SDEFOX driver; its
        ' record count is what the report tests compare.
        sx_Use(file, "TMP", OPEN_READONLY, SDEFOX)
        Dim n = sx_RecCount()
        sx_Close()
        Return n
    End Function

    ''' <summary>Open amount (P_TOTAL) of the payable of supplier document mNum of F001, 0 when none.</summary>
    Private Shared Function Payable(ByVal num As String) As Double
        ' Only payables of type "F" are read. If several match, the last one wins; if none
        ' matches, 0 is returned, as for a delivery note or a deleted document.
        XUSE(fPCFPAY, "SHARE")
        Dim v As Double = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString("P_DOCUM")) = num AndAlso sx_GetString("P_TYPE") = "F" Then v = sx_GetDouble("P_TOTAL")
            sx_Skip(1)
        Loop
        sx_Close()
        Return v
    End Function

    ''' <summary>Issue 32: an amount with pence typed in the Pay cell of the payment screen is taken and
    ''' saved (the cell once took whole numbers only).</summary>
    <Fact>
    Public Sub PaymentWithPenceTypedInThePayCellIsSaved()
        ' Checks that a decimal amount typed into the Pay cell reaches both the payable and the
        ' payment record.
        NewCompany()
        Invoice("FT1", "2", "10")                       ' payable of 24.60
        PaymentToF001(Sub(p)
                          ' a click on the Pay cell, then 12.34 typed in it
                          p.gridOpen.Focus() : Application.DoEvents()
                          ' FT1's row is row 0, the only open payable here; its Pay cell is made
                          ' current before editing starts.
                          p.gridOpen.CurrentCell = p.gridOpen.Rows(0).Cells("nPay")
                          ' BeginEdit(True) selects the cell's text, so the text set in the
                          ' editing control replaces it, as typing would.
                          p.gridOpen.BeginEdit(True)
                          p.gridOpen.EditingControl.Text = "12.34"
                          p.btnSave.Focus() : Application.DoEvents()   ' the click on Save takes the focus
                          Ui.Raise(p, "btnSave_Click")
                          p.Close()
                      End Sub)
        ' 12.34 of the 24.60 is paid, so FT1 stays open with the rest.
        Assert.Equal({24.6, 12.34, 0.0}, Pay("FT1"))
        Assert.Equal(12.34, CDbl(Field(fPCFPAG, 1, "#R_VALUE")), 2)
        DisposeAnswered()
    End Sub

    ''' <summary>The payment screen, opened on its own with supplier F001 chosen; the action works it.</summary>
    Private Shared Sub PaymentToF001(ByVal work As Action(Of PCF710_Registo_de_Pagamento))
        ' The answer picks F001 and raises the change handler before work runs, so work finds
        ' gridOpen already filled.
        Using New Ui(Answer(Of PCF710_Registo_de_Pagamento)(Sub(p)
                                                                p.cboSupplier.Text = "F001"
                                                                Ui.Raise(p, "cboSupplier_Changed")
                                                                work(p)
                                                            End Sub))
            Dim f As New PCF710_Registo_de_Pagamento
            ' ShowDialog blocks until the screen closes. The answer works on the shown dialog in
            ' the meantime, and the screen is disposed afterwards.
            f.ShowDialog()
            f.Dispose()
        End Using
    End Sub
End Class
