''' <summary>
''' Transactions of the client at record mPointerP2: its document lines in PCFMOV (type "2")
''' between two dates (the last twelve months at first), with their total; Print lists them.
''' </summary>
Public Class PCFCLI_Transacções

    Private dt As DataTable

    Private Sub PCFCLI_Transacções_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCliFromPointer()
        lHeader.Text = "Transactions of client " & Trim(zCliCode) & " - " & Trim(zCliName)
        sFrom.Text = Today.AddYears(-1).ToShortDateString : sTo.Text = Today.ToShortDateString
        xShow()
    End Sub

    Private Sub xShow()
        dt = xcTrans("2", zCliCode, xcToDate(sFrom.Text), IIf(IsDate(sTo.Text), xcToDate(sTo.Text), Today))
        xcShow(Grid1, dt)
        lTotal.Text = "Total: " & Format(Val(dt.Compute("SUM(VALUE)", "") & ""), "#,##0.00") & "   Lines: " & dt.Rows.Count
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xShow()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xcPrint(dt, mTempFolder & "T0000TRN", "CR_PCFCLI_TRANS.rpt", lHeader.Text)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
