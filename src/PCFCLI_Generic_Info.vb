Imports Apollo.ApolloAPI

''' <summary>
''' Client figures at a glance: the client at record mPointerP2 of PCFCLI, its credit limits, the
''' client figures of RobotNet2 (open balance and its overdue part, bills not yet due, delivery
''' notes, pending orders, risk, available credit, sales) and its open documents. Some callers
''' compute the figures before opening it and some do not, so they are computed here on every
''' client shown. Prev/Next step through the clients in the list's order (mSeqP).
''' </summary>
Public Class PCFCLI_Generic_Info

    Private Sub PCFCLI_Generic_Info_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xShowClient()
    End Sub

    Private Sub xShowClient()
        If Not xLoadClientData(mPointerP2) Then
            MsgBox("Client not found", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        End If
        xCalcLetras() : xReceivables() : xInvoiced() : xComprasUltAno() : xGuiasPending() : xPendingOrders() : xCalcTotais()
        lHeader.Text = "Client " & Trim(mCliCode) & " - " & Trim(mCliName)
        Me.Text = lHeader.Text
        Dim v() As Double = {mPlafond, mPlafInt, mCliSaldo, mCliVencido, mCliLetras, mCliGuias, mCliEncomendas, mCliRisco, mCliDisponivel, mCliFacturado, mCliUltAno}
        Dim t() As TextBox = {sPlafond, sPlafInt, sSaldo, sVencido, sLetras, sGuias, sEncomendas, sRisco, sDisponivel, sFacturado, sUltAno}
        For n As Integer = 0 To t.Length - 1
            t(n).Text = Format(v(n), "#,##0.00") : t(n).ReadOnly = True : t(n).TextAlign = HorizontalAlignment.Right
        Next
        sDisponivel.ForeColor = IIf(mCliDisponivel < 0, Color.Red, Color.Black)
        sVencido.ForeColor = IIf(mCliVencido > 0, Color.Red, Color.Black)
        sVend.Text = mVend : sVend.ReadOnly = True
        ' Open documents: status B, not yet fully received (credit notes count negative).
        Dim dt As DataTable = xcTable("TYPE;NUMBER;DATE;DUE;TOTAL:N;RECEIVED:N;OPEN:N")
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_Seek(mCliCode)
        Do While sx_Eof() = False AndAlso sx_GetString("F_CLIENT") = mCliCode
            If sx_GetString("F_STATUS") = "B" Then
                Dim s As Double = IIf(sx_GetString("F_TYPE") = "C", -1, 1)
                dt.Rows.Add(sx_GetString("F_TYPE"), Trim(sx_GetString("F_NUMBER")), xcDate("F_INV_DT"), xcDate("F_PREV_DT"),
                            s * sx_GetDouble("F_TOTLIQ"), s * sx_GetDouble("F_RECVD"), s * (sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim r As Integer = xcStep(fPCFCLI, "PCFCLI", mPointerP2, -1)
        If r > 0 Then mPointerP2 = r : xShowClient()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim r As Integer = xcStep(fPCFCLI, "PCFCLI", mPointerP2, 1)
        If r > 0 Then mPointerP2 = r : xShowClient()
    End Sub

    Private Sub btnCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCC.Click
        If mTab5 = "AD" Then MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        Dim f As New PCFCLI_Current_Account : f.ShowDialog()
    End Sub

    Private Sub btnFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFact.Click
        Dim f As New PCFFCT_Invoices_de_Cliente : f.ShowDialog()
    End Sub

    Private Sub btnEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnc.Click
        Dim f As New PCFCLI_Encomendas : f.ShowDialog()
    End Sub

    Private Sub btnOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrc.Click
        mCallFrom = "C"
        Dim f As New PCFCLI_Orçamentos : f.ShowDialog()
    End Sub

    Private Sub btnPrecos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrecos.Click
        Dim f As New PCFCLI_Análise_de_Preços : f.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The figures on screen are those of the client mPointerP2, which the card print reads.
        xPrintFichaCli()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFCLI_Generic_Info_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
