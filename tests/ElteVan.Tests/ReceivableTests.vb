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

    ''' <summary>A new invoice for C0000001 as the invoices list makes it: PCF111 (client), pcf110
    ''' (header), the lines screen PCF120 with one line added by PCF122, closed on leaving it.</summary>
    Private Shared Function Invoice(ByVal qty As Integer) As String
        mDocTp = "F" : mStockTp = "S" : mPointer1 = 0
        Using New Ui(AddressOf AddLine, AddressOf Supervisor)
            Dim h As New pcf110
            mCliCode = "C0000001" : mCliName = "ACME LDA"
            h.Show()
            mQty = qty
            Ui.Raise(h, "btnSave_Click")
        End Using
        Return mNumber
    End Function

    Private Shared mQty As Integer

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
            a.sQuant.Text = CStr(mQty)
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
    ''' cheque, 1 post-dated, 2 bill) of bank B1, the documents mDocs dragged onto the reconciled
    ''' grid, closed.</summary>
    Private Shared mPay As Double, mKind As Integer, mDocs() As String

    Private Shared Function Collect(ByVal f As Form) As Boolean
        Dim c = TryCast(f, CALVALIX510_Cobrança)
        If c Is Nothing Then Return False
        c.sTipoCob.CheckedIndex = mKind
        c.sBank.EditText = "B1" : c.sCheque.Text = "CH" & mKind
        If mKind > 0 Then c.sDeposito.Text = DateAdd(DateInterval.Day, 60, Today).ToShortDateString()
        c.sValor.Text = CStr(mPay)
        For Each d In mDocs
            For Each r In c.Grid2.Rows
                If Trim(CStr(r.Cells("Invoice").Value)) = d Then c.Grid2.ActiveRow = r
            Next
            Ui.Raise(c, "Grid1_DragOver", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
            Ui.Raise(c, "Grid1_DragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        Next
        Ui.Raise(c, "btnFecha_Click")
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
        ' a cheque of 300.00: the first invoice paid (closed), the second one 54.00 of 123.00
        Pay(l, 300, 0, n1, n2)
        Assert.Equal("C", Field(fPCFFCT, 1, "F_STATUS"))
        Assert.Equal("B", Field(fPCFFCT, 2, "F_STATUS"))
        Assert.Equal(54.0, CDbl(Field(fPCFFCT, 2, "#F_RECVD")), 2)
        Assert.Equal(1, l.Grid1.Rows.Count - 1)
        Assert.Equal(69.0, CDbl(l.Grid1.GetData(1, 13)), 2)
        l.Dispose()
    End Sub

End Class
