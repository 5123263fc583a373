Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan

''' <summary>Client orders (issue 11): PCFL80_Lista and the screens it opens.</summary>
<Collection("program")>
Public Class OrderTests

    ''' <summary>A database made by the first start, clients C0001 and C0002 (PCFCLI_New) and
    ''' products P0000001 (10, cost 6) and P0000002 (50, cost 30) (PCFPRO_Novo), VAT 23%.</summary>
    Private Shared Sub NewDatabase()
        ' The form from FirstStart is used only for LogIn. It and F180 are disposed before any
        ' client or product is entered, and F180 is set to Nothing.
        Dim f = FirstStart()
        Using New Ui()
            LogIn(f, Oper, Pass)
            F180.Dispose() : F180 = Nothing : f.Dispose()
            ' Each entry packs code and name, split on "|". Both clients get the same tax number
            ' "500000000".
            For Each c In {"C0001|ACME LDA", "C0002|BETA LTD"}
                Dim n As New PCFCLI_New
                n.Show()
                n.sCliCode.Text = c.Split("|"c)(0) : n.sCliNm.Text = c.Split("|"c)(1) : n.sSin.Text = "500000000"
                Ui.Raise(n, "btnSave_Click")
            Next
            ' Entries are code|name|price|cost. The prices 10 and 50 and the costs 6 and 30 are
            ' the figures that every total asserted below is worked from.
            For Each p In {"P0000001|CABLE 3X2.5|10|6", "P0000002|SWITCH|50|30"}
                Dim v = p.Split("|"c)
                Dim n As New PCFPRO_Novo
                n.Show()
                n.sProduct.Text = v(0) : n.sName.Text = v(1) : n.sVen1E.Text = v(2) : n.sCusto.Text = v(3)
                Ui.Raise(n, "btnSave_Click")
                n.Dispose()
            Next
        End Using
        ' mModulo is left at "PCFL80" for the order screens opened next. The quotation test sets
        ' it to "PCFK80" before it opens PCFL11.
        mModulo = "PCFL80"
    End Sub

    ''' <summary>Answers the supervisor's password screen (credit limit, price below cost) as ADM.</summary>
    Private Shared Function Supervisor(ByVal f As Form) As Boolean
        ' Any other form gets False at once. The password screen gets the test operator's id and
        ' password and its OK handler, then True.
        Dim p = TryCast(f, PCFSYS_Pede_Password)
        If p Is Nothing Then Return False
        p.sOperId.Text = Oper : p.sPass.Text = Pass
        Ui.Raise(p, "btnOK_Click")
        Return True
    End Function

    ''' <summary>
    ''' This is the callback for NewOrder. PCFL23 and CRPrint forms are closed as they come and
    ''' answered True, and every other form gets False.
    ''' </summary>
    Private Shared Function Close(ByVal f As Form) As Boolean
        If TypeOf f Is PCFL23 OrElse TypeOf f Is CRPrint Then f.Close() : Return True
        Return False
    End Function

    ''' <summary>A new order for the client through PCFL11 (its items screen closed at once).</summary>
    Private Shared Function NewOrder(ByVal cli As String, Optional ByVal ref As String = "") As String
        ' The globals are set before PCFL11 is shown: "Add New" with mPointer1 at 0.
        ' OrderAndQuotation prepares the same header screen the same way for a new record.
        mModulo = "PCFL80" : mFunction = "Add New" : mPointer1 = 0
        Using New Ui(AddressOf Close)
            Dim h As New PCFL11
            h.Show()
            h.sClient.Text = cli : h.sRef.Text = ref
            ' btnSave_Click is declared on PCFL22, the screen PCFL11 inherits, so it is reached
            ' through Press and not raised on PCFL11 itself.
            Press(GetType(PCFL22), h, "btnSave_Click")
        End Using
        ' The order number is read from mNumber after the save. The first order of a fresh
        ' database comes back as "00000001".
        Return mNumber
    End Function

    ''' <summary>A handler the screen inherits from its base screen (PCFL11 from PCFL22, PCFMAP_L33 from PCFL32S).</summary>
    Private Shared Sub Press(ByVal base As Type, ByVal f As Form, ByVal handler As String)
        ' Type.GetMethod with NonPublic does not return private members declared on a base class.
        ' The handler is therefore taken from the declaring type and invoked on the derived form
        ' f, with f as sender and EventArgs.Empty. A misspelt name gives Nothing, and the Invoke
        ' call then throws NullReferenceException.
        base.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
    End Sub

    ''' <summary>Adds a line to order mNumber through PCFL24, as the items screen does.</summary>
    Private Shared Sub AddItem(ByVal prod As String, ByVal qty As String, Optional ByVal disc As String = "", Optional ByVal disc2 As String = "")
        ' The password callback covers the supervisor prompt that saving a line can bring up, for
        ' a credit limit or a price below cost.
        Using New Ui(AddressOf Supervisor)
            Dim f As New PCFL24
            f.Show()
            f.sProduct.Text = prod
            ' sProduct_KeyDownEvent is private to PCFL24, so it is called by reflection with a key
            ' event built from 13, right after the code is typed. The product is looked up before
            ' the quantity and discounts are filled in.
            GetType(PCFL24).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
                New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
            f.sQuant.Text = qty
            ' An empty disc or disc2 leaves that box as the screen set it. In the totals test,
            ' "10" then "5" take 10% and then 5% off the cable line.
            If disc <> "" Then f.sDesct1.Text = disc
            If disc2 <> "" Then f.sDesct2.Text = disc2
            Ui.Raise(f, "btnSave_Click")
            f.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' A name that starts with "#" loses that sign and is read with sx_GetDouble. Any other name is
    ''' read with sx_GetString and trimmed. For example, "#E_TOTAL" gives 92.25 as a Double, and
    ''' "E_STATUS" gives "C". The file is opened and closed on each call, so reads can be mixed
    ''' freely with screens that write the same file.
    ''' </summary>
    Private Shared Function Field(ByVal file As String, ByVal rec As Integer, ByVal name As String) As Object
        XUSE(file, "SHARE")
        sx_Go(rec)
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    ''' <summary>Records of an order's lines (PCFICL) in line order.</summary>
    Private Shared Function Lines(ByVal num As String) As List(Of Integer)
        ' Records are gathered by seeking the order number on tag PCFICL1 and stepping while
        ' I_NUMBER still equals num. The loop also stops at end of file. An order without lines
        ' gives an empty list, and the records come in the tag's order, which the tests see as
        ' "002", "004".
        Dim l As New List(Of Integer)
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL1"))
        sx_Seek(num)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = num : l.Add(sx_RecNo()) : sx_Skip(1) : Loop
        sx_Close()
        Return l
    End Function

    ''' <summary>
    ''' Returns the record that the seek on tag PCFECL1 leaves current. The tests pass it to Field,
    ''' and to mPointer1 or mPointer when they compare.
    ''' </summary>
    Private Shared Function OrderRec(ByVal num As String) As Integer
        XUSE(fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL1"))
        sx_Seek(num)
        Dim r = sx_RecNo()
        sx_Close()
        Return r
    End Function

    Private Shared Sub Node(ByVal l As PCFL80_Lista, ByVal n As PureComponents.Navigator.Node)
        ' eBar_NodeMouseClick is private, so it is invoked by reflection. EventArgs.Empty goes in
        ' the first argument and the clicked node in the second, matching the order of its
        ' parameters.
        GetType(PCFL80_Lista).GetMethod("eBar_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, New Object() {EventArgs.Empty, n})
    End Sub

    ''' <summary>Delivers every line of an order as the invoice transfer does (PCF128_Copy_Itens).</summary>
    Private Shared Sub DeliverAll(ByVal num As String)
        ' Each line is delivered for its whole I_QUANT under document "ZZ000001", so none of the
        ' order's lines keeps a quantity still to deliver.
        For Each r In Lines(num)
            PCF128_Copy_Itens.xEntrega(r, CDbl(Field(fPCFICL, r, "#I_QUANT")), "ZZ000001")
        Next
    End Sub


    ''' <summary>Answers a pop-up menu the code shows (Mono's ContextMenu.Show waits until its window is
    ''' hidden; timers stop inside it while the form loads): closes it as Escape would, counting how many
    ''' times it was shown.</summary>
    Private NotInheritable Class MenuCloser
        ''' <summary>
        ''' Incremented once per Popup. The list test checks that it matches the number of messages
        ''' raised while the list loads.
        ''' </summary>
        Public Shown As Integer
        Public Sub New(ByVal m As ContextMenu)
            ' The close is posted with BeginInvoke rather than run inside the handler. Popup fires
            ' before ContextMenu.Show starts its wait, so the posted call only runs from the
            ' message loop once the menu is up.
            AddHandler m.Popup, Sub()
                                    Shown += 1
                                    m.SourceControl.BeginInvoke(New Action(Sub()
                                                                               ' The menu's private "tracker" field is read by
                                                                               ' reflection and its Deactivate method is invoked.
                                                                               ' If either name is absent, the call throws inside
                                                                               ' the posted action.
                                                                               Dim t = GetType(Menu).GetField("tracker", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m)
                                                                               t.GetType().GetMethod("Deactivate", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(t, Nothing)
                                                                           End Sub))
                                End Sub
        End Sub
    End Class

    <Fact>
    Public Sub ListFiltersOrdersAndNavigatorOpensItsScreens()
        NewDatabase()
        ' Two orders for different clients, one line each: o1 holds 2 of P0000001 and o2 holds 1
        ' of P0000002.
        Dim o1 = NewOrder("C0001") : AddItem("P0000001", "2")
        Dim o2 = NewOrder("C0002") : AddItem("P0000002", "1")
        ' order 1 delivered; the verification closes it
        DeliverAll(o1)
        Using New Ui()
            Dim v As New PCFL30_Verify_Orders
            ' With chkFix ticked, the verification moves o1, whose lines are all delivered, to
            ' status "C". The waiting test shows that without it the status stays "A".
            v.Show() : v.chkFix.Checked = True
            Ui.Raise(v, "btnAction_Click")
            v.Dispose()
        End Using
        Assert.Equal("C", Field(fPCFECL, OrderRec(o1), "E_STATUS"))

        Dim opened As New List(Of String)
        ' Message boxes and the list itself get False, so they are neither recorded nor closed
        ' here. Every other form is recorded by type name and closed, so `opened` follows the
        ' order in which the nodes below are clicked.
        Using New Ui(Function(f)
                         If f.GetType().Name = "MessageBoxForm" OrElse TypeOf f Is PCFL80_Lista Then Return False
                         opened.Add(f.GetType().Name) : f.Close() : Return True
                     End Function)
            Dim l As New PCFL80_Lista
            ' The closer is attached before Show because loading the list already shows
            ' ContextL80.
            Dim menu As New MenuCloser(l.ContextL80)
            l.Show()
            ' DoEvents runs the closes posted by MenuCloser before Shown is read.
            Application.DoEvents()
            ' each Show_Data ends with the original's notice and pop-up menu, kept
            Assert.True(menu.Shown > 0)
            Assert.Equal(menu.Shown, Ui.Messages.Count)
            Node(l, l.Node9)                         ' All
            ' There are three rows for two orders because the data starts in row 1. Under Pending,
            ' 2 rows therefore hold a single order, o2, read from row 1, column 3.
            Assert.Equal(3, l.Grid1.Rows.Count)
            Node(l, l.Node10)                        ' Pending
            Assert.Equal("Pend", mEncFilter)
            Assert.Equal(2, l.Grid1.Rows.Count)
            Assert.Equal(o2, Trim(l.Grid1.GetData(1, 3)))
            ' o1 is the only closed order, because only its lines were delivered before the
            ' verification.
            Node(l, l.Node11)                        ' Closed
            Assert.Equal(2, l.Grid1.Rows.Count)
            Assert.Equal(o1, Trim(l.Grid1.GetData(1, 3)))
            ' groups move to the other lists
            GetType(PCFL80_Lista).GetMethod("eBar_AfterGroupExpand", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, New Object() {l.Group1})
            ' Expanding a group only sets m_next_prg. It is cleared at once so the value does not
            ' carry into the later tests.
            Assert.Equal("PCF180", m_next_prg)
            m_next_prg = ""
            ' the test nodes open their screens
            For Each n In {l.Teste1, l.Teste2, l.Teste3, l.Teste4, l.Teste5, l.Teste6, l.Teste7, l.Teste8, l.Teste9, l.TesteB, l.Node2, l.Node1}
                Node(l, n)
            Next
            l.Dispose()
        End Using
        Assert.Equal({"Teste_01_Gera_Codigo", "Teste_02_Send_SMS", "Teste3", "PCFGRA_162_Totais_de_Sales", "Teste_05_Word", "PCFSYS_InternetSpeed",
                      "Teste_07_Open_SSL", "Teste_08_AS400", "Teste_09_xHarbour", "PCFPRO_Leon", "Teste_11_POS", "Teste_10_Memos"}, opened.ToArray())
    End Sub

    <Fact>
    Public Sub NewOrderItemsTotalsHeaderClientNotesAndCopies()
        NewDatabase()
        ' "PO-77" is the client's reference. The header step below changes it to "PO-78".
        Dim o1 = NewOrder("C0001", "PO-77")
        Assert.Equal("00000001", o1)
        AddItem("P0000001", "3")
        ' The switch line takes disc 10. Three cables make 30, the switch is 50 less 10% = 45, so
        ' the net is 75, and 75 x 1.23 = 92.25 with VAT.
        AddItem("P0000002", "1", disc:="10")
        ' 3 x 10 + 50 - 10% = 75, VAT 23%
        Dim r1 = OrderRec(o1)
        Assert.Equal(92.25, CDbl(Field(fPCFECL, r1, "#E_TOTAL")), 2)
        ' Lines are numbered in steps of two, so two lines carry "002" and "004".
        Assert.Equal({"002", "004"}, Lines(o1).Select(Function(r) CStr(Field(fPCFICL, r, "I_LINHA"))).ToArray())

        ' header: new reference and delivery date reach the lines
        mPointer1 = r1
        ' PCFL22 opens on header record r1, which was placed in mPointer1 just above, so it shows
        ' client C0001.
        Using New Ui()
            Dim h As New PCFL22
            h.Show()
            Assert.Equal("C0001", h.sClient.Text)
            ' The save writes the new reference to E_ENCNUM and copies it into each line's
            ' I_ENCCLI, as the next two assertions read back.
            h.sRef.Text = "PO-78" : h.sPrev.Text = "31/12/2030"
            Ui.Raise(h, "btnSave_Click")
        End Using
        Assert.Equal("PO-78", Field(fPCFECL, r1, "E_ENCNUM"))
        Assert.Equal("PO-78", Field(fPCFICL, Lines(o1)(0), "I_ENCCLI"))

        ' items: line 1 to 4 units through PCFL25_Modify from the items screen: 40 + 45 = 85
        Using New Ui(AddressOf Supervisor, Function(f)
                                                Dim m = TryCast(f, PCFL25_Modify)
                                                If m Is Nothing Then Return False
                                                m.sQuant.Text = "4"
                                                Ui.Raise(m, "btnSave_Click")
                                                Return True
                                            End Function)
            Dim l As New PCFL23
            l.Show()
            ' Three rows for the two lines, so row 1 holds the first line, the cable.
            Assert.Equal(3, l.Grid1.Rows.Count)
            l.Grid1.Row = 1
            ' mFunction and mGridActive are set before the call. With "Modify Item",
            ' xDecideWhatToDo opens PCFL25_Modify for row 1, and the callback above answers it.
            mFunction = "Modify Item" : mGridActive = True
            l.xDecideWhatToDo()
            l.Dispose()
        End Using
        Assert.Equal(4.0, CDbl(Field(fPCFICL, Lines(o1)(0), "#I_QUANT")))
        ' 4 x 10 = 40 plus the discounted switch at 45 gives 85, and 85 x 1.23 = 104.55.
        Assert.Equal(104.55, CDbl(Field(fPCFECL, r1, "#E_TOTAL")), 2)

        ' change client: header and lines
        Using New Ui()
            ' After OK, the header's client and name become C0002's, and so does every line's
            ' I_CLIENT.
            Dim c As New PCFL26_Muda_Cliente
            c.Show()
            c.sNewCli.Text = "C0002"
            Ui.Raise(c, "btnOK_Click")
        End Using
        Assert.Equal("C0002", Field(fPCFECL, r1, "E_CLIENT"))
        Assert.Equal("BETA LTD", Field(fPCFECL, r1, "E_NAME"))
        Assert.All(Lines(o1), Sub(r) Assert.Equal("C0002", Field(fPCFICL, r, "I_CLIENT")))

        ' notes
        mNumber = o1
        ' PCFL27_Notas works on the order held in mNumber, which is set to o1 just before.
        Using New Ui()
            Dim n As New PCFL27_Notas
            n.Show()
            n.sNotes.Text = "DELIVER IN THE MORNING"
            Ui.Raise(n, "btnSave_Click")
        End Using
        ' xGetNotes loads the notes of document type "E" and number o1 into mNotesText. They are
        ' compared after Trim.
        xGetNotes("E", o1)
        Assert.Equal("DELIVER IN THE MORNING", Trim(mNotesText))

        ' copy order 1 into a new order 2
        Dim o2 = NewOrder("C0001")
        ' NewOrder left mNumber at o2, so the copy goes into that order. mFunction "Enc" is set
        ' before PCFL28_Copy opens.
        mFunction = "Enc"
        Using New Ui()
            Dim c As New PCFL28_Copy
            c.Show()
            c.sFromNum.Text = o1
            Ui.Raise(c, "btnOK_Click")
        End Using
        ' The copied lines keep their line numbers and quantities, so o2 totals 104.55 like o1.
        ' They take o2's client C0001 instead of o1's current C0002.
        Assert.Equal({"002", "004"}, Lines(o2).Select(Function(r) CStr(Field(fPCFICL, r, "I_LINHA"))).ToArray())
        Assert.Equal("C0001", Field(fPCFICL, Lines(o2)(1), "I_CLIENT"))
        Assert.Equal(104.55, CDbl(Field(fPCFECL, OrderRec(o2), "#E_TOTAL")), 2)

        ' a quotation (PCFL11 from the quotations list, PCFK24_AddItem), then an order from it
        mModulo = "PCFK80" : mFunction = "Add New" : mPointer1 = 0
        ' With mModulo "PCFK80", the same PCFL11 header makes a quotation, and PCFK24_AddItem adds
        ' 2 switches to it.
        Using New Ui(AddressOf Supervisor)
            Dim q As New PCFL11
            q.Show()
            q.sClient.Text = "C0001"
            Press(GetType(PCFL22), q, "btnSave_Click")
            Dim a As New PCFK24_AddItem
            a.Show()
            a.sProduct.Text = "P0000002"
            GetType(PCFK24_AddItem).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a,
                New Object() {a.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
            a.sQuant.Text = "2"
            Ui.Raise(a, "btnSave_Click")
            a.Dispose()
        End Using
        ' mNumber now holds the quotation number. It is kept in quot before the order globals
        ' overwrite the state.
        Dim quot = mNumber
        ' mCallFrom "Create" and mFunction "ORC" are set before PCF132 opens. Its save brings up
        ' PCFORC_Create, which the callback saves with the order option already ticked.
        mModulo = "PCFL80" : mCallFrom = "Create" : mFunction = "ORC"
        Using New Ui(Function(f)
                         If Not TypeOf f Is PCFORC_Create Then Return False
                         Assert.True(CType(f, PCFORC_Create).rbOrder.Checked)
                         Ui.Raise(f, "btnSave_Click")
                         Return True
                     End Function)
            Dim c As New PCF132_Copy_Orçamento
            c.Show()
            Ui.Raise(c, "btnSave_Click")
            c.Dispose()
        End Using
        Assert.Equal(quot, Trim(mOrcam))
        ' The order made from the quotation is the third, after o1 and o2. It is 2 x 50 = 100, or
        ' 123 with VAT, and quotation record 1 becomes "C".
        Assert.Equal("00000003", mNumber)
        Assert.Equal(2.0, CDbl(Field(fPCFICL, Lines("00000003")(0), "#I_QUANT")))
        Assert.Equal(123.0, CDbl(Field(fPCFECL, OrderRec("00000003"), "#E_TOTAL")), 2)   ' 2 x 50 + 23%
        Assert.Equal("C", Field(fPCFORC, 1, "K_STATUS"))
    End Sub

    <Fact>
    Public Sub WaitingVerifyDeliverableRequestsSearchesTotalsAndReports()
        NewDatabase()
        ' o1 holds 5 cables and 2 switches; o2 holds one switch.
        Dim o1 = NewOrder("C0001", "PO-1") : AddItem("P0000001", "5") : AddItem("P0000002", "2")
        Dim o2 = NewOrder("C0002") : AddItem("P0000002", "1")
        ' stock of the cable only, on its product card
        mPointerP2 = 1
        ' mPointerP2 = 1 puts the card on product record 1, the cable, which gets initial stock
        ' 100. The switch has no stock.
        Using New Ui()
            Dim p As New PCFPRO_Ficha_Produto
            p.Show()
            p.sStkIni.Text = "100"
            Ui.Raise(p, "btnSave_Click")
            p.Dispose()
        End Using

        ' Reports and PCFL23 are closed by Close. The warehouse-request screen must show two grid
        ' rows before the callback closes it.
        Using New Ui(AddressOf Close, Function(f)
                                          If Not TypeOf f Is PCFL83_Requests_ao_Armazém Then Return False
                                          Assert.Equal(2, CType(f, PCFL83_Requests_ao_Armazém).Grid5.Rows.Count)
                                          f.Close() : Return True
                                      End Function)
            ' waiting: every pending line, printed
            Dim w As New PCFL34_Aguarda_Processa
            w.Show()
            ' Three pending lines in all: two from o1 and one from o2.
            Assert.Equal(3, w.Grid1.Rows.Count)
            Ui.Raise(w, "btnAction_Click")
            Assert.Equal(mPath8 & "CR_PCFL34.rpt", mReport)
            w.Dispose()

            ' can be delivered: only the line with stock; ticked, it becomes a warehouse request
            mSubFunction1 = "Other"
            ' Only o1's cable line has stock to cover it, so one row appears. Ticked and run, it
            ' becomes request record 1 for 5 of P0000001.
            Dim d As New PCFL81_Podem_Ser_Delivered
            d.Show()
            Assert.Equal(1, d.Grid1.Rows.Count)
            d.Grid1.Rows(0).Cells("Sel").Value = True
            Ui.Raise(d, "btnAction_Click")
            Assert.Equal("P0000001", Field(fPCFPED, 1, "P_PRODUCT"))
            Assert.Equal(5.0, CDbl(Field(fPCFPED, 1, "#P_QTY_PED")))
            d.Dispose()

            ' verify: a pending order whose lines are all delivered is closed
            DeliverAll(o2)
            ' The first run, without chkFix, lists o2 but leaves it "A". The second run, with
            ' chkFix ticked, sets it to "C".
            Dim v As New PCFL30_Verify_Orders
            v.Show()
            Ui.Raise(v, "btnAction_Click")
            Assert.Equal(1, v.Grid1.Rows.Count)
            Assert.Equal("A", Field(fPCFECL, OrderRec(o2), "E_STATUS"))
            v.chkFix.Checked = True
            Ui.Raise(v, "btnAction_Click")
            Assert.Equal("C", Field(fPCFECL, OrderRec(o2), "E_STATUS"))
            v.Dispose()

            ' search an order by number and by client
            mModulo = "PCFL80" : mFindInd = "Enc"
            ' mFindInd "Enc" searches by order number. The found record comes back in mPointer
            ' with mSeq at 2, and the search by client name with "BETA" gives mSeq 3.
            Dim s As New PCFL84_Pesquisa
            s.Show()
            s.tbCliEnc.Text = o2
            Ui.Raise(s, "btnOK_Click")
            Assert.Equal(OrderRec(o2), mPointer) : Assert.Equal(2, mSeq)
            mFindInd = "Cli"
            Dim c As New PCFL85_Pesquisa_Cliente
            c.Show()
            c.tbCode.Text = "BETA"
            Ui.Raise(c, "btnOK_Click")
            Assert.Equal(OrderRec(o2), mPointer) : Assert.Equal(3, mSeq)

            ' totals
            Dim t As New PCFL86_TotEnc
            ' The first row counts one order worth 5 x 10 + 2 x 50 = 150, which is 184.5 with VAT.
            t.Show()
            Assert.Equal(1, CInt(t.Grid1.Rows(0).Cells("Number").Value))
            Assert.Equal(184.5, CDbl(t.Grid1.Rows(0).Cells("Value").Value), 2)   ' (50 + 100) + 23%
            Assert.Equal(2, CInt(t.Grid1.Rows(3).Cells("Number").Value))
            t.Dispose()

            ' the list of pending orders
            mFunction = "Pending"
            ' mFunction "Pending" is set before PCFL32S opens. Its OK button prints CR_PCFL32.rpt,
            ' which is compared through mReport.
            Dim o As New PCFL32S
            o.Show()
            Ui.Raise(o, "btnOK_Click")
            Assert.Equal(mPath8 & "CR_PCFL32.rpt", mReport)
            o.Dispose()
        End Using

        ' selected items report: the pending lines of client C0001
        Dim lines As New List(Of String)
        ' The viewer's report is exported as CSV to a temp file with a unique name, its lines are
        ' kept, and the viewer is closed.
        Using New Ui(Function(x As Form)
                         If TypeOf x IsNot CRPrint Then Return False
                         Dim csv = Path.Combine(Path.GetTempPath(), "l33-" & Guid.NewGuid().ToString("N") & ".csv")
                         DirectCast(x, CRPrint).oRpt.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues, csv)
                         lines.AddRange(File.ReadAllLines(csv))
                         x.Close()
                         Return True
                     End Function)
            mFunction = "Pending"
            Dim r As New PCFMAP_L33_Itens_Encomendas_Sel
            r.Show()
            r.sClient.Text = "C0001"
            ' The btnOK_Click of PCFMAP_L33 is declared on PCFL32S, so Press takes it from there.
            Press(GetType(PCFL32S), r, "btnOK_Click")
            r.Dispose()
        End Using
        Assert.Equal(mPath8 & "CR_PCFL33S.rpt", mReport)
        ' Each row begins with the order number and a comma. Both of o1's lines are listed, and o2
        ' is closed and belongs to the other client, so none of its lines appear.
        Assert.Equal(2, lines.Where(Function(l) l.StartsWith(o1 & ",")).Count())
        Assert.DoesNotContain(lines, Function(l) l.StartsWith(o2 & ","))
    End Sub

    <Fact>
    Public Sub OrderLinesTransferredIntoAnInvoice()
        NewDatabase()
        ' o1 holds 3 cables and 2 switches.
        Dim o1 = NewOrder("C0001") : AddItem("P0000001", "3") : AddItem("P0000002", "2")
        ' a new invoice for the client (pcf110); its items screen PCF120 offers the pending order lines
        mDocTp = "F" : mCliCode = "C0001" : mCliName = "ACME LDA" : mPointer1 = 0
        ' The callbacks are nested. When PCF120 opens, its Pending button opens PCF125_Transfere
        ' with the two lines. Both lines are ticked, the second is set to transfer 1 of its 2, and
        ' then PCF120 is closed.
        Using New Ui(AddressOf Supervisor, Function(f)
                                               If Not TypeOf f Is PCF120 Then Return False
                                               Using New Ui(Function(g)
                                                                Dim t = TryCast(g, PCF125_Transfere)
                                                                If t Is Nothing Then Return False
                                                                Assert.Equal(2, t.Grid1.Rows.Count)
                                                                t.Grid1.Rows(0).Cells("Sel").Value = True
                                                                t.Grid1.Rows(1).Cells("Sel").Value = True
                                                                t.Grid1.Rows(1).Cells("Transfer").Value = 1.0
                                                                Ui.Raise(t, "btnOK_Click")
                                                                Return True
                                                            End Function)
                                                   Ui.Raise(f, "btnPending_Click")
                                               End Using
                                               f.Close()
                                               Return True
                                           End Function)
            Dim h As New pcf110
            h.Show()
            h.sMethod.EditText = "CASH"
            Ui.Raise(h, "btnSave_Click")
        End Using
        ' After the invoice is saved, mNumber holds its number. The invoice header is the first
        ' record of fPCFFCT.
        Dim inv = Trim(mNumber)
        XUSE(fPCFFCT, "SHARE") : sx_GoTop()
        Assert.Equal("F", sx_GetString("F_TYPE"))
        Assert.Equal(inv, Trim(sx_GetString("F_NUMBER")))
        Dim tot = sx_GetDouble("F_TOTLIQ")
        sx_Close()
        ' 3 x 10 + 1 x 50 = 80, and 80 x 1.23 = 98.4.
        Assert.Equal(98.4, tot, 2)                                     ' 3 x 10 + 1 x 50, VAT 23%
        Dim l = Lines(o1)
        ' The cable line was transferred in full, so it closes with the invoice number in I_DOC.
        ' The switch line has 1 of 2 delivered and stays "A".
        Assert.Equal("C", Field(fPCFICL, l(0), "I_STATUS"))            ' all 3 delivered
        Assert.Equal(inv, Field(fPCFICL, l(0), "I_DOC"))
        Assert.Equal(1.0, CDbl(Field(fPCFICL, l(1), "#I_DELIVERE")))   ' 1 of 2
        Assert.Equal("A", Field(fPCFICL, l(1), "I_STATUS"))
    End Sub

    ''' <summary>An invoice made from the client's orders (PCF130, From Client Orders): the open lines of
    ''' that client alone, delivered on their order by the invoice.</summary>
    <Fact>
    Public Sub InvoiceFromTheClientsOrdersTakesTheirOpenLines()
        NewDatabase()
        Dim o1 = NewOrder("C0001") : AddItem("P0000001", "3")
        ' This order belongs to the other client and must not show among C0001's open lines.
        NewOrder("C0002") : AddItem("P0000002", "1")
        Using New Ui()
            Dim n As New PCF130_New_From_de
            n.Show()
            n.rbEnc.Checked = True : n.sCliCode.Text = "C0001"
            Ui.Raise(n, "btnShow_Click")
            Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Nothing to invoice"))
            Assert.Equal(1, n.Grid1.Rows.Count)
            ' One row, whose From column holds o1.
            Assert.Equal(o1, CStr(n.Grid1.Rows(0).Cells("From").Value))
            n.Grid1.Rows(0).Cells("Sel").Value = True
            Ui.Raise(n, "btnOK_Click")
        End Using
        Dim inv = Trim(mNumber)
        ' The invoice is found by seeking its number on tag PCFFCT1, not by record position.
        XUSE(fPCFFCT, "SHARE") : sx_SetOrder(sx_TagArea("PCFFCT1")) : sx_Seek(inv)
        Assert.Equal(36.9, sx_GetDouble("F_TOTLIQ"), 2)                 ' 3 x 10, VAT 23%
        sx_Close()
        Dim l = Lines(o1)
        Assert.Equal("C", Field(fPCFICL, l(0), "I_STATUS"))
        Assert.Equal(inv, Field(fPCFICL, l(0), "I_DOC"))
    End Sub

    ''' <summary>Order totals: cascaded line discounts, VAT by rate, cost and margin, E_TOTAL with VAT.</summary>
    <Fact>
    Public Sub OrderTotalsRules()
        NewDatabase()
        Dim o = NewOrder("C0001")
        AddItem("P0000001", "10", disc:="10", disc2:="5")   ' 100 x 0.9 x 0.95 = 85.50
        AddItem("P0000002", "2")                            ' 100
        ' xCalcEncCli fills the m-total globals and also writes E_TOTAL, which is read back below.
        xCalcEncCli(o)
        Assert.Equal(200.0, CDbl(mTotGross), 2)
        ' 200 gross less 185.5 net leaves 14.5 of discount, all of it from the cable line.
        Assert.Equal(14.5, CDbl(mTotDesct), 2)
        Assert.Equal(185.5, CDbl(mTotLiq), 2)
        Assert.Equal(42.67, CDbl(mTotIva), 2)               ' 19.67 + 23.00, each line rounded
        ' 85.5 x 0.23 = 19.665 rounds to 19.67, and 100 x 0.23 = 23.00. So 185.5 + 42.67 = 228.17.
        Assert.Equal(228.17, CDbl(mTotComIva), 2)
        Assert.Equal(120.0, CDbl(mTotCusto), 2)             ' 10 x 6 + 2 x 30
        ' Profit is net less cost, 185.5 - 120 = 65.5. The margin is that over the net, 65.5 /
        ' 185.5 = 35.31 percent.
        Assert.Equal(65.5, CDbl(mTotLucro), 2)
        Assert.Equal(35.31, CDbl(mMargem), 2)
        Assert.Equal(228.17, CDbl(Field(fPCFECL, OrderRec(o), "#E_TOTAL")), 2)
        ' VAT included in the price ("-"): the net is taken out of the price
        xCalcItem(1, 123, 0, 0, 0, 0, "-", 23, "EUR", 1)
        ' 123 / 1.23 = 100 net, leaving 23 of VAT.
        Assert.Equal(100.0, CDbl(mLiq), 2)
        Assert.Equal(23.0, CDbl(mIvaAmt), 2)
        ' an order without lines totals nothing
        Dim o2 = NewOrder("C0002")
        ' With no lines, the function's return value is 0.
        Assert.Equal(0.0, CDbl(xCalcEncCli(o2)), 2)
    End Sub

    ''' <summary>Credit check, warnings on, limit 100: the order counts once, so a new line (61.50 + 12.30)
    ''' and a modified one (PCFL25_Modify, 73.80) ask nothing; refused (+ 49.20), Save stays enabled.</summary>
    <Fact>
    Public Sub OrderLineCreditCheck()
        NewDatabase()
        ' The limit is written straight into C0001's C_PLAFOND.
        XUSE(fPCFCLI, "RW") : sx_SetOrder(sx_TagArea("PCFCLI1")) : sx_Seek("C0001") : sx_PutDouble("C_PLAFOND", 100) : sx_Commit() : sx_Close()
        mWarnings = "S"
        Dim o = NewOrder("C0001")
        ' The first line is 5 x 10 x 1.23 = 61.50, within the limit.
        AddItem("P0000001", "5")
        Dim asked = 0
        ' Each supervisor prompt is counted and cancelled, which refuses the line.
        Using New Ui(Function(x)
                         If Not TypeOf x Is PCFSYS_Pede_Password Then Return False
                         asked += 1 : Ui.Raise(x, "btnCancel_Click") : Return True
                     End Function)
            For Each q In {"1", "4"}
                ' mAlreadyAsked is reset before each line so that an earlier answer cannot skip
                ' the check.
                mAlreadyAsked = False
                Dim f As New PCFL24
                f.Show()
                f.sProduct.Text = "P0000001"
                GetType(PCFL24).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
                    New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
                f.sQuant.Text = q
                Ui.Raise(f, "btnSave_Click")
                ' For q 1, 61.50 + 12.30 = 73.80 stays under 100, so nothing is asked. For q 4,
                ' the further 49.20 takes the order to 123.00, so it is asked once and refused.
                Assert.Equal(If(q = "1", 0, 1), asked)
                If q = "4" Then Assert.True(f.btnSave.Enabled)
                f.Dispose()
            Next
            ' Lines(o)(1) is the one-unit line. Saved unchanged, it leaves the order at 73.80, so
            ' the count stays at 1.
            mPointer1 = OrderRec(o) : mIclRec = Lines(o)(1) : mFunction = "Modify Item" : mAlreadyAsked = False
            Dim m As New PCFL25_Modify
            m.Show()
            Ui.Raise(m, "btnSave_Click")
            Assert.Equal(1, asked)
            m.Dispose()
        End Using
    End Sub
End Class
