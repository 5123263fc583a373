' Shows and edits company profile settings stored in the top record of two tables, fPCFCNF and
' fPCFCNF2. On load, each table is opened in SHARE mode and checked for records, then its fields
' are read into the text boxes and the table is closed. Saving opens each table again in EXCLUSIVE
' mode and writes the boxes back to the same fields of its top record. Cancel closes the form
' without writing anything.
Imports Apollo.ApolloAPI

Public Class PCFSYS_Company_Profile

    Private Sub PCFSYS_Company_Profile_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFCNF, "SHARE")
        ' An empty table has no top record to read, so the program ends with End instead of
        ' showing blank fields.
        If sx_RecCount() = 0 Then
            sx_Close()
            MsgBox("PCFCNF damaged. Cannot continue.", MsgBoxStyle.Critical)
            End
        End If
        sx_GoTop()
        ' Company name and acronym are shown as stored, while the fields below are trimmed.
        sCompanyName.Text = sx_GetString("R_COMPANY1")
        sAcronim.Text = sx_GetString("R_SIGLA")
        sAddr1.Text = Trim(sx_GetString("R_ADDR_1"))
        sAddr2.Text = Trim(sx_GetString("R_ADDR_2"))
        sAddr3.Text = Trim(sx_GetString("R_ADDR_3"))
        sEmail1.Text = Trim(sx_GetString("R_EMAIL"))
        sPhones.Text = Trim(sx_GetString("R_PHONES"))
        sVAT.Text = Trim(sx_GetString("R_CONTRIB"))
        sRegNo.Text = Trim(sx_GetString("R_REG_1"))

        sx_Close()

        ' The sx_ calls name no table, so the first table is closed before fPCFCNF2 is opened.
        XUSE(fPCFCNF2, "SHARE")
        If sx_RecCount() = 0 Then
            sx_Close()
            MsgBox("PCFCNF2 damaged. Cannot continue.", MsgBoxStyle.Critical)
            End
        End If
        sx_GoTop()
        sWebsite.Text = Trim(sx_GetString("R_WEBSITE"))
        sBank.Text = Trim(sx_GetString("R_BANK"))
        sAccount.Text = Trim(sx_GetString("R_ACCOUNT"))
        sSwift.Text = Trim(sx_GetString("R_SWIFT"))
        sIBAN.Text = Trim(sx_GetString("R_IBAN"))

        sx_Close()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' Edits are discarded, since only btnPerm writes the text boxes back.
        Dispose()
    End Sub

    Private Sub btnPerm_Click(sender As System.Object, e As System.EventArgs) Handles btnPerm.Click

        XUSE(fPCFCNF, "EXCLUSIVE")

        ' Writes go to the same top record the form was filled from on load.
        sx_GoTop()

        sx_PutString("R_COMPANY1", sCompanyName.Text)
        sx_PutString("R_SIGLA", sAcronim.Text)


        sx_PutString("R_ADDR_1", sAddr1.Text)
        sx_PutString("R_ADDR_2", sAddr2.Text)
        sx_PutString("R_ADDR_3", sAddr3.Text)
        sx_PutString("R_EMAIL", sEmail1.Text)
        sx_PutString("R_PHONES", sPhones.Text)


        sx_PutString("R_CONTRIB", sVAT.Text)
        sx_PutString("R_REG_1", sRegNo.Text)


        sx_Close()

        XUSE(fPCFCNF2, "EXCLUSIVE")

        sx_GoTop()

        sx_PutString("R_WEBSITE", sWebsite.Text)
        sx_PutString("R_BANK", sBank.Text)
        sx_PutString("R_ACCOUNT", sAccount.Text)
        sx_PutString("R_SWIFT", sSwift.Text)
        sx_PutString("R_IBAN", sIBAN.Text)

        sx_Close()
    End Sub
End Class
