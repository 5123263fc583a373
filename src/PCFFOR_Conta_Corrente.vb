Imports Apollo.ApolloAPI

''' <summary>
''' Current account of the supplier at record mPointerP2: its payables (PCFPAY, PCFPAY1 =
''' P_ACCOUNT + date) and payments (PCFPAG, PCFPAG1 = R_ACCOUNT + date) of account type
''' mTipoConta ("F" supplier, "D" miscellaneous), by date, with the running balance (what is
''' owed). Prev/Next step through the suppliers in the list's order; Print lists the statement.
''' </summary>
Public Class PCFFOR_Conta_Corrente

    Private dt As DataTable

    Private Sub PCFFOR_Conta_Corrente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Trim(mTipoConta) = "" Then mTipoConta = "F"
        xShow()
    End Sub

    Private Sub xShow()
        xcForFromPointer()
        lHeader.Text = IIf(mTipoConta = "D", "Miscellaneous account of ", "Current account of supplier ") & Trim(zFornCode) & " - " & Trim(zFornName)
        dt = xcTable("DATE;KIND;DOCUMENT;DUE;DEBIT:N;CREDIT:N;BALANCE:N;OPEN:N")
        Dim xRows As New List(Of Object())
        XUSE(fPCFPAY, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAY1"))
        sx_Seek(zFornCode)
        Do While sx_Eof() = False AndAlso sx_GetString("P_ACCOUNT") = zFornCode
            If sx_GetString("P_TYPE") = mTipoConta Then
                xRows.Add(New Object() {sx_GetString("P_DATE"), xcDate("P_DATE"), "Document", Trim(sx_GetString("P_DOCUM")), xcDate("P_VENC_DT"),
                                        sx_GetDouble("P_TOTAL"), 0.0, sx_GetDouble("P_TOTAL") - sx_GetDouble("P_PAID") - sx_GetDouble("P_DISCOUNT")})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFPAG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPAG1"))
        sx_Seek(zFornCode)
        Do While sx_Eof() = False AndAlso sx_GetString("R_ACCOUNT") = zFornCode
            If sx_GetString("R_TYPE") = mTipoConta Then
                xRows.Add(New Object() {sx_GetString("R_ENTRY_DT"), xcDate("R_ENTRY_DT"), "Payment " & Trim(sx_GetString("R_METHOD")), Trim(sx_GetString("R_DOCUM")), "",
                                        0.0, sx_GetDouble("R_VALUE") + sx_GetDouble("R_DESCT"), 0.0})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' In date order (documents before payments of the same day), with the running balance.
        xRows.Sort(Function(a, b) String.CompareOrdinal(a(0) & IIf(a(6) > 0, "1", "0"), b(0) & IIf(b(6) > 0, "1", "0")))
        Dim bal, tOpen As Double
        For Each r As Object() In xRows
            bal += r(5) - r(6) : tOpen += r(7)
            dt.Rows.Add(r(1), r(2), r(3), r(4), r(5), r(6), Math.Round(bal, 2), r(7), 0)
        Next
        xcShow(Grid1, dt)
        lTotal.Text = "Balance: " & Format(bal, "#,##0.00") & "    Open documents: " & Format(tOpen, "#,##0.00")
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim r As Integer = xcStep(fPCFFOR, "PCFFOR", mPointerP2, -1)
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim r As Integer = xcStep(fPCFFOR, "PCFFOR", mPointerP2, 1)
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xcPrint(dt, mTempFolder & "T0000FCC", "CR_PCFFOR_CC.rpt", lHeader.Text)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
