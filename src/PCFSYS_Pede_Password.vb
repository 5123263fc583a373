Imports Apollo.ApolloAPI

''' <summary>
''' Asks for an operator code and key to authorize an action. It shows the message in mMsg, and both
''' amounts when mVal1 or mVal2 is positive. On OK it finds the operator in the PCFOPE table and
''' requires its authorization field to be "S". It then compares the typed key with w_password,
''' which xPass sets from the stored password. Only a match sets mAutorizado to True and closes the
''' form; Cancel closes it without setting mAutorizado.
''' </summary>
Public Class PCFSYS_Pede_Password
    Inherits System.Windows.Forms.Form


    Private Sub PCFSYS_Pede_Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Label1.Text = mMsg

        If mVal1 > 0 Or mVal2 > 0 Then
            Label4.Text = Format(mVal1, "###,###,##0.00")
            Label5.Text = Format(mVal2, "###,###,##0.00")
        End If

        If mVal1 = 0 And mVal2 = 0 Then
            Label4.Visible = False : Label5.Visible = False : Label6.Visible = False
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        XUSE(fPCFOPE, "EXCLUSIVE")

        sx_Reindex()

        ' The code is padded or cut to four characters, so "7" is looked up as "7" followed by
        ' three spaces.
        Dim xKey As String = Mid(sOperId.Text & Space(4), 1, 4)

        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(xKey)

        Dim xAuth As Object
        If sx_Found Then
            ' The stored password is trimmed and padded with ")" characters to exactly eight
            ' characters.
            mOperPass = Mid(Trim(sx_GetString("O_PASS_ENC")) & "))))))))", 1, 8)
            xAuth = sx_GetString("O_AUTH_ENC")
            sx_Close()
        Else
            sx_Close()
            mMsg = "Operator code invalid"
            MsgBox(mMsg, 16)
            sOperId.Focus()
            Exit Sub
        End If

        If xAuth <> "S" Then
            mMsg = "Your Operator Level is not enough to unlock this situation"
            MsgBox(mMsg, 16)
            sOperId.Focus()
            Exit Sub
        End If

        'Entonces Desencripta. Device password. Verifica y dice si esta Ok.

        w_password = ""
        ' w_password is emptied just beforehand, so the comparison below sees only what this call
        ' sets.
        xPass((Mid(Trim(mOperPass) & Space(8), 1, 8)))

        If sPass.Text = w_password Then
            mAutorizado = True
        Else
            mMsg = "Invalid Key"
            MsgBox(mMsg, 16)
            sOperId.Focus()
            Exit Sub
        End If


        Me.Dispose()

    End Sub

    Private Sub PCFSYS_Pede_Password_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sOperId.Focus()
    End Sub

    ''' <summary>
    ''' Enter moves focus from the code field to the key field, then from the key field to OK.
    ''' </summary>
    Private Sub sOperId_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sOperId.KeyDownEvent
        If e.keyCode = 13 Then sPass.Focus()
    End Sub

    Private Sub sPass_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sPass.KeyDownEvent
        If e.keyCode = 13 Then btnOK.Focus()
    End Sub
End Class
