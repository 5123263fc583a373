Imports Apollo.ApolloAPI

''' <summary>
''' New invoice of a client from its shipping documents (lines not yet invoiced: they are marked
''' with the invoice number in A_FACTNUM and do not move stock again) or from its open client
''' orders (pending quantities, delivered on the order). The invoice header takes the client's
''' card and a temporary number ("ZZ" counter R_TEMPNUM of PCFCNF2, as pcf110 does); it stays open
''' (status A) for checking and closing in the list.
''' </summary>
Public Class PCF130_New_From_de
    ''' <summary>
    ''' Parallel lists: the record number at index i of xRecs belongs to the line at index i of
    ''' xLinhas, and both match grid row i because rows are added in the same order.
    ''' </summary>
    Private xLinhas As New List(Of Dictionary(Of String, Object))
    Private xRecs As New List(Of Integer)
    ''' <summary>
    ''' Holds the client code only after btnShow_Click has found it. Blank means btnOK_Click refuses
    ''' to invoice.
    ''' </summary>
    Private xCli As String = ""

    Private Sub PCF130_New_From_de_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PCF128_Copy_Itens.xColunas(Grid1)
        Grid1.Columns.Add("From", "From")
        Grid1.Columns("From").ReadOnly = True
    End Sub

    ''' <summary>
    ''' btnOK_Click chooses xFactura or xEntrega from rbGR at the moment it runs. Clearing the lists
    ''' here keeps lines from one source from being handled as the other.
    ''' </summary>
    Private Sub rb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbGR.CheckedChanged, rbEnc.CheckedChanged
        xLinhas.Clear() : xRecs.Clear() : Grid1.Rows.Clear()
    End Sub

    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xLinhas.Clear() : xRecs.Clear() : Grid1.Rows.Clear()
        xCli = Trim(sCliCode.Text)
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        Dim xOk As Boolean = xCli <> "" AndAlso sx_Seek(xCli)
        lblCli.Text = IIf(xOk, Trim(sx_GetString("C_NAME")), "Client does not exist")
        sx_Close()
        ' Resetting xCli stops a client code found by an earlier search from being invoiced.
        If Not xOk Then xCli = "" : Exit Sub
        If rbEnc.Checked Then
            PCF128_Copy_Itens.xLeEncomenda("", xCli, xLinhas, xRecs)
        Else
            Dim xDocs As New List(Of String)
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCTC"))
            ' The loop stops at the first record whose type is not "G" or whose client differs.
            ' Documents in status "D" are skipped.
            sx_Seek("G" & xCli)
            Do While Not sx_Eof() AndAlso sx_GetString("F_TYPE") = "G" AndAlso Trim(sx_GetString("F_CLIENT")) = xCli
                If sx_GetString("F_STATUS") <> "D" Then xDocs.Add(Trim(sx_GetString("F_NUMBER")))
                sx_Skip(1)
            Loop
            sx_Close()
            XUSE(fPCFMOV, "SHARE")
            sx_SetOrder(sx_TagArea("PCFMOVB"))
            For Each n In xDocs
                ' PCFMOV is opened once and sought again for each shipping document.
                sx_Seek("2" & n)
                Do While Not sx_Eof() AndAlso sx_GetString("A_TYPE") = "2" AndAlso Trim(sx_GetString("A_NUMBER")) = n
                    If Trim(sx_GetString("A_FACTNUM")) = "" Then
                        Dim d = PCF128_Copy_Itens.xLeMov()
                        ' xAddLine lets the line's keys override the header's. This "N" therefore
                        ' replaces the new invoice's stock type, so these lines never update stock
                        ' again.
                        d("A_STOCK_TP") = "N"
                        ' "From" is a temporary key for the grid. It is removed below because
                        ' xAddLine writes every key of the dictionary as a field.
                        d("From") = n
                        xLinhas.Add(d) : xRecs.Add(sx_RecNo())
                    End If
                    sx_Skip(1)
                Loop
            Next
            sx_Close()
        End If
        For Each d In xLinhas
            PCF128_Copy_Itens.xMostra(Grid1, d)
            ' Order lines have no "From" key, so their order number A_ENCNUM is shown instead.
            Grid1.Rows(Grid1.Rows.Count - 1).Cells("From").Value = Trim(If(d.ContainsKey("From"), d("From"), d("A_ENCNUM")))
            d.Remove("From")
        Next
        If xLinhas.Count = 0 Then MsgBox("Nothing to invoice for this client", MsgBoxStyle.Information, mSystemName)
        Me.AcceptButton = btnOK
    End Sub

    ''' <summary>Next temporary document number: the "ZZ" counter R_TEMPNUM of PCFCNF2, advanced.</summary>
    Friend Shared Function xTempNumber() As String
        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        ' On an empty file, a blank record is added so the counter has somewhere to live.
        If sx_Eof() Then sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        Dim t As String = Trim(sx_GetString("R_TEMPNUM"))
        If t = "" Then t = "ZZ000000"
        ' Keeps the first three characters and advances the next five. For example, "ZZ000041"
        ' gives "ZZ0" & Mid("100042",2,5) = "ZZ000042". After 99999, the five digits come back as
        ' "00000".
        t = Mid(t, 1, 3) & Mid(CStr(100001 + CInt(Val(Mid(t, 4, 5)))), 2, 5)
        sx_PutString("R_TEMPNUM", t)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        Return t
    End Function

    ''' <summary>Open header of a new document of type mTp for client mCli from the client's card; returns its number.</summary>
    Friend Shared Function xNewHeader(ByVal mCli As String, ByVal mTp As String, ByVal mStock As String, ByVal mRef As String) As String
        Dim c As New Dictionary(Of String, String)
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' mCli is expected to exist. btnShow_Click sets xCli only after seeking it successfully.
        sx_Seek(mCli)
        For Each f In Split("NAME,ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN,METHOD,MOEDA,VEND,DEPT,REGION,NIVEL,CLASS", ",")
            c(f) = sx_GetString("C_" & f)
        Next
        Dim xDias As Double = sx_GetDouble("C_DAYS_PP")
        sx_Close()
        ' The number is taken only after the client file is closed, because xTempNumber opens and
        ' closes PCFCNF2 itself.
        Dim n As String = xTempNumber()
        XUSE(fPCFFCT, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("F_TYPE", mTp) : sx_PutString("F_NUMBER", n) : sx_PutString("F_CLIENT", mCli)
        ' Each client field C_x is copied into header field F_x, for example C_NAME into F_NAME.
        For Each kv In c : sx_PutString("F_" & kv.Key, kv.Value) : Next
        If Trim(c("VEND")) = "" Then sx_PutString("F_VEND", mOper)
        If Trim(c("MOEDA")) = "" Then sx_PutString("F_MOEDA", "GBP")   ' as pcf110 for a client with no currency
        sx_PutDouble("F_CAMBIO", 1) : sx_PutString("F_TAXA", "C") : sx_PutDouble("F_ROUND", 2) : sx_PutString("F_REF", mRef)
        sx_PutDateString("F_INV_DT", Today) : sx_PutDateString("F_DATE", Today) : sx_PutDateString("F_ENTRY_DT", Today)
        ' The due date is today plus the client's days. For example, 30 days from today.
        sx_PutDouble("F_DAYS_PP", xDias) : sx_PutDateString("F_PREV_DT", Today.AddDays(xDias))
        sx_PutString("F_STATUS", "A") : sx_PutString("F_STOCK_TP", mStock)
        sx_PutDateString("F_STAT_DT", Today) : sx_PutString("F_STAT_HR", Now.ToLongTimeString) : sx_PutString("F_STAT_OP", mOper)
        sx_PutString("F_OPER", mOper) : sx_PutString("F_TIME", Now.ToLongTimeString) : sx_PutString("F_TERMID", mTermId)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        xLog("ADDED", "CLIENT DOCUMENT", n, mCli, "", "", mRef)
        Return n
    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Grid1.EndEdit()
        Dim xSel As New List(Of Integer), xRef As String = ""
        For i = 0 To xLinhas.Count - 1
            If Grid1.Rows(i).Cells("Sel").Value = True Then
                xSel.Add(i)
                Dim f As String = Grid1.Rows(i).Cells("From").Value
                ' xRef collects the source numbers separated by spaces. A number already contained
                ' in xRef is not added again.
                If InStr(xRef, f) = 0 Then xRef = Trim(xRef & " " & f)
            End If
        Next
        If xCli = "" Or xSel.Count = 0 Then MsgBox("Choose the client and the items to invoice", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        If MsgBox("Create an invoice for client " & xCli & " with " & xSel.Count & " items?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        ' Shipping lines already moved stock, so the header is "N". Order lines carry no
        ' A_STOCK_TP, so they take this header "S" and xAddLine updates stock for them.
        Dim n As String = xNewHeader(xCli, "F", IIf(rbGR.Checked, "N", "S"), Mid(xRef, 1, 15))
        For Each i In xSel
            ' The header was just created, so xAddLine's result is not tested.
            PCF128_Copy_Itens.xAddLine(n, xLinhas(i))
            If rbGR.Checked Then PCF128_Copy_Itens.xFactura(xRecs(i), n) Else PCF128_Copy_Itens.xEntrega(xRecs(i), xLinhas(i)("A_QUANT"), n)
        Next
        ' Totals are recalculated once, after every line has been added.
        xCalcDocCli(n)
        ' The module fields point to the new invoice so the screens that follow work on it.
        mNumber = n : mCliCode = xCli : mDocTp = "F"
        MsgBox("Invoice " & n & " created (open). Check it and close it in the list.", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
