Imports Apollo.ApolloAPI

''' <summary>
''' What the client at record mPointerP2 buys: its document lines (PCFMOV4 = A_TYPE "2" + client
''' + product) summed by product, with the last date and unit price; Price analysis opens the
''' client price analysis, Print lists them.
''' </summary>
Public Class PCFCLI_Inquiry

    ''' <summary>
    ''' Held at form level so that Print reports the rows summed on load.
    ''' </summary>
    Private dt As DataTable

    Private Sub PCFCLI_Inquiry_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCliFromPointer()
        lHeader.Text = "Products bought by client " & Trim(zCliCode) & " - " & Trim(zCliName)
        dt = xcTable("PRODUCT;DESCRIPT;QUANT:N;VALUE:N;LAST_DATE;LAST_PRICE:N;DOCS:N")
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV4"))
        ' The seek puts the cursor on this client's first type-"2" line, and the loop stops as
        ' soon as A_TYPE or A_CLIENT changes.
        sx_Seek("2" & zCliCode)
        Dim row As DataRow = Nothing
        Dim xLast As String = ""
        Do While sx_Eof() = False AndAlso sx_GetString("A_TYPE") = "2" AndAlso sx_GetString("A_CLIENT") = zCliCode
            Dim p As String = Trim(sx_GetString("A_PRODUCT"))
            ' Credit notes take the quantity back.
            Dim s As Double = IIf(sx_GetString("A_DOC_TP") = "C", -1, 1)
            ' A new row opens whenever the product changes, so each product gets one row only if
            ' its lines are consecutive under PCFMOV4. Resetting xLast lets the new product's
            ' first line set its own last date.
            If row Is Nothing OrElse row("PRODUCT") <> p Then
                row = dt.Rows.Add(p, Trim(sx_GetString("A_DESC_1")), 0.0, 0.0, "", 0.0, 0.0, sx_RecNo()) : xLast = ""
            End If
            Dim q As Double = sx_GetDouble("A_QUANT"), u As Double = sx_GetDouble("A_UNIT")
            row("QUANT") += s * q
            ' Only the first discount is applied, and each line is rounded before it is added: for
            ' example, 3 × 10.00 less 5% adds 28.50, or −28.50 on a credit note.
            row("VALUE") += Math.Round(s * q * u * (1 - sx_GetDouble("A_DESCT") / 100), 2)
            row("DOCS") += 1
            ' Dates are compared as their stored yyyymmdd text, which sorts like the dates. With
            ' ">=", a later line with the same date replaces the last price.
            If sx_GetString("A_DATE") >= xLast Then
                xLast = sx_GetString("A_DATE") : row("LAST_DATE") = xcDate("A_DATE") : row("LAST_PRICE") = u
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    Private Sub btnPrecos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrecos.Click
        Dim f As New PCFCLI_Análise_de_Preços : f.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xcPrint(dt, mTempFolder & "T0000INQ", "CR_PCFCLI_INQ.rpt", lHeader.Text)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
