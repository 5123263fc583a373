Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan
Imports CrystalDecisions.Shared

''' <summary>Invoicing (issue 10): the PCF180 list and the document screens it opens.</summary>
<Collection("program")>
Public Class InvoiceTests
    Implements IDisposable
    Private mLogin As Login1
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>A new database, ADM logged in (the list PCF180 open), two clients made with
    ''' PCFCLI_New and two products with PCFPRO_Novo (CABLE 10.00, cost 6; SWITCH 50.00, cost 30; VAT 23%).</summary>
    Private Function Start() As PCF180_Lista
        Dim f = FirstStart()
        mLogin = f
        Using New Ui()
            LogIn(f, Oper, Pass)
            For Each c In {({"C0001", "ACME TRADING LTD", "500100200"}), ({"C0002", "BETA STORES PLC", "500300400"})}
                Dim n As New PCFCLI_New
                n.Show() : n.sCliCode.Text = c(0) : n.sCliNm.Text = c(1) : n.sSin.Text = c(2)
                Ui.Raise(n, "btnSave_Click")
            Next
            For Each p In {({"P0000001", "CABLE 3X2.5", "10", "6"}), ({"P0000002", "SWITCH", "50", "30"})}
                Dim n As New PCFPRO_Novo
                n.Show() : n.sProduct.Text = p(0) : n.sName.Text = p(1) : n.sVen1E.Text = p(2) : n.sCusto.Text = p(3) : n.sIVA.Text = "23"
                Ui.Raise(n, "btnSave_Click")
            Next
        End Using
        Return F180
    End Function

    ''' <summary>The header screen pcf110 of a new document of type tp for a client; Proceed opens
    ''' the items screen, which is left at once. Returns the header's record number.</summary>
    Private Shared Function NewDoc(tp As String, cli As String) As Integer
        mDocTp = tp : mStockTp = "N" : mPointer1 = 0 : mCliCode = cli
        Dim h As New pcf110
        Using New Ui(AddressOf Quit)
            h.Show()
            Ui.Raise(h, "btnSave_Click")
        End Using
        h.Dispose()
        Return CInt(mPointer1)
    End Function

    Friend Shared Function Quit(x As Form) As Boolean
        If TypeOf x IsNot PCF120 Then Return False
        x.Dispose()
        Return True
    End Function

    ''' <summary>Answers the unlock key the credit limit asks for with the first operator.</summary>
    Friend Shared Function Key(x As Form) As Boolean
        Dim p = TryCast(x, PCFSYS_Pede_Password)
        If p Is Nothing Then Return False
        p.sOperId.Text = Oper : p.sPass.Text = Pass
        Ui.Raise(p, "btnOK_Click")
        Return True
    End Function

    ''' <summary>PCF122: product code and Enter, quantity, first discount, the invoice a credit refers to, Save.</summary>
    Private Shared Sub AddItem(rec As Integer, prod As String, qty As String, Optional disc As String = "", Optional vat As String = "", Optional inv As String = "")
        mPointer1 = rec
        Dim f As New PCF122
        f.Show()
        f.sProduct.Text = prod
        GetType(PCF122).GetMethod("sProduct_KeyDownEvent", Flags).Invoke(f, New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
        f.sQuant.Text = qty
        If disc <> "" Then f.sDesct1.Text = disc
        If vat <> "" Then f.sTaxaIva.EditText = vat
        If inv <> "" Then f.sInvoice.Text = inv
        Using New Ui(AddressOf Key)
            Ui.Raise(f, "btnSave_Click")
        End Using
        f.Dispose()
    End Sub

    Private Shared Function Grid(l As PCF180_Lista) As C1.Win.C1FlexGrid.C1FlexGrid
        Return GetType(PCF180_Lista).GetProperty("Grid1", Flags).GetValue(l)
    End Function

    ''' <summary>Runs a list action (mFunction) on the row showing document num, as the menu and Enter do.</summary>
    Private Shared Sub ListDo(l As PCF180_Lista, func As String, num As String, ParamArray answers() As Func(Of Form, Boolean))
        Dim g = Grid(l)
        Dim r = Enumerable.Range(1, g.Rows.Count - 1).First(Function(i) Trim(g.GetData(i, 4)) = num)
        g.Row = r
        mFunction = func : mGridActive = True
        Using New Ui(answers)
            GetType(PCF180_Lista).GetMethod("xDecideWhatToDo", Flags).Invoke(l, Nothing)
        End Using
    End Sub

    Private Shared Sub Refresh(l As PCF180_Lista, Optional node As String = "All")
        GetType(PCF180_Lista).GetMethod("eBar_NodeMouseClick", Flags).Invoke(l, New Object() {EventArgs.Empty, New PureComponents.Navigator.Node With {.Text = node}})
    End Sub

    Private Shared Function Status(l As PCF180_Lista) As String
        Return l.StatusBar1.Panels("SysName").Text
    End Function

    Private Shared Function Field(rec As Integer, name As String) As Object
        XUSE(fPCFFCT, "SHARE")
        sx_Go(rec)
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    Private Shared Function Lines(num As String) As Integer
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & num)
        Dim n = 0
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("A_NUMBER")) = num AndAlso sx_GetString("A_TYPE") = "2"
            n += 1 : sx_Skip(1)
        Loop
        sx_Close()
        Return n
    End Function

    ''' <summary>The invoice of ACME: 2 cables at 10.00 and a switch at 50.00 less 10%, closed from the
    ''' items screen (Save, Yes), which gives it its permanent number.</summary>
    Private Shared Function AcmeInvoice(l As PCF180_Lista) As Integer
        Dim rec = NewDoc("F", "C0001")
        AddItem(rec, "P0000001", "2")
        AddItem(rec, "P0000002", "1", "10")
        Refresh(l)
        ListDo(l, "View Items", Field(rec, "F_NUMBER"), Function(x)
                                                          If TypeOf x IsNot PCF120 Then Return False
                                                          Ui.Raise(x, "btnSave_Click") : x.Dispose()
                                                          Return True
                                                      End Function)
        Refresh(l)
        Return rec
    End Function

    ''' <summary>The list and the login screen go with the test (the next one starts the program anew).</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If F180 IsNot Nothing Then F180.Dispose() : F180 = Nothing
        If mLogin IsNot Nothing Then mLogin.Dispose()
    End Sub

    <Fact>
    Public Sub NewInvoiceWithTwoItemsIsTotalledTaxedClosedAndListed()
        Dim l = Start()
        Dim rec = AcmeInvoice(l)
        ' 2 x 10 + 50 - 10% = 65.00 without VAT, 23% VAT 14.95, 79.95 with it
        Assert.Equal(79.95, CDbl(Field(rec, "#F_TOTLIQ")), 2)
        Assert.Equal(14.95, CDbl(Field(rec, "#F_IVA")), 2)
        Assert.Equal("B", Field(rec, "F_STATUS"))
        Dim num As String = Field(rec, "F_NUMBER")
        Assert.StartsWith("F", num)
        Assert.Equal(2, Lines(num))
        Assert.Equal("1 documents shown, total 79.95", Status(l))
        Assert.Equal(num, Trim(Grid(l).GetData(1, 4)))

        ' an item with no product: Enter says so; with VAT zero and no reason it is refused
        Dim r2 = NewDoc("F", "C0001")
        mPointer1 = r2
        Dim f As New PCF122
        f.Show()
        Using New Ui()
            GetType(PCF122).GetMethod("sProduct_KeyDownEvent", Flags).Invoke(f, New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
            Assert.False(f.sProduct.Enabled)    ' "Item without Product Code.": a free line is opened
            Assert.True(f.sDesc1.Enabled)
            f.sTaxaIva.EditText = "0"
            Ui.Raise(f, "btnSave_Click")
            Assert.True(f.btnSave.Enabled)      ' "VAT rete zero - Indicate reason, please.": not saved
        End Using
        f.Dispose()
        Assert.Equal(0, Lines(Field(r2, "F_NUMBER")))
    End Sub

    <Fact>
    Public Sub ListFiltersByTypeClientAndDateWithTotalsInTheStatusBar()
        Dim l = Start()
        AcmeInvoice(l)
        Dim g = NewDoc("G", "C0002")
        AddItem(g, "P0000001", "1")
        Refresh(l)
        Assert.Equal("2 documents shown, total 92.25", Status(l))   ' 79.95 + 12.30
        Refresh(l, "Invoices")
        Assert.Equal("1 documents shown, total 79.95", Status(l))
        Refresh(l, "Shipping Documents")
        Assert.Equal("1 documents shown, total 12.30", Status(l))
        Assert.Equal("G", Trim(Grid(l).GetData(1, 1)))
        Refresh(l)
        ' by client: the search puts the list in client order from that client's first document
        Using New Ui(Function(x)
                         Dim s = TryCast(x, PCFL85_Pesquisa_Cliente)
                         If s Is Nothing Then Return False
                         s.tbCode.Text = "C0002" : Ui.Raise(s, "btnOK_Click")
                         Return True
                     End Function)
            Ui.Raise(l, "mxFindCli_Click")
        End Using
        Assert.Equal("C0002", Trim(Grid(l).GetData(1, 2)))
        Assert.Equal("1 documents shown, total 12.30", Status(l))
        ' by date: date order again, newest last
        Ui.Raise(l, "mxSeqDate_Click")
        Assert.Equal("2 documents shown, total 92.25", Status(l))
        Assert.Equal(Today.ToString("dd/MM/yyyy"), Trim(Grid(l).GetData(1, 3)))
    End Sub

    <Fact>
    Public Sub PaymentOfTheInvoiceClearsTheClientBalance()
        Dim l = Start()
        Dim rec = AcmeInvoice(l)
        Assert.Equal(79.95, CDbl(xBalance("C0001")), 2)
        mMoeda = "EUR" : mCambio = 1.15     ' as the items screen of a euro document leaves them
        ListDo(l, "Payment", Field(rec, "F_NUMBER"), Function(x)
                                                        If TypeOf x IsNot PCF140_Register_Payment Then Return False
                                                        ' 4.95 of bank charges: the adjustment settles the rest
                                                        CType(x, PCF140_Register_Payment).sAmtRecvd.Text = "75.00"
                                                        Ui.Raise(x, "btnSave_Click")
                                                        Return True
                                                    End Function)
        Assert.Equal(0, CDbl(xBalance("C0001")), 2)
        ' the receipts' line of the invoice is of a cheque or cash (R), as its receipt
        XUSE(fPCFRPG, "SHARE") : sx_GoBottom()
        Assert.Equal("R", sx_GetString("R_TYPE"))
        ' in the invoice's currency and rate (GBP at 1), not those left by another screen
        Assert.Equal("GBP", Trim(sx_GetString("R_MOEDA"))) : Assert.Equal(1.0, sx_GetDouble("R_CAMBIO"), 3) : sx_Close()
        mMoeda = "GBP" : mCambio = 1
        ' on the current account the receipt (R) and the adjustment (Y) are credits against the invoice
        Assert.Equal("0.00", Balance(l, Field(rec, "F_NUMBER")))
        ' the receipt's entry is under the payment's number with the invoice as reference, so
        ' deleting the payment (PCF583) takes it off the account with the payment
        XUSE(fPCFREC, "SHARE") : sx_GoBottom() : mPointer1 = sx_RecNo()
        Dim pay As String = sx_GetString("R_DOCUM") : sx_Close()
        XUSE(fPCFCUR, "SHARE") : sx_SetOrder(sx_TagArea("PCFCUR2")) : sx_Seek("R" & pay)
        Assert.Equal(Field(rec, "F_NUMBER"), Trim(sx_GetString("C_REF"))) : sx_Close()
        Using New Ui()
            Dim d As New PCF583_Delete_Received_Payment
            d.Show()
            Ui.Raise(d, "btnDelete_Click")
        End Using
        Assert.DoesNotContain(Posted(), Function(x) x.StartsWith("R "))
        ' a cable invoiced to BETA in euros at 0.85, paid in euros: the receipt keeps the euros at
        ' the invoice's rate, so the account is settled
        Dim eur = NewDoc("F", "C0002")
        XUSE(fPCFFCT, "RW") : sx_Go(eur) : sx_PutString("F_MOEDA", "EUR") : sx_PutDouble("F_CAMBIO", 0.85) : sx_Commit() : sx_Close()
        AddItem(eur, "P0000001", "1")
        Refresh(l)
        ListDo(l, "View Items", Field(eur, "F_NUMBER"), Answer(Of PCF120)(Sub(x)
                                                                              Ui.Raise(x, "btnSave_Click") : x.Dispose()
                                                                          End Sub))
        Refresh(l)
        ListDo(l, "Payment", Field(eur, "F_NUMBER"), Answer(Of PCF140_Register_Payment)(Sub(x) Ui.Raise(x, "btnSave_Click")))
        XUSE(fPCFREC, "SHARE") : sx_GoBottom()
        Assert.Equal("EUR", Trim(sx_GetString("R_MODO"))) : Assert.Equal(0.85, sx_GetDouble("R_CAMBIO"), 3) : sx_Close()
        Assert.Equal("0.00", Balance(l, Field(eur, "F_NUMBER")))
    End Sub

    ''' <summary>The balance that the client's current account screen shows, opened from document num on the list.</summary>
    Private Shared Function Balance(l As PCF180_Lista, num As String) As String
        Dim saldo As String = Nothing
        Refresh(l)
        ListDo(l, "Account", num, Answer(Of PCFCLI_Current_Account)(Sub(a)
                                                                         saldo = a.sSaldo.Text
                                                                         a.Close()
                                                                     End Sub))
        Return saldo
    End Function

    ''' <summary>The client's current account entries (PCFCUR): type, document and value, in file order.</summary>
    Private Shared Function Posted() As List(Of String)
        Dim l As New List(Of String)
        XUSE(fPCFCUR, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            l.Add(sx_GetString("C_TYPE") & " " & Trim(sx_GetString("C_DOCUM")) & " " & sx_GetDouble("C_VALUE").ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            sx_Skip(1)
        Loop
        sx_Close()
        Return l
    End Function

    ''' <summary>Closing posts a document to the client's current account: an invoice a debit under its
    ''' permanent number, a credit note a credit; reopening takes the entry off (closing again posts it
    ''' once), cancelling too. The account screen's balance is debits less credits.</summary>
    <Fact>
    Public Sub ClosingPostsTheDocumentToTheClientsCurrentAccount()
        Dim l = Start()
        Dim num As String = Field(AcmeInvoice(l), "F_NUMBER")
        Assert.Equal({"F " & num & " 79.95"}, Posted())
        ListDo(l, "Reopen", num)
        Assert.Empty(Posted())
        Refresh(l)
        ListDo(l, "Close", num)
        Assert.Equal({"F " & num & " 79.95"}, Posted())
        ' a credit note of one cable, closed from the list (its permanent number)
        Dim cr = NewDoc("C", "C0001")
        AddItem(cr, "P0000001", "1", inv:=num)
        Refresh(l)
        ListDo(l, "Close", Field(cr, "F_NUMBER"))
        Dim cnum As String = Field(cr, "F_NUMBER")
        Assert.Equal({"F " & num & " 79.95", "C " & cnum & " 12.30"}, Posted())
        Assert.Equal("67.65", Balance(l, num))
        ' the invoice cancelled
        Refresh(l)
        ListDo(l, "Anula", num, Answer(Of PCF113_Cancel_Document)(Sub(c)
                                                                       c.sMotivo.Text = "WRONG CLIENT"
                                                                       Ui.Raise(c, "btnOK_Click")
                                                                   End Sub), AddressOf Key)
        Assert.Equal({"C " & cnum & " 12.30"}, Posted())
    End Sub

    <Fact>
    Public Sub InvoicePrintsAloneAndInASeriesAndTheTotalsGraphCountsIt()
        Dim l = Start()
        Dim rec = AcmeInvoice(l)
        Dim num As String = Field(rec, "F_NUMBER")
        Dim out As New List(Of String)
        Dim viewer = Function(x As Form)
                         If TypeOf x IsNot CRPrint Then Return False
                         Dim csv = Path.Combine(Path.GetTempPath(), "inv-" & Guid.NewGuid().ToString("N") & ".csv")
                         DirectCast(x, CRPrint).oRpt.ExportToDisk(ExportFormatType.CharacterSeparatedValues, csv)
                         out.AddRange(File.ReadAllLines(csv))
                         x.Close()
                         Return True
                     End Function
        File.WriteAllBytes(mPath1 & "Logo.jpg", {})   ' the company logo the viewer asks for
        ListDo(l, "Print Fact", num)
        Using New Ui(viewer)
            Ui.Raise(l, "btnPrint_Click")
        End Using
        Assert.Contains(out, Function(s) s.StartsWith("Invoice," & num) AndAlso s.Contains("ACME TRADING LTD"))
        Assert.Equal(2, out.Where(Function(s) s.StartsWith(num & ",")).Count())
        out.Clear()
        Dim p As New PCF129_Imprime_Serie_Invoices
        p.Show()
        p.sFrom.Text = num : p.sTo.Text = num : p.sCopys.Text = ""
        Using New Ui(viewer)
            Ui.Raise(p, "btnPrint_Click")   ' no copies: the range message
            Assert.Contains(Ui.Messages, Function(m) m.Contains("entre 1 e 4"))
            p.sCopys.Text = "1"
            Ui.Raise(p, "btnPrint_Click")
        End Using
        p.Dispose()
        Assert.Contains(out, Function(s) s.Contains(num))
        ' the totals graph: this year's sales are the invoice's 65.00 without VAT
        Dim gr As New PCFGRA_182_Total_Invoices
        gr.Show()
        Ui.Raise(gr, "btnCalcula_Click")
        Assert.Contains(65.0, GraphValues(gr))
        gr.Dispose()
    End Sub

    Private Shared Function GraphValues(f As Form) As List(Of Double)
        Dim v As New List(Of Double)
        For Each c In f.Controls.Find("Chart1", True)
            For Each s In CType(c, Object).Series
                For Each pt In s.Points
                    v.Add(Math.Round(CDbl(pt.YValues(0)), 2))
                Next
            Next
        Next
        Return v
    End Function

    <Fact>
    Public Sub CancelledDocumentIsMarkedAndACopyGetsItsItems()
        Dim l = Start()
        Dim rec = AcmeInvoice(l)
        Dim num As String = Field(rec, "F_NUMBER")
        ' copy: a new open document of the same client with the same lines
        mCambio = 1.5 ' the rate another screen left
        ListDo(l, "Copy", num, Function(x)
                                   If TypeOf x IsNot PCF141_Copy_Doc Then Return False
                                   DirectCast(x, PCF141_Copy_Doc).sNewNumber.Text = "F2699999"
                                   DirectCast(x, PCF141_Copy_Doc).sNewInvoiceDate.Text = Today.ToString("dd/MM/yyyy")
                                   Ui.Raise(x, "btnSave_Click")
                                   Return True
                               End Function)
        Refresh(l)
        Assert.StartsWith("2 documents shown", Status(l))
        Dim copy = "F2699999"
        Assert.Equal(2, Lines(copy))
        Assert.Equal(1.0, CDbl(Val(LineField(copy, "A_CAMBIO"))))
        ' cancel the original
        ListDo(l, "Anula", num, Function(x)
                                    If TypeOf x IsNot PCF113_Cancel_Document Then Return False
                                    DirectCast(x, PCF113_Cancel_Document).sMotivo.Text = "WRONG CLIENT"
                                    Ui.Raise(x, "btnOK_Click")
                                    Return True
                                End Function, AddressOf Key)
        Assert.Equal("D", Field(rec, "F_STATUS"))
    End Sub

    ''' <summary>Opens the items screen of document num from the list (View Items) and runs act on it; the
    ''' screen is left at once after.</summary>
    Private Shared Sub Items(l As PCF180_Lista, num As String, act As Action(Of PCF120), ParamArray more() As Func(Of Form, Boolean))
        Dim answers As New List(Of Func(Of Form, Boolean)) From {Function(x)
                                                                  If TypeOf x IsNot PCF120 Then Return False
                                                                  act(x) : x.Dispose()
                                                                  Return True
                                                              End Function}
        answers.AddRange(more)
        ListDo(l, "View Items", num, answers.ToArray())
    End Sub

    ''' <summary>An item action of the items screen: its menu entry, then Enter on the first line.</summary>
    Private Shared Sub Arm(p As PCF120, menu As String)
        Ui.Raise(p, menu)
        p.Grid1.Row = 1
        p.xDecideWhatToDo()
    End Sub

    Private Shared Function Answer(Of T As Form)(act As Action(Of T)) As Func(Of Form, Boolean)
        Return Function(x)
                   If TypeOf x IsNot T Then Return False
                   act(DirectCast(x, T))
                   Return True
               End Function
    End Function

    ''' <summary>A field of the first line of client document num.</summary>
    Private Shared Function LineField(num As String, name As String) As String
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & num)
        Dim v = Trim(sx_GetString(name))
        sx_Close()
        Return v
    End Function

    Private Shared Function DocRec(num As String) As Integer
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(num)
        Dim r = sx_RecNo()
        sx_Close()
        Return r
    End Function

    <Fact>
    Public Sub NewDocumentFromTheListMenuLeavesTheListUsable()
        Dim l = Start()
        Using New Ui(Answer(Of PCF111)(Sub(c)
                                           c.sCliCode.Text = "C0001" : Ui.Raise(c, "btnOK_Click")
                                       End Sub),
                     Answer(Of pcf110)(Sub(h) Ui.Raise(h, "btnSave_Click")), AddressOf Quit)
            Ui.Raise(l, "mxAddFact_Click")
        End Using
        Assert.True(l.Enabled)      ' the header screens hidden on the way are disposed with the items screen
        Assert.StartsWith("1 documents shown", Status(l))
    End Sub

    <Fact>
    Public Sub ItemTakesTheHeadersDeptAndRegionAndTheCreditCheckCountsTheDocumentOnce()
        Dim l = Start()
        Dim rec = NewDoc("F", "C0001")
        XUSE(fPCFFCT, "RW") : sx_Go(rec) : sx_PutString("F_DEPT", "D1") : sx_PutString("F_REGION", "R1") : sx_Commit() : sx_Close()
        XUSE(fPCFCLI, "RW") : sx_Go(1) : sx_PutDouble("C_PLAFOND", 30) : sx_Commit() : sx_Close()   ' ACME's credit limit
        mAlreadyAsked = False
        AddItem(rec, "P0000001", "2")
        AddItem(rec, "P0000001", "1")   ' 24.60 on the document before it: within the limit, no password
        Assert.False(mAlreadyAsked)
        Dim num As String = Field(rec, "F_NUMBER")
        Assert.Equal(2, Lines(num))
        Assert.Equal("D1", LineField(num, "A_DEPT"))
        Assert.Equal("R1", LineField(num, "A_REGION"))
        ' the switch dragged from the items screen's product list: its line takes the client's type
        XUSE(fPCFCLI, "RW") : sx_Go(1) : sx_PutString("C_TYPE", "R") : sx_Commit() : sx_Close()
        Refresh(l)
        Items(l, num, Sub(p)
                          p.Grid2.ActiveRow = p.Grid2.Rows.Cast(Of Object)().First(Function(r) Trim(r.Cells("Product").Text) = "P0000002")
                          Ui.Raise(p, "Grid1_DragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                          Ui.Raise(p, "Grid1_DragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
                      End Sub)
        Assert.Equal(3, Lines(num))
        XUSE(fPCFMOV, "SHARE") : sx_SetOrder(sx_TagArea("PCFMOV2")) : sx_Seek("2" & num & "P0000002")
        Assert.Equal("R", Trim(sx_GetString("A_TYPECLI"))) : sx_Close()
    End Sub

    <Fact>
    Public Sub HeaderListsReloadedWhenTheirTableScreensCloseHoldEachRecordOnce()
        Start()
        XUSE(fPCFREG, "RW") : sx_AppendBlank() : sx_PutString("R_CODE", "R1") : sx_PutString("R_NAME", "NORTH") : sx_Commit() : sx_Close()
        mDocTp = "F" : mStockTp = "N" : mPointer1 = 0 : mCliCode = "C0001"
        Dim h As New pcf110
        Dim close = ClientTests.Answer(Of Form)(Sub(d) d.Close())
        Using New Ui(Function(x) x.Modal AndAlso close(x))
            h.Show()
            Dim lists = {h.sRegion, h.sDept, h.sMethod, h.sVend, h.sMotivo, h.sMoeda, h.sLocal}
            Dim rows = lists.Select(Function(c) c.Items.Count).ToArray()
            For Each b In {"btnRegion_Click", "btnDept_Click", "btnMethods_Click", "btnVend_Click", "btnReasons_Click_1", "btnCurr_Click", "btnLocais_Click"}
                Ui.Raise(h, b)
            Next
            Assert.Equal(rows, lists.Select(Function(c) c.Items.Count).ToArray())
            Assert.Equal(1, rows(0))
        End Using
        h.Dispose()
    End Sub

    <Fact>
    Public Sub ModifiedItemChangesTheLineAndTheDocumentTotals()
        Dim l = Start()
        Dim rec = NewDoc("F", "C0001")
        AddItem(rec, "P0000001", "5")
        Refresh(l)
        Dim num As String = Field(rec, "F_NUMBER")
        Items(l, num, Sub(p) Arm(p, "m1Mod_Click"), Answer(Of PCF124_Modify)(Sub(m)
                                                                                 m.sQuant.Text = "4" : m.sDesct1.Text = "10"
                                                                                 Ui.Raise(m, "btnSave_Click")
                                                                             End Sub))
        Assert.Equal(4.0, Val(LineField(num, "A_QUANT")))
        Assert.Equal(10.0, Val(LineField(num, "A_DESCT")))
        Assert.Equal(44.28, CDbl(Field(rec, "#F_TOTLIQ")), 2)  ' 4 x 10 less 10% = 36.00, 23% VAT 8.28
    End Sub

    <Fact>
    Public Sub NonEssentialFieldsAreSavedWithoutTouchingTheValues()
        Dim l = Start()
        Dim rec = AcmeInvoice(l)
        Dim num As String = Field(rec, "F_NUMBER")
        ' its header last saved on another day (F_DATE): the document date stays the invoice's own
        XUSE(fPCFFCT, "RW") : sx_Go(rec) : sx_PutDateString("F_DATE", Today.AddDays(-3)) : sx_Commit() : sx_Close()
        ListDo(l, "Modify", num, Answer(Of PCF183_Modify_NonEssential)(Sub(m)
                                                                           m.sRef.Text = "PO-778" : m.sObs1.Text = "DELIVER AFTER 2PM"
                                                                           Ui.Raise(m, "btnSave_Click")
                                                                       End Sub))
        Assert.Equal(Today.ToString("yyyyMMdd"), Field(rec, "F_INV_DT"))
        Assert.Equal("PO-778", Field(rec, "F_REF"))
        Assert.Equal("DELIVER AFTER 2PM", Field(rec, "F_COMM_1"))
        Assert.Equal(num, Field(rec, "F_NUMBER"))
        Assert.Equal(79.95, CDbl(Field(rec, "#F_TOTLIQ")), 2)
        Assert.Equal(2, Lines(num))
        ' a number not 8 characters long is refused: the form stays open and nothing is renumbered
        Refresh(l)
        ListDo(l, "Modify", num, Answer(Of PCF183_Modify_NonEssential)(Sub(m)
                                                                           m.sNumber.Text = "F26" : Ui.Raise(m, "btnSave_Click")
                                                                           Ui.Raise(m, "btnReturn_Click")
                                                                       End Sub))
        Assert.Equal(num, Field(rec, "F_NUMBER"))
        Assert.Equal(2, Lines(num))
    End Sub

    ''' <summary>The document's notes on the same screen: cleared notes stay cleared, a new number takes them along
    ''' (none stay under the old one), with the serial numbers of its lines.</summary>
    <Fact>
    Public Sub NonEssentialNotesAreClearedAndFollowANewNumber()
        Dim l = Start()
        Dim num As String = Field(AcmeInvoice(l), "F_NUMBER"), old As String = num
        ClientTests.Rec(PCF123_Serial_Numbers.fPCFSER(), "S_SERIAL", "SN-1", "S_TYPE", "2", "S_NUMBER", num, "S_LINHA", "001")
        For Each n In {({"CALL FIRST", num}), ({"", num}), ({"CALL FIRST", "F2699998"})}
            Refresh(l)
            ListDo(l, "Modify", num, Answer(Of PCF183_Modify_NonEssential)(Sub(m)
                                                                               m.sNotes.Text = n(0) : m.sNumber.Text = n(1)
                                                                               Ui.Raise(m, "btnSave_Click")
                                                                           End Sub))
            num = n(1)
            xGetNotes("F", num)
            Assert.Equal(n(0), Trim(mNotesText))
        Next
        Assert.Null(ClientTests.Field(fPCFMEM, "PCFMEM1", "F" & old, "A_CHAVE"))
        Assert.Equal("SN-1", ClientTests.Field(PCF123_Serial_Numbers.fPCFSER(), "PCFSER2", "2" & num, "S_SERIAL"))
    End Sub

    <Fact>
    Public Sub InvoiceFromAShippingDocumentTakesItsLinesAndMarksThemInvoiced()
        Dim l = Start()
        Dim g = NewDoc("G", "C0001")
        AddItem(g, "P0000001", "4", "10")
        Dim gnum As String = Field(g, "F_NUMBER")
        Using New Ui(Answer(Of PCF130_New_From_de)(Sub(n)
                                                       n.sCliCode.Text = "C0001" : Ui.Raise(n, "btnShow_Click") : Ui.Raise(n, "btnOK_Click")
                                                   End Sub))
            Ui.Raise(l, "mxAddFromGR_Click")
        End Using
        Dim inv As String = Trim(mNumber)
        Dim rec = DocRec(inv)
        Assert.Equal("F", Field(rec, "F_TYPE"))
        Assert.Equal(gnum, Field(rec, "F_REF"))
        Assert.Equal("GBP", Field(rec, "F_MOEDA"))
        Assert.Equal(1, Lines(inv))
        Assert.Equal(44.28, CDbl(Field(rec, "#F_TOTLIQ")), 2)
        Assert.Equal(inv, LineField(gnum, "A_FACTNUM"))
        ' its non-essential fields saved with the number unchanged: the shipping line keeps pointing at it
        Refresh(l)
        ListDo(l, "Modify", inv, Answer(Of PCF183_Modify_NonEssential)(Sub(m)
                                                                           m.sObs1.Text = "CHECKED" : Ui.Raise(m, "btnSave_Click")
                                                                       End Sub))
        Assert.Equal("CHECKED", Field(rec, "F_COMM_1"))
        Assert.Equal(inv, LineField(gnum, "A_FACTNUM"))
    End Sub

    <Fact>
    Public Sub ItemsCopiedFromAnotherInvoiceAreAddedAndTotalled()
        Dim l = Start()
        Dim num As String = Field(AcmeInvoice(l), "F_NUMBER")
        Dim r2 = NewDoc("F", "C0002")
        Refresh(l)
        Dim n2 As String = Field(r2, "F_NUMBER")
        Items(l, n2, Sub(p) Ui.Raise(p, "miCopyFact_Click"), Answer(Of PCF128_Copy_Itens)(Sub(c)
                                                                                             c.sFromNum.Text = num : Ui.Raise(c, "btnShow_Click") : Ui.Raise(c, "btnOK_Click")
                                                                                         End Sub))
        Assert.Equal(2, Lines(n2))
        Assert.Equal(79.95, CDbl(Field(r2, "#F_TOTLIQ")), 2)
        Assert.Equal("C0002", LineField(n2, "A_CLIENT"))
    End Sub

    <Fact>
    Public Sub SerialNumbersOfALineAreAtMostItsQuantityAndFollowTheDocumentWhenClosed()
        Dim l = Start()
        Dim rec = NewDoc("F", "C0001")
        AddItem(rec, "P0000001", "2")
        Refresh(l)
        Items(l, Field(rec, "F_NUMBER"), Sub(p)
                                             Arm(p, "m1Serial_Click")
                                             Ui.Raise(p, "btnSave_Click")    ' closed: its permanent number
                                         End Sub, Answer(Of PCF123_Serial_Numbers)(Sub(s)
                                                                                      For Each n In {"sn-1", "SN-2", "SN-3"}
                                                                                          s.sSerial.Text = n : Ui.Raise(s, "btnAdd_Click")
                                                                                      Next
                                                                                      Ui.Raise(s, "btnReturn_Click")
                                                                                  End Sub))
        Assert.Contains(Ui.Messages, Function(m) m.Contains("All the serial numbers of this line are entered"))
        Dim num As String = Field(rec, "F_NUMBER")
        Assert.StartsWith("F", num)
        Dim found As New List(Of String)
        XUSE(PCF123_Serial_Numbers.fPCFSER(), "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            found.Add(Trim(sx_GetString("S_SERIAL")) & " " & Trim(sx_GetString("S_NUMBER")) & " " & sx_GetString("S_LINHA"))
            sx_Skip(1)
        Loop
        sx_Close()
        Assert.Equal({"SN-1 " & num & " 002", "SN-2 " & num & " 002"}, found)
    End Sub

    <Fact>
    Public Sub ItemOfACableProductKeepsItsReelReference()
        Dim l = Start()
        mPointerP2 = 1     ' the cable, marked a cable on its product card
        Using New Ui()
            Dim c As New PCFPRO_Ficha_Produto
            c.Show() : c.sType.CheckedIndex = 1
            Ui.Raise(c, "btnSave_Click")
            c.Dispose()
        End Using
        Dim rec = NewDoc("F", "C0001")
        mPointer1 = rec
        Dim f As New PCF122
        f.Show()
        f.sProduct.Text = "P0000001"
        GetType(PCF122).GetMethod("sProduct_KeyDownEvent", Flags).Invoke(f, New Object() {f.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
        f.sQuant.Text = "100" : f.sDesc2.Text = "BOB/0001 100M"
        Using New Ui(AddressOf Key)
            Ui.Raise(f, "btnSave_Click")
        End Using
        f.Dispose()
        Dim num As String = Field(rec, "F_NUMBER")
        Assert.Equal("S", LineField(num, "A_CABO"))
        Assert.Equal("BOB/0001 100M", LineField(num, "A_BOBINE"))
    End Sub

    <Fact>
    Public Sub ItemRulesDiscountsCompoundTaxIsAddedOrIncludedAndRounded()
        mDec = 2
        ' 3 x 12.50 less 10% then 5%: 32.06 net, 7.37 VAT at 23%
        Assert.Equal(32.06, CDbl(xCalcItem(3, 12.5, 10, 5, 0, 0, "+", 23, "GBP", 1)), 2)
        Assert.Equal(37.5, CDbl(mGross), 2)
        Assert.Equal(5.44, CDbl(mDesctAmt), 2)
        Assert.Equal(7.37, CDbl(mIvaAmt), 2)
        Assert.Equal(10.69, CDbl(mUnitAfterDiscount), 2)
        ' tax included: 123.00 with 23% VAT is 100.00 + 23.00
        Assert.Equal(100.0, CDbl(xCalcItem(1, 123, 0, 0, 0, 0, "-", 23, "GBP", 1)), 2)
        Assert.Equal(23.0, CDbl(mIvaAmt), 2)
        Assert.Equal(123.0, CDbl(mValComIva), 2)
        ' no quantity, no value; five decimals for unit prices when the company uses them
        Assert.Equal(0.0, CDbl(xCalcItem(0, 10, 0, 0, 0, 0, "+", 23, "GBP", 1)), 2)
        mDec = 5
        xCalcItem(1, 1.23456, 50, 0, 0, 0, "+", 0, "GBP", 1)
        Assert.Equal(0.61728, CDbl(mUnitAfterDiscount), 5)
        mDec = 2
    End Sub
End Class
