Imports Apollo.ApolloAPI

''' <summary>
''' Mailing labels of the suppliers passing the filters (status, type, region) that have an
''' address, on the same label reports (7 x 3 or 8 x 3) and temporary table as the client labels.
''' </summary>
Public Class PCFFOR_Labels

    Private Sub PCFFOR_Labels_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcFilters(sStatus, sType, sRegion, Nothing)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dt As DataTable = xcTable("CODE;NOME;ADDR1;ADDR2;CITY;POSTAL;PTL_NM;COUNTRY")
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR2"))
        sx_GoTop()
        Do While sx_Eof() = False
            If xcPass("F_", sStatus, sType, sRegion, Nothing) AndAlso Trim(sx_GetString("F_ADDR_1")) <> "" Then
                dt.Rows.Add(Trim(sx_GetString("F_SUPPLIER")), Trim(sx_GetString("F_NAME")), Trim(sx_GetString("F_ADDR_1")), Trim(sx_GetString("F_ADDR_2")),
                            Trim(sx_GetString("F_CITY")), Trim(sx_GetString("F_POSTAL")), Trim(sx_GetString("F_PTL_NM")), Trim(sx_GetString("F_COUNTRY")), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        MsgBox(dt.Rows.Count & " labels", MsgBoxStyle.Information, mSystemName)
        xcPrint(dt, mTempFolder & "T0000LBL", IIf(rb8.Checked, "CR_PCFCLI_Labels8.rpt", "CR_PCFCLI_Labels7.rpt"), "Supplier labels")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
