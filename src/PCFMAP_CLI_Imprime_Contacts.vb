Imports Apollo.ApolloAPI

''' <summary>
''' List of contacts: for each client passing the filters, its main contact (C_CONTACT, phones,
''' e-mail in C_PHONE3) and the other three of the client card, one line each; CR_PCFCLI2.rpt.
''' </summary>
Public Class PCFMAP_CLI_Imprime_Contacts

    ''' <summary>
    ''' Prints a contact list of clients. Loading the form prepares the status, type, region and
    ''' salesperson filters through xcFilters. Printing walks PCFCLI in name or code order and, for
    ''' each client that passes xcPass, adds one row for the main contact and one for each numbered
    ''' extra contact. xcPrint then writes the rows to T0000CL2 and prints them.
    ''' </summary>
    Private Sub PCFMAP_CLI_Imprime_Contacts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcFilters(sStatus, sType, sRegion, sVend)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dt As DataTable = xcTable("CLIENT;NAME;CONTACT;FUNCTION;PHONE;MOBILE;EMAIL")
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea(IIf(rbName.Checked, "PCFCLI2", "PCFCLI1")))
        sx_GoTop()
        Do While sx_Eof() = False
            If xcPass("C_", sStatus, sType, sRegion, sVend) Then
                Dim c As String = Trim(sx_GetString("C_CLIENT")), n As String = Trim(sx_GetString("C_NAME"))
                ' The main contact row is added even when C_CONTACT is blank; its e-mail comes
                ' from C_PHONE3, and the record number follows the seven named values.
                dt.Rows.Add(c, n, Trim(sx_GetString("C_CONTACT")), Trim(sx_GetString("C_DEPT")), Trim(sx_GetString("C_PHONE1")),
                            Trim(sx_GetString("C_PHONE2")), Trim(sx_GetString("C_PHONE3")), sx_RecNo())
                ' Extra contacts 1 to 3 come from numbered fields; one with a blank name is
                ' skipped, so a client with no extras gives a single row.
                For k As Integer = 1 To 3
                    If Trim(sx_GetString("C_CONTACT" & k)) <> "" Then
                        dt.Rows.Add(c, n, Trim(sx_GetString("C_CONTACT" & k)), Trim(sx_GetString("C_DEPT" & k)), Trim(sx_GetString("C_TEL" & k)),
                                    Trim(sx_GetString("C_TELMOV" & k)), Trim(sx_GetString("C_EMAIL" & k)), sx_RecNo())
                    End If
                Next
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        xcPrint(dt, mTempFolder & "T0000CL2", "CR_PCFCLI2.rpt", "List of Contacts")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
