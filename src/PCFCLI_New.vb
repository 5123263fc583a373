' Form for entering a new client and saving it to the clients table only if its code isn't already
' there. Save checks that code and name are filled in, opens the table read-write, and seeks the
' trimmed code through the PCFCLI1 index. A miss appends, locks, fills, commits and closes a new
' record, then disposes the form. A hit closes the table and leaves the form open.
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Public Class PCFCLI_New

    Private Sub PCFCLI_Novo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sCliCode.Focus() 'set focus on 1st control of the form
    End Sub

    Private Sub PCFCLI_Novo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the form and throws away anything typed; Escape does the same.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Trimming before the check and the seek means padded input can't add a second record for
        ' the same client code.
        zCliCode = Trim(sCliCode.Text)

        If Len(Trim(zCliCode)) = 0 Then
            MsgBox("Client code must be entered", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim zCliNm As Object = Trim(sCliNm.Text)

        If Len(Trim(zCliNm)) = 0 Then
            MsgBox("Client name must be entered", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Call XUSE(fPCFCLI, "RW")
        Call sx_SetOrder(sx_TagArea("PCFCLI1"))
        ' Finding no record for the key leaves the table at end of file, which signals the client
        ' is new.
        Call sx_Seek(zCliCode)

        If sx_Eof() Then
            Call sx_AppendBlank()
            ' The record number locked here is the row sx_AppendBlank just added, so it holds
            ' before any field is written.
            Call sx_Rlock(sx_RecNo)
            Call sx_PutString("C_CLIENT", zCliCode)
            Call sx_PutString("C_NAME", zCliNm)
            Call sx_PutString("C_CONTACT", sContact.Text)
            Call sx_PutString("C_SIN", sSin.Text)
            Call sx_PutString("C_ADDR_1", sAddr1.Text)
            Call sx_PutString("C_ADDR_2", sAddr2.Text)
            Call sx_PutString("C_CITY", sCity.Text)
            Call sx_PutString("C_POSTAL", sPostal.Text)
            Call sx_PutString("C_PTL_NM", sPtlNm.Text)
            Call sx_PutString("C_COUNTRY", sCountry.Text)
            Call sx_PutString("C_PHONE1", sPhone.Text)
            ' Fax and email text go into the C_PHONE2 and C_PHONE3 columns.
            Call sx_PutString("C_PHONE2", sFax.Text)
            Call sx_PutString("C_PHONE3", sEmail.Text)
            ' C_DATE_ADD gets today's Date value, and C_ADDED gets the same day as a short date
            ' string.
            Call sx_PutDateString("C_DATE_ADD", Today)
            Call sx_PutString("C_STATUS", "A")
            Call sx_PutDateString("C_ADDED", Today.ToShortDateString)
            Call sx_Commit()
            Call sx_Close()
            MsgBox("Client added to the Clients file", MsgBoxStyle.Information)
            Me.Dispose()
        Else
            ' The table closes with nothing written, and the form stays open so the code can be
            ' changed.
            Call sx_Close()
            MsgBox("Client already exists", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
    End Sub

    Private Sub PCFCLI_Novo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
End Class
