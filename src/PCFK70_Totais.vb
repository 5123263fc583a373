Imports Apollo.ApolloAPI

''' <summary>
''' Totals of the quotations (PCFORC) dated between two days, optionally of one client or one
''' salesperson: per status, how many, value without VAT, VAT, value with VAT, cost and margin,
''' and the sum of all. Opened from PCFK80_Lista (toolbar Totais, key T, menu).
''' </summary>
Public Class PCFK70_Totais

    Private Sub PCFK70_Totais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range defaults to 1 January of the current year through today.
        sDateFrom.Text = New Date(Today.Year, 1, 1).ToShortDateString
        sDateTo.Text = Today.ToShortDateString
        xTotais()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xTotais()
    End Sub

    Private Sub xTotais()
        ' Both dates must parse. Otherwise nothing is read and the grid keeps its previous totals.
        If Not IsDate(sDateFrom.Text) Or Not IsDate(sDateTo.Text) Then
            MsgBox(xLang("Data inválida", "The date is not valid", "Fecha no valida", "Date invalide"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' Both bounds go through DTOS, like the key test in the loop, so the upper bound can be
        ' compared as strings.
        Dim d1 As String = DTOS(CDate(sDateFrom.Text)), d2 As String = DTOS(CDate(sDateTo.Text))
        ' n, value without VAT, VAT, cost per status; the last row is the sum of all.
        Dim n(5) As Integer, liq(5), iva(5), cus(5) As Double
        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC3"))
        ' Soft seek stops on the first date on or after d1 even when no quotation has that exact
        ' date. It is switched off again right after.
        sx_SetSoftSeek(-1)
        sx_Seek(d1)
        sx_SetSoftSeek(0)
        ' PCFORC3 is in date order, so the first record past d2 ends the scan.
        Do While sx_Eof() = 0 AndAlso DTOS(xx_GetDateString("K_ORC_DT")) <= d2
            ' A blank client or salesperson box matches every record.
            If (Trim(sCliCode.Text) = "" Or Trim(sx_GetString("K_CLIENT")) = Trim(sCliCode.Text)) And
               (Trim(sVend.Text) = "" Or Trim(sx_GetString("K_VEND")) = Trim(sVend.Text)) Then
                Dim mSt As String = Trim(sx_GetString("K_STATUS"))
                ' k is the status's position in mOrcStatus minus one. For example, the third
                ' letter gives InStr 3, so k is 2. A blank status gives -1, so it counts only in
                ' the total.
                Dim k As Integer = IIf(mSt = "", -1, InStr(mOrcStatus, mSt) - 1)
                ' Each record is added to its status row and to row 5.
                For Each j As Integer In New Integer() {k, 5}
                    If j >= 0 Then
                        n(j) += 1
                        iva(j) += sx_GetDouble("K_IVA")
                        ' K_TOTLIQ includes VAT, so the VAT is subtracted to get the net.
                        liq(j) += sx_GetDouble("K_TOTLIQ") - sx_GetDouble("K_IVA")
                        cus(j) += sx_GetDouble("K_TOTCUSTO")
                    End If
                Next
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Dim DT As New DataTable("Totals")
        DT.Columns.Add("Status")
        DT.Columns.Add("Quotations", GetType(Integer))
        For Each c As String In New String() {"Net", "VAT", "Total", "Cost", "Margin %"}
            DT.Columns.Add(c, GetType(Double))
        Next
        For j As Integer = 0 To 5
            Dim mSt As String = IIf(j < 5, Mid(mOrcStatus, j + 1, 1) & " " & xOrcStatusName(Mid(mOrcStatus, j + 1, 1)), "Total")
            ' Margin is (net − cost) × 100 / net, rounded to one place. For example, net 1000 and
            ' cost 750 give 25.0. A net of 0 shows 0 instead of dividing by zero.
            DT.Rows.Add(mSt, n(j), Math.Round(liq(j), 2), Math.Round(iva(j), 2), Math.Round(liq(j) + iva(j), 2), Math.Round(cus(j), 2),
                If(liq(j) <> 0, Math.Round((liq(j) - cus(j)) * 100 / liq(j), 1), 0))
        Next
        Grid1.DataSource = DT
        For Each c As String In New String() {"Net", "VAT", "Total", "Cost"}
            Grid1.Columns(c).DefaultCellStyle.Format = "##,###,##0.00"
            Grid1.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        Grid1.Columns("Status").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
