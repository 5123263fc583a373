Imports Apollo.ApolloAPI

''' <summary>
''' Purchase totals: supplier documents (PCFENT) of a period, of one supplier or all, summed by
''' document type (count, net, VAT, total in base currency); credit notes subtract in the total.
''' </summary>
Public Class PCF281_Total_Compras

    Private Sub PCF281_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        ' The blank first entry stands for all suppliers: it gives an empty mCod, which the filter
        ' in xCalcula lets through for every supplier.
        cboSupplier.Items.Insert(0, "")
        dtpFrom.Value = New Date(Today.Year, 1, 1)
        dtpTo.Value = Today
        pcCols(gridTot, "cTipo|Document|150", "nQtd|Count|60", "nLiq|Net|110", "nIva|VAT|100", "nTot|Total|110")
        xCalcula()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalcula()
    End Sub

    Private Sub xCalcula()
        Dim mCod As String = pcCode(cboSupplier.Text)
        ' Each letter's position in mTipos is its slot in the counters, 0 to 3, and the grid rows
        ' follow that order; the arrays declared with upper bound 3 have exactly these four slots.
        Dim mTipos As String = "FGCD", n(3) As Integer, liq(3), iva(3) As Double
        XUSE(fPCFENT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENT3"))
        ' With soft seek on, the cursor lands on the first key at or after the start date even
        ' when no document has that exact date. The loop then relies on PCFENT3 running in
        ' F_INV_DT order and stops at the first date past dtpTo.
        sx_SetSoftSeek(-1) : sx_Seek(DTOS(dtpFrom.Value.Date)) : sx_SetSoftSeek(0)
        Do While sx_Eof() = 0 AndAlso sx_GetString("F_INV_DT") <= DTOS(dtpTo.Value.Date)
            ' A type not in mTipos gives InStr 0, so k is -1 and the record is skipped. An empty
            ' F_TYPE would give InStr 1 (slot 0), which the Trim test below rules out.
            Dim k As Integer = InStr(mTipos, sx_GetString("F_TYPE")) - 1
            If k >= 0 AndAlso Trim(sx_GetString("F_TYPE")) <> "" AndAlso (mCod = "" OrElse Trim(sx_GetString("F_CLIENT")) = mCod) Then
                Dim c As Double = sx_GetDouble("F_CAMBIO")
                If c <= 0 Then c = 1
                n(k) += 1
                ' F_TOTLIQ carries the VAT here, so net is F_TOTLIQ minus F_IVA, in base currency.
                ' For example, F_TOTLIQ 120, F_IVA 20 and F_CAMBIO 1.5 add 150 net and 30 VAT.
                liq(k) += (sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")) * c
                iva(k) += sx_GetDouble("F_IVA") * c
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        gridTot.Rows.Clear()
        Dim tl, ti As Double
        For k = 0 To 3
            xDefineDocName(Mid(mTipos, k + 1, 1))
            gridTot.Rows.Add(mDocName, n(k), Format(liq(k), "###,###,##0.00"), Format(iva(k), "###,###,##0.00"), Format(liq(k) + iva(k), "###,###,##0.00"))
            ' Delivery notes are not purchases yet; credit notes reduce them.
            If k <> 1 Then tl += IIf(k = 2, -liq(k), liq(k)) : ti += IIf(k = 2, -iva(k), iva(k))
        Next
        ' For example, with net F 100, G 50, C 30 and D 10, the total net is 100 - 30 + 10 = 80.
        gridTot.Rows.Add("Total", "", Format(tl, "###,###,##0.00"), Format(ti, "###,###,##0.00"), Format(tl + ti, "###,###,##0.00"))
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
