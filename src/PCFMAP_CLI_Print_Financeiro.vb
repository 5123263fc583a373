Imports Apollo.ApolloAPI

''' <summary>
''' Financial control of the clients passing the filters: credit limits and the client figures of
''' RobotNet2 (open balance, overdue, bills, delivery notes, orders, risk, available), optionally
''' only clients with some risk; CR_PCFCLI5.rpt.
''' </summary>
Public Class PCFMAP_CLI_Print_Financeiro

    Private Sub PCFMAP_CLI_Print_Financeiro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcFilters(sStatus, sType, sRegion, sVend)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' The clients are picked first: the figures open other tables.
        Dim xRecs As New List(Of Integer)
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea(IIf(rbName.Checked, "PCFCLI2", "PCFCLI1")))
        sx_GoTop()
        Do While sx_Eof() = False
            If xcPass("C_", sStatus, sType, sRegion, sVend) Then xRecs.Add(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        Dim dt As DataTable = xcTable("CLIENT;NAME;PLAFOND:N;PLAF_INT:N;SALDO:N;VENCIDO:N;LETRAS:N;GUIAS:N;ENCOMENDAS:N;RISCO:N;DISPONIVEL:N")
        For Each r As Integer In xRecs
            xLoadClientData(r)
            xCalcLetras() : xReceivables() : xGuiasPending() : xPendingOrders() : xCalcTotais()
            If Not sOnlyRisk.Checked OrElse mCliRisco <> 0 Then
                dt.Rows.Add(Trim(mCliCode), Trim(mCliName), mPlafond, mPlafInt, mCliSaldo, mCliVencido, mCliLetras, mCliGuias, mCliEncomendas,
                            mCliRisco, mCliDisponivel, r)
            End If
        Next
        Me.Cursor = Cursors.Default
        xcPrint(dt, mTempFolder & "T0000CL5", "CR_PCFCLI5.rpt", "Clients - Financial Control")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
