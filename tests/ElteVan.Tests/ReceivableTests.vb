Imports System.Reflection
Imports System.Windows.Forms
Imports ElteVan

''' <summary>Receipts and receivables (issue 13): PCF590_Lista, PCF580_Lista and the screens they open.</summary>
<Collection("program")>
Public Class ReceivableTests

    ''' <summary>First start and login; client C0000001 and product P0000001 (100.00, 23% VAT)
    ''' made with the program's own screens; two invoices of 2 and 1 units made from the invoices
    ''' list (header, line) and closed (status B): 246.00 and 123.00.</summary>
    Private Shared Sub NewDatabase()
        Dim l = FirstStart()
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        If F180 IsNot Nothing Then F180.Dispose() : F180 = Nothing
        l.Dispose()
        Using New Ui()
            Dim c As New PCFCLI_New
            c.Show()
            c.sCliCode.Text = "C0000001" : c.sCliNm.Text = "ACME LDA" : c.sSin.Text = "500000000"
            Ui.Raise(c, "btnSave_Click")
            c.Dispose()
            Dim p As New PCFPRO_Novo
            p.Show()
            p.sProduct.Text = "P0000001" : p.sName.Text = "CABLE" : p.sVen1E.Text = "100" : p.sCusto.Text = "60"
            Ui.Raise(p, "btnSave_Click")
            p.Dispose()
        End Using
        mBank = "B1"
        Invoice(2)
        Invoice(1)
    End Sub

    Private Shared mBank As String

    ''' <summary>A new invoice (or document of type tp, a credit note crediting invoice inv) for
    ''' C0000001 (or client cli) as the invoices list makes it: PCF111 (client), pcf110 (header),
    ''' the lines screen PCF120 with one line added by PCF122, closed on leaving it.</summary>
    Private Shared Function Invoice(ByVal qty As Integer, Optional ByVal tp As String = "F", Optional ByVal inv As String = "", Optional ByVal cli As String = "C0000001") As String
        mDocTp = tp : mStockTp = "S" : mPointer1 = 0 : mInv = inv
        Using New Ui(AddressOf AddLine, AddressOf Supervisor)
            Dim h As New pcf110
            mCliCode = cli : mCliName = "ACME LDA"
            h.Show()
            mQty = qty
            Ui.Raise(h, "btnSave_Click")
        End Using
        Return mNumber
    End Function

    Private Shared mQty As Integer, mInv As String

    ''' <summary>The credit limit check asks for a supervisor: the first operator.</summary>
    Private Shared Function Supervisor(ByVal f As Form) As Boolean
        Dim p = TryCast(f, PCFSYS_Pede_Password)
        If p Is Nothing Then Return False
        p.sOperId.Text = Oper : p.sPass.Text = Pass
        Ui.Raise(p, "btnOK_Click")
        Return True
    End Function

    Private Shared Function AddLine(ByVal f As Form) As Boolean
        If TypeOf f Is PCF120 Then
            Try
            Dim a As New PCF122
            a.Show()
            a.sProduct.Text = "P0000001" : a.sQuant.Text = CStr(mQty)
            GetType(PCF122).GetMethod("sProduct_KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a,
                New Object() {a.sProduct, New AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent(13)})
            a.sQuant.Text = CStr(mQty) : a.sInvoice.Text = mInv
            Ui.Raise(a, "btnSave_Click")
            a.Dispose()
            Catch ex As Exception
                Console.WriteLine("ADDLINE " & ex.ToString())
            End Try
            ' Return asks "Close Document now?": yes, it becomes B with its permanent number.
            Ui.Raise(f, "btnReturn_Click")
            Return True
        End If
        Return False
    End Function

    Private Shared Function Field(ByVal file As String, ByVal rec As Integer, ByVal name As String) As Object
        XUSE(file, "SHARE")
        sx_Go(rec)
        Dim v As Object = If(name.StartsWith("#"), CObj(sx_GetDouble(name.Substring(1))), Trim(sx_GetString(name)))
        sx_Close()
        Return v
    End Function

    ''' <summary>The receivables list (PCF590_Lista) as the navigator opens it.</summary>
    Private Shared Function Receivables() As PCF590_Lista
        Dim f As New PCF590_Lista
        f.Show()
        Return f
    End Function

    ''' <summary>Grid row of document n in a list (column c holds the number), 0 when not there.</summary>
    Private Shared Function RowOf(ByVal g As C1.Win.C1FlexGrid.C1FlexGrid, ByVal c As Integer, ByVal n As String) As Integer
        For r = 1 To g.Rows.Count - 1
            If Trim(CStr(g.GetData(r, c))) = n Then Return r
        Next
        Return 0
    End Function

    ''' <summary>Answers the collection screen: a payment of mPay (mKind = sTipoCob index: 0
    ''' cheque, 1 post-dated, 2 bill, 4 credit note, clicked on the screen; mKindShown: its item
    ''' lies inside the box) of bank B1, the documents mDocs dragged onto the reconciled grid, closed.</summary>
    Private Shared mPay As Double, mKind As Integer, mDocs() As String, mKindShown As Boolean

    Private Shared Function Collect(ByVal f As Form) As Boolean
        Dim c = TryCast(f, CALVALIX510_Cobrança)
        If c Is Nothing Then Return False
        Dim item = c.sTipoCob.Controls.OfType(Of RadioButton)().ElementAt(mKind)
        mKindShown = c.sTipoCob.ClientRectangle.Contains(item.Left + item.Width \ 2, item.Top + item.Height \ 2)
        item.PerformClick()
        c.sBank.EditText = "B1" : c.sCheque.Text = "CH" & mKind
        If mKind > 0 Then c.sDeposito.Text = Today.AddDays(1).ToShortDateString()
        c.sValor.Text = CStr(mPay)
        For Each d In mDocs
            Reconcile(c, d)
        Next
        Ui.Raise(c, "btnFecha_Click")
        Return True
    End Function

    ''' <summary>Drags document d from the client's documents onto the reconciled grid.</summary>
    Private Shared Sub Reconcile(ByVal c As CALVALIX510_Cobrança, ByVal d As String)
        For Each r In c.Grid2.Rows
            If Trim(CStr(r.Cells("Invoice").Value)) = d Then c.Grid2.ActiveRow = r
        Next
        Ui.Raise(c, "Grid1_DragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Ui.Raise(c, "Grid1_DragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    ''' <summary>Answers the collection screen: 300.00 typed, the first document reconciled, the
    ''' amount cleared again; keeps the control amount, tries to close, then abandons.</summary>
    Private Shared mControl As String

    Private Shared Function Cleared(ByVal f As Form) As Boolean
        Dim c = TryCast(f, CALVALIX510_Cobrança)
        If c Is Nothing Then Return False
        c.sBank.EditText = "B1" : c.sCheque.Text = "CH9"
        c.sValor.Text = "300"
        Reconcile(c, mDocs(0))
        c.sValor.Text = ""
        mControl = c.sControl.Text
        Ui.Raise(c, "btnFecha_Click")
        Ui.Raise(c, "btnReturn_Click")
        Return True
    End Function

    ''' <summary>Closes any report viewer the code opens.</summary>
    Private Shared Function CloseReport(ByVal f As Form) As Boolean
        If TypeOf f Is CRPrint Then f.Close() : Return True
        Return False
    End Function

    ''' <summary>Collects a payment on the documents from the receivables list: row of the first
    ''' document, Payment, double click.</summary>
    Private Shared Sub Pay(ByVal l As PCF590_Lista, ByVal pay As Double, ByVal kind As Integer, ParamArray docs() As String)
        mPay = pay : mKind = kind : mDocs = docs
        l.Grid1.Row = RowOf(l.Grid1, 3, docs(0))
        Using New Ui(AddressOf Collect, AddressOf CloseReport)
            Ui.Raise(l, "cbPayment_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
    End Sub

    <Fact>
    Public Sub CollectAPaymentOnAnOpenInvoice()
        NewDatabase()
        Assert.Equal("B", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal(246.0, CDbl(Field(fPCFFCT, 1, "#F_TOTLIQ")), 2)
        Assert.Equal(123.0, CDbl(Field(fPCFFCT, 2, "#F_TOTLIQ")), 2)
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER")), n2 = CStr(Field(fPCFFCT, 2, "F_NUMBER"))
        Dim l = Receivables()
        Assert.Equal(2, l.Grid1.Rows.Count - 1)
        ' the amount cleared once the first invoice is reconciled: it counts as none, and closing
        ' asks for the 246.00 reconciled
        mDocs = {n1}
        l.Grid1.Row = RowOf(l.Grid1, 3, n1)
        Using New Ui(AddressOf Cleared)
            Ui.Raise(l, "cbPayment_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
            Assert.Equal("-246.00", mControl)
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Payment should be 246.00"))
        End Using
        Assert.Equal("B", Field(fPCFFCT, 1, "F_STATUS"))
        ' a cheque of 300.00: the first invoice paid (closed), the second one 54.00 of 123.00
        Pay(l, 300, 0, n1, n2)
        Assert.Equal("C", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal("B", Field(fPCFFCT, 2, "F_STATUS"))
        Assert.Equal(54.0, CDbl(Field(fPCFFCT, 2, "#F_RECVD")), 2)
        Assert.Equal(1, l.Grid1.Rows.Count - 1)
        Assert.Equal(69.0, CDbl(l.Grid1.GetData(1, 13)), 2)
        ' the receipt keeps the rate of its currency (GBP, 1): the client's account credits the 300.00
        Dim credits As String = Nothing
        l.Grid1.Row = 1
        Using New Ui(Function(f)
                         If TypeOf f IsNot PCFCLI_Current_Account Then Return False
                         credits = DirectCast(f, PCFCLI_Current_Account).sTotCred.Text
                         f.Close()
                         Return True
                     End Function)
            Ui.Raise(l, "cbAccount_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        Assert.Equal("300.00", credits)
        l.Dispose()
    End Sub

    ''' <summary>Rows of a table (deleted ones left out), as the program reads them.</summary>
    Private Shared Function Count(ByVal file As String) As Integer
        XUSE(file, "SHARE")
        Dim n = 0
        sx_GoTop()
        Do While sx_Eof() = 0 : n += 1 : sx_Skip(1) : Loop
        sx_Close()
        Return n
    End Function

    ''' <summary>Opens a print dialog of the receipts lists for client C0000001 from the first of
    ''' last month to today and prints it; returns the rows of its work table.</summary>
    Private Shared Function PrintList(ByVal f As PCF500_Lista_Recebimentos, ByVal table As String) As Integer
        Using New Ui(AddressOf CloseReport)
            f.Show()
            f.cboClient.SelectedIndex = 1
            f.dtpFrom.Value = Today.AddMonths(-1)
            GetType(PCF500_Lista_Recebimentos).GetMethod("btnPrint_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
        End Using
        f.Dispose()
        Return Count(mTempFolder & table)
    End Function

    ''' <summary>Job 1: receivables by client and date with their balance, the totals to receive,
    ''' the received payments list and the list of collections of one client and period.</summary>
    <Fact>
    Public Sub ListReceivablesAndReceivedPaymentsByClientAndDateWithTotals()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Dim l = Receivables()
        Assert.Equal(2, l.Grid1.Rows.Count - 1)
        Ui.Raise(l, "cbSeqDate_Click")
        Assert.Equal("C0000001", Trim(l.Grid1.GetData(1, 1)))
        Assert.Equal(246.0, CDbl(l.Grid1.GetData(RowOf(l.Grid1, 3, n1), 13)), 2)
        Pay(l, 100, 0, n1)
        Assert.Equal(146.0, CDbl(l.Grid1.GetData(RowOf(l.Grid1, 3, n1), 13)), 2)
        ' totals of the client: 146 + 123 to receive
        Dim t As New PCFTOT_Contas_a_Receber
        t.Show()
        t.cboClient.SelectedIndex = 1
        Ui.Raise(t, "btnCalc_Click")
        Dim tot = t.gridTot.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(0).Value) = "Total receivable")
        Assert.Equal("269.00", CStr(tot.Cells(5).Value))
        t.Dispose()
        l.Dispose()
        ' the received payments list shows the cheque
        Dim r As New PCF580_Lista
        r.Show()
        Assert.Equal(1, r.Grid1.Rows.Count - 1)
        Assert.Equal("C0000001", Trim(r.Grid1.GetData(1, 2)))
        Assert.Equal(100.0, CDbl(r.Grid1.GetData(1, 9)), 2)
        r.Dispose()
        ' list of collections and of receipts of the client in the period
        Assert.Equal(1, PrintList(New PCF572_Lista_de_Cobranças, "T0000572"))
        Assert.True(PrintList(New PCF573_Lista_de_Recibos, "T0000573") >= 1)
    End Sub

    ''' <summary>The toolbar's Menu key opens the list's own menu: the receivables' (on its sizer) and
    ''' the received payments' (on its grid).</summary>
    <Fact>
    Public Sub MenuKeyOpensTheListsOwnMenu()
        ClientTests.LoggedIn()
        Dim menu = New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool("Menu"), Nothing)
        Dim l = Receivables()
        Ui.Raise(l, "Toolbar1_ToolClick", menu)
        Assert.True(l.Context590X.Visible)
        l.Context590X.Close()
        l.Dispose()
        Dim r As New PCF580_Lista
        r.Show()
        Ui.Raise(r, "Toolbar1_ToolClick", menu)
        Assert.True(r.Context580X.Visible)
        r.Context580X.Close()
        r.Dispose()
    End Sub

    ''' <summary>Job 2, beyond the cheque: a bill of exchange pays the second invoice (bill
    ''' account), a provisional receipt is registered.</summary>
    <Fact>
    Public Sub BillOfExchangeAndProvisionalReceipt()
        NewDatabase()
        Dim n2 = CStr(Field(fPCFFCT, 2, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 123, 2, n2)
        l.Dispose()
        Assert.Equal("C", Field(fPCFFCT, 2, "F_STATUS"))
        Assert.Equal("L", Field(fPCFREC, 1, "R_TYPE"))
        Assert.Equal(1, Count(fPCFLCL))
        mCliCode = "C0000001"
        Dim b As New PCF550_Conta_Letras
        b.Show()
        Assert.Equal(1, b.gridLet.Rows.Count)
        b.Dispose()
        Using New Ui(AddressOf CloseReport)
            Dim p As New PCF530_Recibo_Provisório
            p.Show()
            p.txtValue.Text = "50"
            Ui.Raise(p, "btnSave_Click")
            p.Dispose()
        End Using
        Assert.Equal("+", Field(fPCFREC, 2, "R_TYPE"))
        Assert.Equal(50.0, CDbl(Field(fPCFREC, 2, "#R_VALUE")), 2)
    End Sub

    ''' <summary>A post-dated cheque received 15/12/2026 for deposit on 14/01/2027 (later as a date,
    ''' earlier as day-first text) is applied; a deposit date before the received date is refused.</summary>
    <Fact>
    Public Sub PostDatedChequeDepositedTheNextYear()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Dim l = Receivables()
        l.Grid1.Row = RowOf(l.Grid1, 3, n1)
        Using New Ui(AddressOf CloseReport, Function(f)
                                               Dim c = TryCast(f, CALVALIX510_Cobrança)
                                               If c Is Nothing Then Return False
                                               c.sTipoCob.CheckedIndex = 1
                                               c.sBank.EditText = "B1" : c.sCheque.Text = "CH1" : c.sValor.Text = "246"
                                               Reconcile(c, n1)
                                               c.sDate.Text = "15/12/2026" : c.sDeposito.Text = "14/12/2026"
                                               Ui.Raise(c, "btnFecha_Click")
                                               c.sDeposito.Text = "14/01/2027"
                                               Ui.Raise(c, "btnFecha_Click")
                                               If Not c.IsDisposed Then Ui.Raise(c, "btnReturn_Click") ' refused: abandoned
                                               Return True
                                           End Function)
            Ui.Raise(l, "cbPayment_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
            Assert.Single(Ui.Messages, Function(m) m.Contains("Deposit date must be"))
        End Using
        l.Dispose()
        Assert.Equal("C", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal("20270114", Field(fPCFREC, 1, "R_VENC_DT"))
    End Sub

    ''' <summary>Answers PCF583 (Delete, yes) and PCF582 (reason, OK, yes).</summary>
    Private Shared Function Undo(ByVal f As Form) As Boolean
        If TypeOf f Is PCF583_Delete_Received_Payment Then Ui.Raise(f, "btnDelete_Click") : Return True
        Dim n = TryCast(f, PCF582_Nota_Devolução)
        If n Is Nothing Then Return False
        n.txtReason.Text = "NO FUNDS"
        Ui.Raise(n, "btnOK_Click")
        Return True
    End Function

    Private Shared Sub OnPayment(ByVal r As PCF580_Lista, ByVal handler As String, ByVal row As Integer)
        r.Grid1.Row = row
        Using New Ui(AddressOf Undo, AddressOf CloseReport, Function(f)
                                                                 If TypeOf f Is PCF581_Modify Or TypeOf f Is PCF592_View_Item_Recebido Then f.Close() : Return True
                                                                 Return False
                                                             End Function)
            Ui.Raise(r, handler)
            Ui.Raise(r, "Grid1_DoubleClick")
        End Using
    End Sub

    ''' <summary>Job 3: a received payment viewed, modified, returned (return note) and deleted
    ''' from the received payments list.</summary>
    <Fact>
    Public Sub ViewModifyReturnAndDeleteAReceivedPayment()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER")), n2 = CStr(Field(fPCFFCT, 2, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 246, 0, n1)
        Pay(l, 123, 1, n2)
        l.Dispose()
        Dim rec1 = CStr(Field(fPCFREC, 1, "R_RECNUM"))
        ' view and modify: the cheque stays a bank deposit; its number, corrected twice, goes to
        ' its account entry each time
        mPointer1 = 1
        Dim v As New PCF592_View_Item_Recebido
        v.Show()
        Assert.Equal(rec1, Trim(v.sRecibo.Text))
        Assert.Equal("Bank Deposit", v.sTipoDeposito.CheckedItem.DisplayText)
        v.Dispose()
        Dim m As New PCF581_Modify
        m.Show()
        Assert.Equal("Bank Deposit", m.sTipoDeposito.CheckedItem.DisplayText)
        m.sObs.Text = "PAID AT THE COUNTER" : m.sPagNum.Text = "CH8"
        Ui.Raise(m, "btnSave_Click")
        m.sPagNum.Text = "CH9"
        Ui.Raise(m, "btnSave_Click")
        m.Dispose()
        Assert.Equal("PAID AT THE COUNTER", Field(fPCFREC, 1, "R_COMM_1"))
        Assert.Equal("D", Field(fPCFREC, 1, "R_TRANSF"))
        XUSE(fPCFCUR, "SHARE") : sx_SetOrder(sx_TagArea("PCFCUR2"))
        Dim hit = sx_Seek("RCH9") : sx_Close()
        Assert.True(hit)
        ' the second payment, a post-dated cheque: its deposit date moved
        mPointer1 = 2
        m = New PCF581_Modify
        m.Show()
        m.sDateDep.Text = "20/01/2027"
        Ui.Raise(m, "btnSave_Click")
        m.Dispose()
        Assert.Equal("20270120", Field(fPCFREC, 2, "R_VENC_DT"))
        ' return note of the first payment: its invoice open again, debited to the account
        mNumber = rec1
        Using New Ui(AddressOf Undo)
            Dim d As New PCF582_Nota_Devolução
            d.ShowDialog()
        End Using
        Assert.Equal("D", Field(fPCFREC, 1, "R_STATUS"))
        Assert.Equal("B", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal(0.0, CDbl(Field(fPCFFCT, 1, "#F_RECVD")), 2)
        XUSE(fPCFCUR, "SHARE") : sx_GoBottom()
        Assert.Equal("X", sx_GetString("C_TYPE")) : sx_Close()
        ' that adjustment deleted from the client's account screen (its menu's Delete, yes)
        Dim nCur = Count(fPCFCUR)
        mPointerP2 = 1
        Using New Ui()
            Dim a As New PCFCLI_Current_Account
            a.Show()
            a.sTypes.CheckedIndex = 5 ' the Adjustments filter lists it alone
            Assert.Equal({"Adjustment"}, a.UltraGrid1.Rows.Select(Function(x) CStr(x.Cells("Type").Value)))
            a.UltraGrid1.ActiveRow = a.UltraGrid1.Rows.First(Function(x) CStr(x.Cells("Type").Value) = "Adjustment")
            Ui.Raise(a, "EliminaToolStripMenuItem_Click")
            a.Dispose()
        End Using
        Assert.Equal(nCur - 1, Count(fPCFCUR))
        ' delete the second payment from the list
        Dim r As New PCF580_Lista
        r.Show()
        Assert.Equal(2, r.Grid1.Rows.Count - 1)
        OnPayment(r, "miDel_Click_1", RowOf(r.Grid1, 4, CStr(Field(fPCFREC, 2, "R_RECNUM"))))
        Assert.Equal(1, r.Grid1.Rows.Count - 1)
        r.Dispose()
        Assert.Equal("B", Field(fPCFFCT, 2, "F_STATUS"))
        Assert.Equal(1, Count(fPCFREC))
    End Sub

    ''' <summary>A credit note (123.00) pays 100.00 of the first invoice; the payment, modified and
    ''' saved, leaves the credit note's own entry in the client's account as it was.</summary>
    <Fact>
    Public Sub ModifyingACreditNotePaymentKeepsTheCreditNotesAccountEntry()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Invoice(1, "C", n1)
        Dim cn = CStr(Field(fPCFFCT, 3, "F_NUMBER"))
        Dim l = Receivables()
        l.Grid1.Row = RowOf(l.Grid1, 3, n1)
        Using New Ui(AddressOf CloseReport, Function(f)
                                               Dim c = TryCast(f, CALVALIX510_Cobrança)
                                               If c Is Nothing Then Return False
                                               c.sTipoCob.CheckedIndex = 4
                                               c.sBank.EditText = "B1" : c.sCheque.Text = cn : c.sValor.Text = "100"
                                               Reconcile(c, n1)
                                               Ui.Raise(c, "btnFecha_Click")
                                               Return True
                                           End Function)
            Ui.Raise(l, "cbPayment_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        l.Dispose()
        Assert.Equal("C", Field(fPCFREC, 1, "R_TYPE"))
        mPointer1 = 1
        Dim m As New PCF581_Modify
        m.Show()
        m.sObs.Text = "CREDIT NOTE USED"
        Ui.Raise(m, "btnSave_Click")
        m.Dispose()
        Assert.Equal("CREDIT NOTE USED", Field(fPCFREC, 1, "R_COMM_1"))
        XUSE(fPCFCUR, "SHARE") : sx_SetOrder(sx_TagArea("PCFCUR2")) : sx_Seek("C" & cn)
        Dim v = sx_GetDouble("C_VALUE") : sx_Close()
        Assert.Equal(123.0, v, 2)
    End Sub

    ''' <summary>The list's menu Find a Receipt > Receipt: a number that doesn't exist is refused,
    ''' the second receipt's number lists from it.</summary>
    <Fact>
    Public Sub FindAReceiptFromTheListsMenu()
        NewDatabase()
        Dim l = Receivables()
        Pay(l, 246, 0, CStr(Field(fPCFFCT, 1, "F_NUMBER")))
        Pay(l, 123, 0, CStr(Field(fPCFFCT, 2, "F_NUMBER")))
        l.Dispose()
        Dim rec2 = CStr(Field(fPCFREC, 2, "R_RECNUM"))
        Dim r As New PCF580_Lista
        r.Show()
        Using New Ui(Function(f)
                         Dim s = TryCast(f, PCFL84_Pesquisa)
                         If s Is Nothing Then Return False
                         s.tbCliEnc.Text = "R9999999" : Ui.Raise(s, "btnOK_Click")
                         s.tbCliEnc.Text = rec2 : Ui.Raise(s, "btnOK_Click")
                         Return True
                     End Function)
            r.miFindReceipt.PerformClick()
            Assert.Contains(Ui.Messages, Function(m) m.Contains("does not exist"))
        End Using
        Assert.Equal(rec2, Trim(r.Grid1.GetData(1, 4)))
        r.Dispose()
    End Sub

    ''' <summary>A credit note, chosen on the collection screen, pays the first invoice: the
    ''' receipt is of type C and View shows it so.</summary>
    <Fact>
    Public Sub CreditNotePaysAnInvoiceAndViewShowsIt()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 246, 4, n1)
        l.Dispose()
        Assert.True(mKindShown)
        Assert.Equal("C", Field(fPCFREC, 1, "R_TYPE"))
        Assert.Equal("C", Field(fPCFFCT, 1, "F_STATUS"))
        mPointer1 = 1
        Dim v As New PCF592_View_Item_Recebido
        v.Show()
        Assert.Equal("CREDIT NOTE", v.sTipoCob.Text)
        v.Dispose()
    End Sub

    ''' <summary>A credit note of 123.00 partly used: 23.00 of it and a cheque of 23.00 pay 46.00 of
    ''' the first invoice; the credit note stays open with 23.00 received.</summary>
    <Fact>
    Public Sub CreditNotePartlyUsedStaysOpen()
        NewDatabase()
        XUSE(fPCFFCT, "RW") : sx_Go(2) : sx_PutString("F_TYPE", "C") : sx_Commit() : sx_Close()
        Dim l = Receivables()
        Pay(l, 23, 0, CStr(Field(fPCFFCT, 2, "F_NUMBER")), CStr(Field(fPCFFCT, 1, "F_NUMBER")))
        l.Dispose()
        Assert.Equal(46.0, CDbl(Field(fPCFFCT, 1, "#F_RECVD")), 2)
        Assert.Equal(23.0, CDbl(Field(fPCFFCT, 2, "#F_RECVD")), 2)
        Assert.Equal("B", Field(fPCFFCT, 2, "F_STATUS"))
    End Sub

    ''' <summary>Job 4: balances to receive, the client's current account print (both screens
    ''' that print it), the statement of a past period, the prints of collections totals, forecast
    ''' and post-dated cheques, the payment request.</summary>
    <Fact>
    Public Sub BalancesCurrentAccountPrintsAndPaymentRequest()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER")), n2 = CStr(Field(fPCFFCT, 2, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 100, 1, n1)
        Using New Ui(AddressOf CloseReport)
            Dim s As New PCF570_Saldos_a_Receber
            s.Show()
            Ui.Raise(s, "btnPrint_Click")
            s.Dispose()
            mSubFunction = "Corrente"
            Dim c As New PCF574_Print_CC_Clientes
            c.Show()
            c.sCliCode.Text = "C0000001"
            Ui.Raise(c, "btnPrint_Click")
            c.Dispose()
            ' the balances list: the two invoices less the cheque
            mSubFunction = "Saldos"
            Dim b As New PCF574_Print_CC_Clientes
            b.Show()
            Ui.Raise(b, "btnPrint_Click")
            b.Dispose()
            mSubFunction = "Corrente"
        End Using
        XUSE(mTempFolder & "T0000574", "SHARE") : sx_GoTop()
        Assert.Equal(269.0, sx_GetDouble("VALOR"), 2)
        sx_Close()
        ' the statement of the ten days before today: today's invoices are not in it
        Using New Ui(AddressOf CloseReport)
            mSubFunction = "Extrato"
            Dim x As New PCF574_Print_CC_Clientes
            x.Show()
            x.sDate1.Value = Today.AddDays(-10) : x.sDate2.Value = Today.AddDays(-1)
            Ui.Raise(x, "btnPrint_Click")
            x.Dispose()
            mSubFunction = "Corrente"
        End Using
        Assert.Equal(0, Count(mTempFolder & "T0000574"))
        Assert.True(Count(mTempFolder & "T0000CCF") > 0)
        XUSE(mTempFolder & "T0000CCF", "SHARE") : sx_GoBottom()
        Assert.True(Trim(sx_GetString("DATA")) <> "")
        sx_Close()
        Assert.Equal(1, PrintList(New PCF575_Print_Total_de_Cobranças, "T0000575"))
        Assert.True(PrintList(New PCF576_Print_Previsão_de_Cobranças, "T0000576") >= 1)
        Assert.Equal(1, PrintList(New PCF577_Lista_de_Predatados, "T0000577"))
        ' the client's current account print from the account screen: the same report fields;
        ' the first invoice's entry in euros at rate 2 is printed converted, as the screen shows it
        XUSE(fPCFCUR, "RW") : sx_Go(1) : sx_PutString("C_MODO", "EUR") : sx_PutDouble("C_CAMBIO", 2) : sx_Commit() : sx_Close()
        l.Grid1.Row = RowOf(l.Grid1, 3, n2)
        Dim saldo As String = Nothing
        Using New Ui(AddressOf CloseReport, Function(f)
                                               If TypeOf f IsNot PCFCLI_Current_Account Then Return False
                                               saldo = DirectCast(f, PCFCLI_Current_Account).sSaldo.Text
                                               DirectCast(f, PCFCLI_Current_Account).xPrintContaCorrenteCli()
                                               f.Close()
                                               Return True
                                           End Function)
            Ui.Raise(l, "cbAccount_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        ' the account: the invoices posted at closing (246.00 x 2 and 123.00) less the post-dated cheque
        Assert.Equal("515.00", saldo)
        XUSE(mTempFolder & "T0000CCF", "SHARE") : sx_GoBottom()
        Assert.Equal(515.0, sx_GetDouble("BALANCO"), 2)
        Assert.True(Trim(sx_GetString("DATA")) <> "")
        sx_Close()
        ' the same account from the current account print screen: the same converted balance
        Using New Ui(AddressOf CloseReport)
            Dim c2 As New PCF574_Print_CC_Clientes
            c2.Show()
            c2.sCliCode.Text = "C0000001"
            Ui.Raise(c2, "btnPrint_Click")
        End Using
        XUSE(mTempFolder & "T0000CCF", "SHARE") : sx_GoBottom()
        Assert.Equal(515.0, sx_GetDouble("BALANCO"), 2)
        sx_Close()
        ' payment request of the client's open documents
        Dim nReq = 0
        l.Grid1.Row = RowOf(l.Grid1, 3, n2)
        Using New Ui(AddressOf CloseReport, Function(f)
                                               Dim p = TryCast(f, PCF593_Pede_Pagamento)
                                               If p Is Nothing Then Return False
                                               p.chkDue.Checked = False ' not due yet: all open documents
                                               nReq = p.gridDocs.Rows.Count
                                               Ui.Raise(p, "btnPrint_Click")
                                               p.Close()
                                               Return True
                                           End Function)
            Ui.Raise(l, "miPedePag_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        l.Dispose()
        Assert.Equal(2, nReq)
        Assert.Equal(2, Count(mTempFolder & "T0000593"))
    End Sub

    ''' <summary>The client's current account print over a debit note and a credit note of 123.00
    ''' each, after the invoices of 246.00 and 123.00: each row is named by its type and carries
    ''' the balance after it; Cancel during the fill opens no report.</summary>
    <Fact>
    Public Sub CurrentAccountPrintRunsTheBalanceOverDebitAndCreditNotes()
        NewDatabase()
        Invoice(1, "D")
        Invoice(1, "C", CStr(Field(fPCFFCT, 1, "F_NUMBER")))
        Using New Ui(AddressOf CloseReport)
            mSubFunction = "Corrente"
            Dim c As New PCF574_Print_CC_Clientes
            c.Show()
            c.sCliCode.Text = "C0000001"
            Ui.Raise(c, "btnPrint_Click")
            c.Dispose()
        End Using
        Dim rows As New List(Of String)
        XUSE(mTempFolder & "T0000CCF", "SHARE") : sx_GoTop()
        Do While sx_Eof() = 0 : rows.Add(Trim(sx_GetString("TIPO")) & " " & Trim(sx_GetString("DESCR")) & " " & sx_GetDouble("BALANCO")) : sx_Skip(1) : Loop
        sx_Close()
        Assert.Equal({"B Starting Balance 0", "F Invoice 246", "F Invoice 369", "D N/Debito 492", "C N/Credito 369"}, rows)
        ' Cancel clicked while the account is read: no report opens on what was read so far
        Dim viewer = False
        Using New Ui(Function(f)
                         viewer = viewer Or TypeOf f Is CRPrint
                         Return CloseReport(f)
                     End Function)
            Dim x As New PCF574_Print_CC_Clientes
            x.Show()
            x.BeginInvoke(New Action(Sub() Ui.Raise(x, "btnCancel_Click")))
            Ui.Raise(x, "btnPrint_Click")
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Interrupted by the Operator"))
        End Using
        Assert.False(viewer)
    End Sub

    ''' <summary>The balances list for one client, C0000002, whose account follows C0000001's: that
    ''' client alone, with its invoice of 123.00.</summary>
    <Fact>
    Public Sub BalancesListForOneClientShowsThatClient()
        NewDatabase()
        Using New Ui()
            Dim c As New PCFCLI_New
            c.Show()
            c.sCliCode.Text = "C0000002" : c.sCliNm.Text = "BETA LDA" : c.sSin.Text = "500000001"
            Ui.Raise(c, "btnSave_Click")
            c.Dispose()
        End Using
        Invoice(1, cli:="C0000002")
        Using New Ui(AddressOf CloseReport)
            mSubFunction = "Saldos"
            Dim b As New PCF574_Print_CC_Clientes
            b.Show()
            b.sCliCode.Text = "C0000002"
            Ui.Raise(b, "btnPrint_Click")
            b.Dispose()
            mSubFunction = "Corrente"
        End Using
        XUSE(mTempFolder & "T0000574", "SHARE") : sx_GoTop()
        Dim row = Trim(sx_GetString("CLIENTE")) & " " & sx_GetDouble("VALOR") & " " & sx_RecCount()
        sx_Close()
        Assert.Equal("C0000002 123 1", row)
    End Sub

    ''' <summary>An invoice at rate 2 (246.00) paid 100.00: the list and the item's view show what is
    ''' left, (246 - 100) x 2, the amount received converted at the rate too.</summary>
    <Fact>
    Public Sub PartPaidInvoiceAtARateShowsItsBalanceAtThatRate()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        XUSE(fPCFFCT, "RW") : sx_Go(1) : sx_PutDouble("F_CAMBIO", 2) : sx_Commit() : sx_Close()
        Dim l = Receivables()
        Pay(l, 100, 0, n1)
        Assert.Equal(292.0, CDbl(l.Grid1.GetData(RowOf(l.Grid1, 3, n1), 13)), 2)
        Dim outst As String = Nothing
        l.Grid1.Row = RowOf(l.Grid1, 3, n1)
        Using New Ui(Function(f)
                         If TypeOf f IsNot PCF591_View_Item Then Return False
                         outst = DirectCast(f, PCF591_View_Item).sOutstanding.Text
                         f.Close()
                         Return True
                     End Function)
            Ui.Raise(l, "cbDetails_Click")
            Ui.Raise(l, "Grid1_DoubleClick")
        End Using
        l.Dispose()
        Assert.Equal(292.0, CDbl(outst), 2)
    End Sub

    ''' <summary>The visible control a click on the middle of c reaches (the topmost at each level of the form).</summary>
    Private Shared Function Hit(ByVal f As Form, ByVal c As Control) As Control
        Dim pt = c.PointToScreen(New Drawing.Point(c.Width \ 2, c.Height \ 2))
        Dim h As Control = f
        Do
            Dim n = h.GetChildAtPoint(h.PointToClient(pt), GetChildAtPointSkip.Invisible)
            If n Is Nothing Then Return h
            h = n
        Loop
    End Function

    ''' <summary>The balance rules: a partial payment leaves the invoice to receive with what is
    ''' left, a full one closes it, a deleted payment gives its amount back to the invoice.</summary>
    <Fact>
    Public Sub BalanceRulesPartialFullAndDeletedPayment()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 100, 0, n1)
        Assert.Equal("B", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal(100.0, CDbl(Field(fPCFFCT, 1, "#F_RECVD")), 2)
        Assert.Equal(146.0, CDbl(l.Grid1.GetData(RowOf(l.Grid1, 3, n1), 13)), 2)
        ' more than is due: only the 146.00 left is taken
        Pay(l, 146, 0, n1)
        Assert.Equal("C", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal(246.0, CDbl(Field(fPCFFCT, 1, "#F_RECVD")), 2)
        Assert.Equal(0, RowOf(l.Grid1, 3, n1))
        ' the second payment deleted (PCF583 from the received payments list)
        Dim nCur = Count(fPCFCUR)
        mPointer1 = 2
        Using New Ui()
            Dim d As New PCF583_Delete_Received_Payment
            d.Show()
            Assert.Same(d.btnDelete, Hit(d, d.btnDelete))
            Ui.Raise(d, "btnDelete_Click")
        End Using
        Assert.Equal("B", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal(100.0, CDbl(Field(fPCFFCT, 1, "#F_RECVD")), 2)
        Assert.Equal(nCur - 1, Count(fPCFCUR))
        Assert.Equal(1, Count(fPCFRPG))
        l.Dispose()
    End Sub

    ''' <summary>An invoice paid in two parts on the same day: the document's non-essential data
    ''' screen (PCF183) opens and lists both receipts, also after the document is renumbered there.</summary>
    <Fact>
    Public Sub TwoReceiptsOfOneDayAreListedOnTheDocumentsDataScreen()
        NewDatabase()
        Dim n1 = CStr(Field(fPCFFCT, 1, "F_NUMBER"))
        Dim l = Receivables()
        Pay(l, 100, 0, n1)
        Pay(l, 146, 0, n1)
        l.Dispose()
        mPointer1 = 1
        Dim m As New PCF183_Modify_NonEssential
        m.Show()
        Assert.Equal(2, m.Grid1.Rows.Count)
        Using New Ui()
            m.sNumber.Text = "F2699998" : Ui.Raise(m, "btnSave_Click")   ' renumbered; Save closes the screen
        End Using
        m = New PCF183_Modify_NonEssential
        m.Show()
        Assert.Equal(2, m.Grid1.Rows.Count)
        m.Dispose()
    End Sub

End Class
