' Works in two passes: the products of the range are read into rows and the product area is
' closed, then xPendente fills in the open order quantities of each row. Only after that is
' T0000MIN opened and written, leaving out rows not below the minimum when cbBelow is checked.
Imports Apollo.ApolloAPI

''' <summary>
''' Minimum stocks report: for the products of a code range, stock (P_STK_INI + P_STK_QUA), open
''' client and supplier orders, the virtual stock they leave, the minimum P_STK_MIN and the quantity
''' to order (up to the minimum, at least the order quantity P_ORDER). Written to T0000MIN in the
''' temp folder for CR_PCFPROMIN.rpt.
''' </summary>
Public Class PCFMAP_PRO_Minimos

    Private Sub PCFMAP_PRO_Minimos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sMapName.Text = xLang("Stocks Mínimos", "Minimum Stocks", "Stocks Mínimos", "???")
        sTo.Text = "ZZZZZZZZZZZZ"
        cbBelow.Checked = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim w_file As String = mTempFolder & "T0000MIN"
        xCreateTable(w_file, "PRODUCT,C,12,0;NAME,C,35,0;UN,C,3,0;FORN,C,8,0;STOCK,N,14,3;ENC_CLI,N,14,3;ENC_FOR,N,14,3;" & _
                     "VIRTUAL,N,14,3;MINIMO,N,14,3;ENCOMENDA,N,14,3;A_ORDENAR,N,14,3", "T0000MIN=PRODUCT")
        ' Each row holds code, name, unit, habitual supplier, stock, minimum, order quantity, then
        ' the client and supplier pending quantities at 7 and 8, which are filled in later.
        Dim mRows As New List(Of Object())
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_SetSoftSeek(True)
        sx_Seek(Trim(sFrom.Text))
        sx_SetSoftSeek(False)
        Do While sx_Eof() = 0 AndAlso String.CompareOrdinal(Trim(sx_GetString("P_PRODUCT")), Trim(sTo.Text) & Chr(255)) <= 0
            If sx_GetString("P_STATUS") <> "X" AndAlso sx_GetString("P_MATSER") <> "S" Then
                mRows.Add(New Object() {Trim(sx_GetString("P_PRODUCT")), sx_GetString("P_NAME"), sx_GetString("P_UN"), sx_GetString("P_HABITUAL"), _
                    sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA"), sx_GetDouble("P_STK_MIN"), sx_GetDouble("P_ORDER"), 0.0, 0.0})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Dim n As Integer = 0
        For Each r As Object() In mRows
            ' xPendente is given the client order lines (PCFICL8) and the supplier order items
            ' (PCFEIT8) as table and tag, with the trimmed product code.
            Dim mCli As Double = xPendente(fPCFICL, "PCFICL8", r(0)), mFor As Double = xPendente(fPCFEIT, "PCFEIT8", r(0))
            r(7) = mCli : r(8) = mFor
        Next
        ' Opening the temporary table leaves it selected, so the appends below go to it.
        sx_Use(w_file & ".DBF", "T0000MIN", OPEN_EXCLUSIVE, SDEFOX)
        For Each r As Object() In mRows
            ' Virtual stock is stock minus client orders plus supplier orders, e.g. 10 - 4 + 2 =
            ' 8.
            Dim mVirt As Double = r(4) - r(7) + r(8), mMin As Double = r(5)
            If cbBelow.Checked AndAlso mVirt >= mMin Then Continue For
            sx_AppendBlank()
            sx_PutString("PRODUCT", r(0)) : sx_PutString("NAME", r(1)) : sx_PutString("UN", r(2)) : sx_PutString("FORN", r(3))
            sx_PutDouble("STOCK", r(4)) : sx_PutDouble("ENC_CLI", r(7)) : sx_PutDouble("ENC_FOR", r(8)) : sx_PutDouble("VIRTUAL", mVirt)
            sx_PutDouble("MINIMO", mMin) : sx_PutDouble("ENCOMENDA", r(6))
            ' Below the minimum, at least the order quantity is asked for: minimum 20, virtual 8
            ' and order 5 give 12, while minimum 10 gives max(2, 5) = 5. Otherwise 0.
            sx_PutDouble("A_ORDENAR", IIf(mVirt < mMin, Math.Max(mMin - mVirt, CDbl(r(6))), 0))
            n += 1
        Next
        sx_Commit()
        sx_Close()
        lInfo.Text = n & xLang(" produtos", " products", " productos", "???")
        Me.Cursor = Cursors.Default
        xPrintMap("CR_PCFPROMIN.rpt", Trim(sMapName.Text))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
