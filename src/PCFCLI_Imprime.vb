Imports Apollo.ApolloAPI

''' <summary>
''' List of clients: the clients passing the filters (status, type, region, salesperson) in code
''' or name order, printed on CR_PCFCLI1.rpt.
''' </summary>
Public Class PCFCLI_Imprime

    ''' <summary>
    ''' Loads the status, type, region and salesperson combos; xcFilters preselects status index 1
    ''' ("A - Active"), so a print made without touching the filters lists only active clients.
    ''' </summary>
    Private Sub PCFCLI_Imprime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcFilters(sStatus, sType, sRegion, sVend)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dt As DataTable = xcTable("CLIENT;NAME;ADDRESS;CITY;POSTAL;PHONE;VAT_NUMBER;TYPE;VEND;PLAFOND:N")
        XUSE(fPCFCLI, "SHARE")
        ' Tag PCFCLI2 gives name order when rbName is checked, otherwise PCFCLI1 gives code order,
        ' and the rows reach the report in this order.
        sx_SetOrder(sx_TagArea(IIf(rbName.Checked, "PCFCLI2", "PCFCLI1")))
        sx_GoTop()
        Do While sx_Eof() = False
            ' A blank combo or status "All" lets every record through; for type, only the first
            ' character of the chosen code is compared.
            If xcPass("C_", sStatus, sType, sRegion, sVend) Then
                ' Postal code and place name share one POSTAL column; the last value, sx_RecNo(),
                ' fills the hidden REC column, which xcPrint leaves out.
                dt.Rows.Add(Trim(sx_GetString("C_CLIENT")), Trim(sx_GetString("C_NAME")), Trim(sx_GetString("C_ADDR_1")), Trim(sx_GetString("C_CITY")),
                            Trim(sx_GetString("C_POSTAL")) & " " & Trim(sx_GetString("C_PTL_NM")), Trim(sx_GetString("C_PHONE1")),
                            Trim(sx_GetString("C_SIN")), sx_GetString("C_TYPE"), sx_GetString("C_VEND"), sx_GetDouble("C_PLAFOND"), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' T0000CL1 is deleted and rebuilt on every print.
        xcPrint(dt, mTempFolder & "T0000CL1", "CR_PCFCLI1.rpt", "List of Clients")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
