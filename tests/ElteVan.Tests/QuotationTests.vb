Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan
Imports Infragistics.Win.UltraWinToolbars

''' <summary>
''' Quotations (issue 12): the list PCFK80_Lista and the screens its pop-up menu and toolbar open,
''' on a database made by the first start, a client made by PCFCLI_New, two products made by
''' PCFPRO_Novo and quotations made by PCFL11 from the list. The list keeps the original's
''' notice (PCFXXX_Not_Implemented_Yet, "not implemented yet" message) and shows its pop-up menu
''' after every refresh: the tests close the notice and dismiss the menu as the user does, then
''' choose the menu's items.
''' </summary>
<Collection("program")>
Public Class QuotationTests

    ''' <summary>First start, login of the first operator (his password is also his supervisor key),
    ''' client C0000001 and products P0000001 (sale 10, cost 6) and P0000002 (sale 50, cost 30).</summary>
    Private Shared Sub Start()
        Dim f = FirstStart()
        Using New Ui()
            LogIn(f, Oper, Pass)
            F180.Dispose() : F180 = Nothing
            f.Dispose()
            Dim c As New PCFCLI_New
            c.Show()
            c.sCliCode.Text = "C0000001" : c.sCliNm.Text = "ACME LDA" : c.sSin.Text = "500000000"
            Ui.Raise(c, "btnSave_Click")
            ' Each array holds code, name, sale price and cost. Both products get VAT rate 23,
            ' which is the 23% behind every VAT total checked below.
            For Each p In {({"P0000001", "CABLE 3X2.5", "10", "6"}), ({"P0000002", "SWITCH", "50", "30"})}
                Dim n As New PCFPRO_Novo
                n.Show()
                n.sProduct.Text = p(0) : n.sName.Text = p(1) : n.sIVA.Text = "23" : n.sVen1E.Text = p(2) : n.sCusto.Text = p(3)
                Ui.Raise(n, "btnSave_Click")
            Next
        End Using
    End Sub

    ''' <summary>The quotations list as Login1 opens it; its notice is closed and its pop-up menu
    ''' dismissed each time it shows (Escape).</summary>
    Private Shared Function List() As PCFK80_Lista
        Dim l As New PCFK80_Lista
        ' The Popup handler is attached before Show, so the menu shown by the first refresh is
        ' caught too. The dismissal is posted with BeginInvoke because the menu is not yet on
        ' screen when Popup fires, and Dismiss keeps re-posting itself until it is.
        AddHandler l.ContextK80.Popup, Sub() l.BeginInvoke(New Action(Sub() Dismiss(l, l.ContextK80)))
        ' Answer(Of Form) accepts any form, but only the notice, recognised by its type name, is
        ' closed; any other form is left open.
        Using New Ui(Answer(Of Form)(Sub(x) If x.GetType().Name = "PCFXXX_Not_Implemented_Yet" Then x.Close()))
            l.Show()
            ' Pumps messages for at most three seconds while a visible notice remains, so the list
            ' usually returns with no notice in front; once the three seconds pass it goes on
            ' regardless.
            Dim t = Now.AddSeconds(3)
            Do While Now < t AndAlso Application.OpenForms.Cast(Of Form)().Any(Function(x) x.GetType().Name = "PCFXXX_Not_Implemented_Yet" AndAlso x.Visible)
                Application.DoEvents()
            Loop
        End Using
        ' The list is stored in the shared FK80 before it is returned.
        FK80 = l
        Return l
    End Function

    ''' <summary>Closes the pop-up menu as Escape does (Mono's menu tracker), once it is up.</summary>
    Private Shared Sub Dismiss(ByVal l As Form, ByVal m As Menu)
        ' Reads the private window field of the Menu class. Nothing means the menu is not on
        ' screen yet, so the call re-posts itself through the form's message queue and checks
        ' again on a later pass.
        If GetType(Menu).GetField("Wnd", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m) Is Nothing Then
            l.BeginInvoke(New Action(Sub() Dismiss(l, m))) : Return
        End If
        ' Once the window exists, the menu's private tracker object is fetched and its non-public
        ' Deactivate is invoked on it. If either private member is absent, GetField gives Nothing
        ' and the following call throws.
        Dim t = GetType(Menu).GetField("tracker", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m)
        t.GetType().GetMethod("Deactivate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, Nothing)
    End Sub

    ''' <summary>An answer for the dialog of type T: what the user does in it.</summary>
    Private Shared Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Func(Of Form, Boolean)
        ' The function reports True only when the form is a T, after act has run on it. For any
        ' other form it does nothing and reports False, which lets several answers be handed to
        ' one Ui scope.
        Return Function(f)
                   If Not TypeOf f Is T Then Return False
                   act(DirectCast(f, T))
                   Return True
               End Function
    End Function

    ''' <summary>The supervisor's password screen answered with the first operator and a password.</summary>
    Private Shared Function Supervisor(ByVal pass As String) As Func(Of Form, Boolean)
        Return Answer(Of PCFSYS_Pede_Password)(Sub(p)
                                                  ' The OK handler runs first. If it leaves the screen
                                                  ' visible, for instance after a rejected password,
                                                  ' Cancel is raised so the screen does not stay open.
                                                  p.sOperId.Text = Oper : p.sPass.Text = pass
                                                  Ui.Raise(p, "btnOK_Click")
                                                  If p.Visible Then Ui.Raise(p, "btnCancel_Click")
                                              End Sub)
    End Function

    ''' <summary>PCFK24_AddItem answered with the next line of q: product, quantity, unit price, discount.</summary>
    Private Shared Function Lines(ByVal q As Queue(Of String())) As Func(Of Form, Boolean)
        Return Answer(Of PCFK24_AddItem)(Sub(f)
                                            ' Each opening of the add-item screen takes the next
                                            ' entry from q, so the queue order is the order in
                                            ' which lines are added. One opening too many meets an
                                            ' empty queue, and Dequeue throws
                                            ' InvalidOperationException.
                                            Dim v = q.Dequeue()
                                            f.sProduct.Text = v(0)
                                            ' Calls the private key-down handler of the product
                                            ' box with key code 13, the Enter key, as if Enter
                                            ' were pressed there, before quantity, price and
                                            ' discount are typed.
                                            GetType(PCFK24_AddItem).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
                                                New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
                                            f.sQuant.Text = v(1)
                                            If v(2) <> "" Then f.sUnit.Text = v(2)
                                            If v(3) <> "" Then f.sDesct1.Text = v(3)
                                            Ui.Raise(f, "btnSave_Click")
                                            ' A screen still visible after save means the line was
                                            ' not accepted, so Cancel closes it.
                                            ' QuotationTotalsRules depends on this for the line
                                            ' refused with the wrong key.
                                            If f.Visible Then Ui.Raise(f, "btnCancel_Click")
                                        End Sub)
    End Function

    ''' <summary>"Add a New Quotation" from the menu: PCFL11 with the client and a reference.</summary>
    Private Shared Sub NewQuotation(ByVal l As PCFK80_Lista, ByVal ref As String)
        Using New Ui(Answer(Of PCFL11)(Sub(h)
                                          h.sClient.Text = "C0000001" : h.sRef.Text = ref
                                          h.btnSave.PerformClick()   ' PCFL22's handler
                                      End Sub))
            ' The menu's Add item is clicked while the PCFL11 answer is armed, so the header
            ' screen is filled and saved as soon as it opens.
            l.miAdd.PerformClick()
        End Using
    End Sub

    ''' <summary>Arms a menu item and double-clicks the row of quotation num, with these answers.</summary>
    Private Shared Sub Act(ByVal l As PCFK80_Lista, ByVal item As MenuItem, ByVal num As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        ' Clicking the item only picks the action the list will run. The action itself starts from
        ' the grid's double-click handler raised below, inside the Ui scope that holds the
        ' answers.
        item.PerformClick()
        ' If num is not in the list, RowOf gives -1 and that value becomes the grid row.
        l.Grid1.Row = RowOf(l, num)
        Using New Ui(answers)
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
    End Sub

    Private Shared Function RowOf(ByVal l As PCFK80_Lista, ByVal num As String) As Integer
        ' Starts at row 1 because row 0 is the title row: two quotations give Rows.Count 3, so
        ' rows 1 and 2 are compared. Column 3 holds the quotation number, compared after trimming.
        For r = 1 To l.Grid1.Rows.Count - 1
            If Trim(l.Grid1.GetData(r, 3)) = num Then Return r
        Next
        ' No row matched.
        Return -1
    End Function

    ''' <summary>A new quotation 00000001 with two lines through View Items: 2 x P0000001 and
    ''' 1 x P0000002 at 10% discount.</summary>
    Private Shared Function QuotationWithTwoLines() As PCFK80_Lista
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        ' The first line is 2 units of P0000001 at its own price; the second is 1 unit of P0000002
        ' with discount 10. The ListItems answer presses Add twice, once for each queued entry,
        ' then Return.
        Dim q As New Queue(Of String())({({"P0000001", "2", "", ""}), ({"P0000002", "1", "", "10"})})
        Act(l, l.miDetails, "00000001", Lines(q), Answer(Of PCFK23_ListItems)(Sub(i)
                                                                               Ui.Raise(i, "btnAdd_Click")
                                                                               Ui.Raise(i, "btnAdd_Click")
                                                                               Ui.Raise(i, "btnReturn_Click")
                                                                           End Sub))
        Return l
    End Function

    Private Shared Function Field(ByVal file As String, ByVal rec As Integer, ByVal name As String) As Object
        ' Opens file shared, moves to record rec and reads one field, then closes the file before
        ' returning, so each call stands alone and leaves nothing open.
        XUSE(file, "SHARE")
        sx_Go(rec)
        ' A name starting with "#" is read as a double with the "#" removed; any other name is
        ' read as trimmed text. CObj gives both branches the common type Object, since a Double
        ' branch and a String branch have no common type of their own.
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    Private Shared Function Count(ByVal file As String) As Integer
        XUSE(file, "SHARE")
        Dim n = 0
        sx_GoTop()
        ' One sx_Skip(1) per record until sx_Eof reports nonzero, so an empty file gives 0.
        Do While sx_Eof() = 0 : n += 1 : sx_Skip(1) : Loop
        sx_Close()
        Return n
    End Function

    Private Shared Sub Tool(ByVal l As PCFK80_Lista, ByVal key As String, ByVal ParamArray answers() As Func(Of Form, Boolean))
        Using New Ui(answers)
            ' Builds the toolbar event arguments from the tool with the given key in MainMenu0K
            ' and raises the click handler inside a Ui scope holding the answers.
            Ui.Raise(l, "UltraToolbarsManager1_ToolClick", New ToolClickEventArgs(l.MainMenu0K.Tools(key), Nothing))
        End Using
    End Sub

    ''' <summary>A click on a status node of the list's navigator.</summary>
    Private Shared Sub Node(ByVal l As PCFK80_Lista, ByVal text As String)
        Using New Ui()
            ' Calls the private node-click handler with a new node whose only set property is
            ' Text, the status caption to filter by.
            GetType(PCFK80_Lista).GetMethod("eBar_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l,
                New Object() {EventArgs.Empty, New PureComponents.Navigator.Node With {.Text = text}})
        End Using
    End Sub

    Private Shared Function CloseReport(ByVal f As Form) As Boolean
        ' Follows the same contract as an Answer: True after closing a report viewer, False for
        ' any other form. That lets it be passed alongside the answers for the report screens.
        If Not TypeOf f Is CRPrint Then Return False
        f.Close()
        Return True
    End Function

    <Fact>
    Public Sub ListAndFilterQuotations()
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        NewQuotation(l, "OBRA 13")
        ' One title row plus the two quotations.
        Assert.Equal(3, l.Grid1.Rows.Count)
        ' Record 2 of the quotation file holds the second quotation made.
        Assert.Equal("OBRA 13", Field(fPCFORC, 2, "K_REF"))
        Act(l, l.miStatX, "00000002", Answer(Of PCFK29_Muda_Situação)(Sub(s) Ui.Raise(s, "btnOK_Click")))
        ' the navigator's status nodes filter the list
        Node(l, "Not Accepted")
        ' After the node click, mOrcFilter holds X, and the grid shows the title row and only
        ' quotation 00000002. Open then puts 00000001 first, and All brings both back.
        Assert.Equal("X", mOrcFilter)
        Assert.Equal(2, l.Grid1.Rows.Count)
        Assert.Equal("00000002", Trim(l.Grid1.GetData(1, 3)))
        Node(l, "Open")
        Assert.Equal("00000001", Trim(l.Grid1.GetData(1, 3)))
        Node(l, "All")
        Assert.Equal(3, l.Grid1.Rows.Count)
        ' by number
        Using New Ui()
            ' Sorting by number runs in a Ui scope with no answers. Afterwards rows 1 and 2 hold
            ' the two numbers in ascending order.
            l.miSeqNum.PerformClick()
        End Using
        Assert.Equal("00000001", Trim(l.Grid1.GetData(1, 3)))
        Assert.Equal("00000002", Trim(l.Grid1.GetData(2, 3)))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub NewQuotationItemsHeaderStatusAuthorizationAndTotals()
        Dim l = QuotationWithTwoLines()
        ' One item record per line added.
        Assert.Equal(2, Count(fPCFITE))
        ' items: line 1 to 3 units: 3 x 10 + 45 = 75 without VAT
        Dim mTotals = ""
        Act(l, l.miDetails, "00000001", Answer(Of PCFK23_ListItems)(Sub(i)
                                                                     ' Sets quantity 3 on the first row: 3 x 10 + 45 = 75
                                                                     ' net. K_TOTLIQ stores the amount with VAT, 75 x
                                                                     ' 1.23 = 92.25, so it is compared with that figure
                                                                     ' and not with 75.
                                                                     i.Grid1.CurrentCell = i.Grid1.Rows(0).Cells(1)
                                                                     i.eQuant.Text = "3"
                                                                     Ui.Raise(i, "btnSaveLine_Click")
                                                                     ' The totals text is captured before Return closes
                                                                     ' the screen.
                                                                     mTotals = i.sTotals.Text
                                                                     Ui.Raise(i, "btnReturn_Click")
                                                                 End Sub))
        Assert.Contains("Net 75.00", mTotals)
        Assert.Equal(92.25, CDbl(Field(fPCFORC, 1, "#K_TOTLIQ")), 2)
        ' header
        Act(l, l.miHeader, "00000001", Answer(Of PCFK22_OrcHdr_Mod)(Sub(h)
                                                                     ' Only the contact changes. The reference typed when
                                                                     ' the quotation was made must still read OBRA 12
                                                                     ' after the save.
                                                                     h.sContact.Text = "MR SMITH"
                                                                     Ui.Raise(h, "btnSave_Click")
                                                                 End Sub))
        Assert.Equal("MR SMITH", Field(fPCFORC, 1, "K_CONTACT"))
        Assert.Equal("OBRA 12", Field(fPCFORC, 1, "K_REF"))
        ' authorization: requested, then granted with the supervisor's key
        Act(l, l.miPedeAuto, "00000001")
        Assert.Equal("?", Field(fPCFORC, 1, "K_AUTORIZA"))
        Dim mAut = ""
        Act(l, l.miProcAuto, "00000001", Supervisor(Pass), Answer(Of PCFK32_Autoriza)(Sub(a)
                                                                                        mAut = a.sAut.Text
                                                                                        Ui.Raise(a, "btnAutoriza_Click")
                                                                                    End Sub))
        Assert.Equal("Requested", mAut)
        Assert.Equal("S", Field(fPCFORC, 1, "K_AUTORIZA"))
        ' status: sent
        Act(l, l.miStatB, "00000001", Answer(Of PCFK29_Muda_Situação)(Sub(s)
                                                                       s.sMail.Text = "buyer@acme.test"
                                                                       Ui.Raise(s, "btnOK_Click")
                                                                   End Sub))
        ' Status B is stored on the header together with the e-mail typed, and the item record
        ' carries the same status in I_STATUS.
        Assert.Equal("B", Field(fPCFORC, 1, "K_STATUS"))
        Assert.Equal("buyer@acme.test", Field(fPCFORC, 1, "K_ML_MAIL"))
        Assert.Equal("B", Field(fPCFITE, 1, "I_STATUS"))
        ' totals per status (row 1: B, row 5: all)
        Dim n = 0, net = 0.0
        Using New Ui(Answer(Of PCFK70_Totais)(Sub(t)
                                                 ' Reads one quotation in status B and a net of 75
                                                 ' for all statuses. That is the amount without VAT,
                                                 ' whereas K_TOTLIQ holds 92.25.
                                                 n = CInt(t.Grid1.Rows(1).Cells("Quotations").Value)
                                                 net = CDbl(t.Grid1.Rows(5).Cells("Net").Value)
                                                 Ui.Raise(t, "btnReturn_Click")
                                             End Sub))
            ' The totals screen is opened from the menu while its answer is armed.
            l.miTotais.PerformClick()
        End Using
        Assert.Equal(1, n)
        Assert.Equal(75.0, net, 2)
        l.Dispose()
    End Sub

    ''' <summary>Totals: quantity x price less the discount, VAT on the net, cost; a line below cost
    ''' needs the supervisor's key, and once he gave it on the items screen it stays in force there.</summary>
    <Fact>
    Public Sub QuotationTotalsRules()
        Dim l = QuotationWithTwoLines()
        ' 2 x 10 + 50 less 10% = 65 without VAT, VAT 23% 14.95, cost 2 x 6 + 30
        Assert.Equal(79.95, CDbl(Field(fPCFORC, 1, "#K_TOTLIQ")), 2)
        Assert.Equal(14.95, CDbl(Field(fPCFORC, 1, "#K_IVA")), 2)
        Assert.Equal(42.0, CDbl(Field(fPCFORC, 1, "#K_TOTCUSTO")), 2)
        ' Two identical lines of P0000002 at unit price 20, below its cost 30, so each needs the
        ' supervisor's key. The keys queue gives WRONG to the first request, the real password to
        ' the second, and an empty string to any later one.
        Dim q As New Queue(Of String())({({"P0000002", "1", "20", ""}), ({"P0000002", "1", "20", ""})})
        Dim keys As New Queue(Of String)({"WRONG", Pass})
        Dim asked = 0, nRefused = 0, mTotals = ""
        Act(l, l.miDetails, "00000001", Lines(q),
            Answer(Of PCFSYS_Pede_Password)(Sub(p)
                                               asked += 1
                                               p.sOperId.Text = Oper : p.sPass.Text = If(keys.Count > 0, keys.Dequeue(), "")
                                               Ui.Raise(p, "btnOK_Click")
                                               If p.Visible Then Ui.Raise(p, "btnCancel_Click")
                                           End Sub),
            Answer(Of PCFK23_ListItems)(Sub(i)
                                           Ui.Raise(i, "btnAdd_Click")          ' 20 below the cost 30, wrong key: not saved
                                           ' Read right after the refused add: the grid still has
                                           ' two rows, so the line was not written.
                                           nRefused = i.Grid1.Rows.Count
                                           Ui.Raise(i, "btnAdd_Click")          ' the supervisor's key: saved
                                           i.Grid1.CurrentCell = i.Grid1.Rows(0).Cells(1)
                                           i.eUnit.Text = "5"                   ' below the cost 6: his key still in force
                                           Ui.Raise(i, "btnSaveLine_Click")
                                           mTotals = i.sTotals.Text
                                           Ui.Raise(i, "btnReturn_Click")
                                       End Sub))
        Assert.Equal(2, nRefused)
        ' Only the two adds asked for a key, and three item records exist after the one accepted
        ' line.
        Assert.Equal(2, asked)
        Assert.Equal(3, Count(fPCFITE))
        Assert.Equal("006", Field(fPCFITE, 3, "I_LINHA"))      ' lines go 002, 004, 006
        Assert.Equal(5.0, CDbl(Field(fPCFITE, 1, "#I_UNIT")))
        ' 2 x 5 + 45 + 20 = 75 without VAT, cost 12 + 30 + 30
        Assert.Contains("Net 75.00", mTotals)
        Assert.Contains("Cost 72.00", mTotals)
        ' Recalculate from the list gives the same
        Using New Ui()
            ' Recalculate is armed and the row double-clicked with no answers. The result lands in
            ' the shared mTotComIva: 75 x 1.23 = 92.25.
            l.miRecalc.PerformClick()
            l.Grid1.Row = RowOf(l, "00000001")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        Assert.Equal(92.25, CDbl(mTotComIva), 2)
        l.Dispose()
    End Sub

    ''' <summary>An item saved with nothing typed: zero quantity and price count as such, and the line
    ''' is written once the zero price and the zero cost are accepted.</summary>
    <Fact>
    Public Sub ItemSavedWithNothingTypedIsAZeroLine()
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        Dim said As New List(Of String)
        ' The add-item answer saves without typing anything. The messages Ui recorded while the
        ' items screen added the line are gathered before Return.
        Act(l, l.miDetails, "00000001", Answer(Of PCFK24_AddItem)(Sub(f) Ui.Raise(f, "btnSave_Click")),
            Answer(Of PCFK23_ListItems)(Sub(i)
                                           Ui.Raise(i, "btnAdd_Click")
                                           said.AddRange(Ui.Messages)
                                           Ui.Raise(i, "btnReturn_Click")
                                       End Sub))
        Assert.Contains(said, Function(m) m.Contains("Sem Product Code e preço zero?"))
        Assert.Contains(said, Function(m) m.Contains("Price de Custo igual a zero! Aceita?"))
        ' Both confirmations were shown, and exactly one item record exists, with quantity and
        ' unit price both 0.
        Assert.Equal(1, Count(fPCFITE))
        Assert.Equal(0.0, CDbl(Field(fPCFITE, 1, "#I_QUANT")))
        Assert.Equal(0.0, CDbl(Field(fPCFITE, 1, "#I_UNIT")))
        l.Dispose()
    End Sub

    ''' <summary>The add-item screen's product list: a double-click on a column title loads nothing, a
    ''' double-click on a row loads its product.</summary>
    <Fact>
    Public Sub AddItemProductListDoubleClickOnTitleAndOnRow()
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        Dim onTitle As String = Nothing, onRow As String = Nothing, want As String = Nothing
        Act(l, l.miDetails, "00000001", Answer(Of PCFK24_AddItem)(Sub(f)
                                                                    ' Typing "P" and pressing the family button fills
                                                                    ' the screen's product grid. Before each raised
                                                                    ' double-click the cursor is moved to the spot being
                                                                    ' clicked, first the middle of the column titles.
                                                                    f.sProduct.Text = "P" : Ui.Raise(f, "btnFam_Click")
                                                                    Dim g As DataGridView = f.Grid1
                                                                    Cursor.Position = g.PointToScreen(New Drawing.Point(g.Width \ 2, g.ColumnHeadersHeight \ 2))
                                                                    Ui.Raise(f, "Grid1_DoubleClick")
                                                                    ' Still "P" after the title double-click, so nothing
                                                                    ' was loaded.
                                                                    onTitle = f.sProduct.Text
                                                                    ' For the row click the cursor goes to the centre of
                                                                    ' row 1's display rectangle and row 1 is made
                                                                    ' active. want takes that row's Product text, which
                                                                    ' the product box must show afterwards.
                                                                    Dim r = g.GetRowDisplayRectangle(1, False)
                                                                    Cursor.Position = g.PointToScreen(New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2))
                                                                    f.Grid1.ActiveRow = f.Grid1.Rows(1) : want = f.Grid1.Rows(1).Cells("Product").Text
                                                                    Ui.Raise(f, "Grid1_DoubleClick")
                                                                    onRow = f.sProduct.Text
                                                                    ' Cancel leaves without saving; the items screen
                                                                    ' then adds nothing more and returns.
                                                                    Ui.Raise(f, "btnCancel_Click")
                                                                End Sub),
            Answer(Of PCFK23_ListItems)(Sub(i)
                                           Ui.Raise(i, "btnAdd_Click")
                                           Ui.Raise(i, "btnReturn_Click")
                                       End Sub))
        Assert.Equal("P", onTitle)
        Assert.StartsWith("P000000", want)
        Assert.Equal(want, onRow)
        l.Dispose()
    End Sub

    <Fact>
    Public Sub SpreadsheetExcelAndClientHistory()
        Dim l = QuotationWithTwoLines()
        Dim mProd = ""
        Dim units As New List(Of Object)
        Dim totals As Object() = Nothing
        Act(l, l.miAjusta, "00000001", Answer(Of PCFK30_Spreadsheet)(Sub(s)
                                                                      ' On the spreadsheet row 0 is the first line. Column
                                                                      ' 1 is its product, and column 4, set to 5, is its
                                                                      ' quantity, as the I_QUANT check on record 1
                                                                      ' confirms.
                                                                      mProd = Trim(s.FpSpread1.Sheets(0).Cells(0, 1).Value)
                                                                      s.FpSpread1.Sheets(0).Cells(0, 4).Value = 5.0
                                                                      ' Save writes the new quantity, then Export writes
                                                                      ' the workbook whose file is checked below.
                                                                      Ui.Raise(s, "btnSave_Click")
                                                                      Ui.Raise(s, "btnExport_Click")
                                                                      ' margin mode (discounts cleared), then Recalc with no margin chosen
                                                                      s.sMargem.Checked = True : s.sMargem.Checked = True
                                                                      Ui.Raise(s, "btnRecalc_Click")
                                                                      ' Column 5 of row 0 is the unit price. It is read
                                                                      ' after Recalc and again after the gauge is moved to
                                                                      ' 100 and released, and both readings are 10.
                                                                      units.Add(s.FpSpread1.Sheets(0).Cells(0, 5).Value)
                                                                      ' VAT, total with VAT and profit as shown: net 100
                                                                      ' gives VAT 23.00, total 123.00, and profit 100 - 60
                                                                      ' = 40.00.
                                                                      totals = {s.Iva.Text, s.TotComIva.Text, s.Lucro.Text}
                                                                      Ui.Raise(s, "Gauge1_PointerPositionChange", New Dundas.Gauges.WinControl.PointerPositionChangeArg(Nothing, 100))
                                                                      Ui.Raise(s, "Gauge1_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                                                                      units.Add(s.FpSpread1.Sheets(0).Cells(0, 5).Value)
                                                                      Ui.Raise(s, "btnReturn_Click")
                                                                  End Sub))
        Assert.Equal("P0000001", mProd)
        ' the unit price (sale 10, cost 6) stays: no margin pending, and none gives a 100% margin
        Assert.Equal({10.0, 10.0}, units.Select(Function(v) CDbl(v)).ToArray())
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Margin ajustada"))
        ' after the recalc (5 x 10 + 50, cost 5 x 6 + 30): VAT 23%, total with VAT, profit
        Assert.Equal({"23.00", "123.00", "40.00"}, totals)
        Assert.Equal(5.0, CDbl(Field(fPCFITE, 1, "#I_QUANT")))
        Assert.True(File.Exists("c:\Orçamento.xls"))
        Act(l, l.miExcelCabos, "00000001", Answer(Of PCFK31_Orçamento_Excel)(Sub(x)
                                                                              ' Row 17, columns 4 and 10, hold the two totals
                                                                              ' compared below; both read 95.
                                                                              totals = {x.FpSpread1.Sheets(0).Cells(17, 4).Value, x.FpSpread1.Sheets(0).Cells(17, 10).Value}
                                                                              Ui.Raise(x, "btnExport_Click")
                                                                              ' exported again, answered No: the file saved stays
                                                                              Ui.NoTo = "em Excel?"
                                                                              Ui.Raise(x, "btnExport_Click")
                                                                              Ui.Raise(x, "btnReturn_Click")
                                                                          End Sub))
        Assert.True(File.Exists("c:\00000001.xls"))
        ' totals of both lines (rows 15 and 16): 5 x 10 + 45, without and with the copper
        Assert.Equal({95.0, 95.0}, totals.Select(Function(v) CDbl(v)).ToArray())
        ' the client's quotations (Reports, Quotations)
        Tool(l, "miPrtOrc", AddressOf CloseReport, Answer(Of PCFMAP_K32_Orçamentos)(Sub(r)
                                                                                       r.sCliCode.Text = "C0000001"
                                                                                       Ui.Raise(r, "btnPrint_Click")
                                                                                   End Sub))
        ' The client report prints through the K32 report file, and the viewer is closed by
        ' CloseReport. Its temporary table holds one record, the client's single quotation.
        Assert.Equal(mPath8 & "CR_PCFK32.rpt", mReport)
        ' Opens the report's temporary table read-only to count its records, then closes it.
        sx_Use(mTempFolder & "T0000K32", "T32", OPEN_READONLY, SDEFOX)
        Assert.Equal(1, sx_RecCount())
        sx_Close()
        l.Dispose()
    End Sub

    <Fact>
    Public Sub FollowUpsAddedAndListed()
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        Dim rows = 0, mRemark = ""
        ' Add on the follow-up list opens the add screen, answered with a remark and saved. The
        ' list then shows one row with that remark, and F_ORCAM of record 1 points to quotation
        ' 00000001.
        Act(l, l.miFollowUp, "00000001",
            Answer(Of PCFK41_Add_FollowUp)(Sub(a)
                                              a.sObs.Text = "CALLED, WILL DECIDE NEXT WEEK"
                                              Ui.Raise(a, "btnSave_Click")
                                          End Sub),
            Answer(Of PCFK40_Lista_FollowUps)(Sub(f)
                                                 Ui.Raise(f, "btnAdd_Click")
                                                 rows = f.Grid1.Rows.Count
                                                 If rows > 0 Then mRemark = f.Grid1.Rows(0).Cells("Remarks").Value
                                                 Ui.Raise(f, "btnReturn_Click")
                                             End Sub))
        Assert.Equal(1, rows)
        Assert.Equal("CALLED, WILL DECIDE NEXT WEEK", mRemark)
        Assert.Equal("00000001", Field(fPCFFLU, 1, "F_ORCAM"))
        l.Dispose()
    End Sub

    ''' <summary>A follow-up modified keeps the contact date and hour it was added with.</summary>
    <Fact>
    Public Sub FollowUpModifiedKeepsItsDateAndHour()
        Start()
        Dim l = List()
        NewQuotation(l, "OBRA 12")
        Dim added As String = Nothing
        Act(l, l.miFollowUp, "00000001",
            Answer(Of PCFK41_Add_FollowUp)(Sub(a)
                                              ' The same answer serves the add screen and the
                                              ' screen btnModify opens, and it types the shared
                                              ' mFunction. F_OBS reading Modify therefore shows
                                              ' the second save came through the modify screen.
                                              a.sObs.Text = mFunction
                                              Ui.Raise(a, "btnSave_Click")
                                          End Sub),
            Answer(Of PCFK40_Lista_FollowUps)(Sub(f)
                                                 Ui.Raise(f, "btnAdd_Click")
                                                 ' Date and hour are read right after the add. Their
                                                 ' joined text must be longer than 8 characters and
                                                 ' unchanged after the modify.
                                                 added = Field(fPCFFLU, 1, "F_DATE") & Field(fPCFFLU, 1, "F_HOUR")
                                                 Ui.Raise(f, "btnModify_Click")
                                                 Ui.Raise(f, "btnReturn_Click")
                                             End Sub))
        Assert.Equal("Modify", Field(fPCFFLU, 1, "F_OBS"))
        Assert.True(added.Length > 8)
        Assert.Equal(added, Field(fPCFFLU, 1, "F_DATE") & Field(fPCFFLU, 1, "F_HOUR"))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub ItemAndStatusReportsAndInvoiceFromQuotation()
        Dim l = QuotationWithTwoLines()
        Tool(l, "miPrtItemsOrc", AddressOf CloseReport, Answer(Of PCFMAP_K33_Itens_Orçamentos)(Sub(r) Ui.Raise(r, "btnPrint_Click")))
        Assert.Equal(mPath8 & "CR_PCFK33.rpt", mReport)
        sx_Use(mTempFolder & "T0000K33", "T33", OPEN_READONLY, SDEFOX)
        ' The items report's temporary table has one record per quotation line, 2; the status
        ' report's table below has 1.
        Assert.Equal(2, sx_RecCount())
        sx_Close()
        Tool(l, "miPrtStatusOrc", AddressOf CloseReport, Answer(Of PCFMAP_K34_Status_Orçamentos)(Sub(r) Ui.Raise(r, "btnPrint_Click")))
        Assert.Equal(mPath8 & "CR_PCFK34.rpt", mReport)
        sx_Use(mTempFolder & "T0000K34", "T34", OPEN_READONLY, SDEFOX)
        Assert.Equal(1, sx_RecCount())
        sx_Close()
        l.Dispose()
        ' the invoices list offers an invoice from a quotation (PCF132_Copy_Orçamento, PCFORC_Create)
        Using New Ui(Answer(Of PCFORC_Create)(Sub(c) Ui.Raise(c, "btnSave_Click")),
                     Answer(Of PCF132_Copy_Orçamento)(Sub(q)
                                                          Ui.Raise(q, "btnSave_Click")
                                                          Ui.Raise(q, "btnReturn_Click")
                                                      End Sub))
            ' The invoices list runs its add-from-quotation action with the answers armed for the
            ' copy screen and the invoice screen. F180 is disposed and cleared afterwards.
            F180 = New PCF180_Lista
            F180.Show()
            Ui.Raise(F180, "mxAddFromOrc_Click")
        End Using
        F180.Dispose() : F180 = Nothing
        ' mOrcam names the copied quotation. One invoice of type F totals 79.95, the quotation's
        ' total with VAT. Two movement records are written, the second linked to 00000001, and the
        ' quotation's status becomes C.
        Assert.Equal("00000001", Trim(mOrcam))
        Assert.Equal(1, Count(fPCFFCT))
        Assert.Equal("F", Field(fPCFFCT, 1, "F_TYPE"))
        Assert.Equal(79.95, CDbl(Field(fPCFFCT, 1, "#F_TOTLIQ")), 2)
        Assert.Equal(2, Count(fPCFMOV))
        Assert.Equal("00000001", Field(fPCFMOV, 2, "A_ORCAM"))
        Assert.Equal("C", Field(fPCFORC, 1, "K_STATUS"))
    End Sub
End Class
