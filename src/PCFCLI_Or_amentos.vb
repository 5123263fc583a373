Imports Apollo.ApolloAPI

''' <summary>
''' Quotations of the client at record mPointerP2 (PCFORC, PCFORC2 = K_CLIENT + date), newest
''' last, with the lines of the selected one (PCFITE1 = I_ORCAM + I_LINHA). Print lists them.
''' </summary>
Public Class PCFCLI_Orçamentos

    ''' <summary>
    ''' Held at form level so that Print lists the quotations read on load.
    ''' </summary>
    Private dt As DataTable

    Private Sub PCFCLI_Orçamentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCliFromPointer()
        lHeader.Text = "Quotations of client " & Trim(zCliCode) & " - " & Trim(zCliName)
        dt = xcTable("QUOTATION;DATE;REF;CONTACT;STATUS;TOTAL:N")
        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC2"))
        ' The loop stops at the first record whose K_CLIENT differs. Under PCFORC2 the dates
        ' follow the client code, so the newest quotation comes last.
        sx_Seek(zCliCode)
        Do While sx_Eof() = False AndAlso sx_GetString("K_CLIENT") = zCliCode
            dt.Rows.Add(Trim(sx_GetString("K_ORCAM")), xcDate("K_ORC_DT"), Trim(sx_GetString("K_REF")), Trim(sx_GetString("K_CONTACT")),
                        sx_GetString("K_STATUS"), sx_GetDouble("K_TOTLIQ"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    ''' <summary>
    ''' Each selection change rereads PCFITE and rebuilds the lines grid. With no current row, for
    ''' example a client without quotations, Grid2 is left as it was.
    ''' </summary>
    Private Sub Grid1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SelectionChanged
        If Grid1.CurrentRow Is Nothing Then Exit Sub
        ' Appending "" turns a null cell into an empty string. The cell holds K_ORCAM trimmed, so
        ' the loop below trims I_ORCAM before comparing.
        Dim xNum As String = Grid1.CurrentRow.Cells("QUOTATION").Value & ""
        Dim d2 As DataTable = xcTable("PRODUCT;DESCRIPT;QUANT:N;UNIT:N;DESCT:N;STATUS")
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(xNum)
        Do While sx_Eof() = False AndAlso Trim(sx_GetString("I_ORCAM")) = xNum
            d2.Rows.Add(Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")), sx_GetDouble("I_QUANT"), sx_GetDouble("I_UNIT"),
                        sx_GetDouble("I_DESCT"), sx_GetString("I_STATUS"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid2, d2)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Only the quotation list is printed, not the lines of the selected quotation.
        xcPrint(dt, mTempFolder & "T0000ORC", "CR_PCFCLI_ORC.rpt", lHeader.Text)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
