Imports Apollo.ApolloAPI

''' <summary>
''' List of suppliers: those passing the filters (status, type, region) in code or name order,
''' printed on CR_PCFFOR1.rpt.
''' </summary>
Public Class PCFMAP_FOR_Lista_Suppliers

    ''' <summary>
    ''' Lists suppliers. Loading the form sets up the status, type and region filters, passing
    ''' Nothing where a salesperson filter would go. Printing walks PCFFOR in name order (PCFFOR2)
    ''' or code order (PCFFOR1) and adds each supplier that passes xcPass to the DataTable, which
    ''' xcPrint writes to T0000FO1 and prints.
    ''' </summary>
    Private Sub PCFMAP_FOR_Lista_Suppliers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcFilters(sStatus, sType, sRegion, Nothing)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dt As DataTable = xcTable("SUPPLIER;NAME;ADDRESS;CITY;POSTAL;PHONE;CONTACT;VAT_NUMBER;TYPE;PLAFOND:N")
        XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea(IIf(rbName.Checked, "PCFFOR2", "PCFFOR1")))
        sx_GoTop()
        Do While sx_Eof() = False
            If xcPass("F_", sStatus, sType, sRegion, Nothing) Then
                ' Postal code and place name are joined with a space, F_TYPE is kept untrimmed,
                ' and the record number is passed after the ten named values.
                dt.Rows.Add(Trim(sx_GetString("F_SUPPLIER")), Trim(sx_GetString("F_NAME")), Trim(sx_GetString("F_ADDR_1")), Trim(sx_GetString("F_CITY")),
                            Trim(sx_GetString("F_POSTAL")) & " " & Trim(sx_GetString("F_PTL_NM")), Trim(sx_GetString("F_PHONE1")),
                            Trim(sx_GetString("F_CONTACT")), Trim(sx_GetString("F_SIN")), sx_GetString("F_TYPE"), sx_GetDouble("F_PLAFOND"), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        xcPrint(dt, mTempFolder & "T0000FO1", "CR_PCFFOR1.rpt", "List of Suppliers")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
