' Shows a dialog for adding, viewing or modifying a follow-up record tied to a client's quote. On
' load it reads client and quote details from the record at mPointer1, fills the contact-method
' and result lists, and, outside Add mode, copies the follow-up at mFlupRec into the fields.
' Saving opens fPCFFLU read-write, either appends a record or returns to mFlupRec, writes every
' field back and closes the form. mFunction must be set before the form loads, because both load
' and save branch on it.
Option Strict Off
Option Explicit On

Imports Apollo

Public Class PCFK41_Add_FollowUp

    Private Sub PCFK41_Add_FollowUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ix
        Dim aMeio(4) As String
        Dim aResult(7) As String
        XUSE(fPCFORC, "SHARE")
        ApolloAPI.sx_Go(mPointer1)
        sCliCode.Text = ApolloAPI.sx_GetString("K_CLIENT")
        sCliNm.Text = ApolloAPI.sx_GetString("K_NAME")
        sOrcam.Text = ApolloAPI.sx_GetString("K_ORCAM")
        sOrcDt.Text = xx_GetDateString("K_ORC_DT")
        ' Net value shown is total minus VAT, so a quote with K_TOTLIQ 123 and K_IVA 23 displays
        ' 100.
        sValor.Text = ApolloAPI.sx_GetDouble("K_TOTLIQ") - ApolloAPI.sx_GetDouble("K_IVA")
        If mFunction = "Add" Then
            sDate.Text = Now.ToShortDateString
            sHour.Text = Now.ToShortTimeString
            sContact.Text = Trim(ApolloAPI.sx_GetString("K_CONTACT"))
            sPhone.Text = Trim(ApolloAPI.sx_GetString("K_PHONE"))
            ' Next follow-up date defaults to 15 days from now, even though the field stays hidden
            ' until the checkbox is ticked.
            sSdate.Text = DateAdd(DateInterval.Day, 15, Now).ToShortDateString
        End If
        ' Closes the quote table before fPCFFLU is opened below, so only one table is in use at a
        ' time.
        ApolloAPI.sx_Close()
        sMeio.AllHeaderCaptions = "Forma"
        sMeio.MaxVisible = 4
        aMeio(0) = "Telephone"
        aMeio(1) = "EMAIL"
        aMeio(2) = "VISITA"
        aMeio(3) = "FAX"
        ' Row index ix matches the array index, so the four captions land in rows 0 to 3 in order.
        For ix = 0 To 3
            sMeio.AddRow()
            sMeio.set_ItemText(ix, 0, aMeio(ix))
        Next

        sResult.AllHeaderCaptions = "Resultado"
        sResult.MaxVisible = 7
        aResult(0) = "AINDA NÃO DECIDIU"
        aResult(1) = "VAI ENCOMENDAR"
        aResult(2) = "ESTÁ DE FÉRIAS"
        aResult(3) = "AUSENTE"
        aResult(4) = "DESISTIU"
        aResult(5) = "COMPROU NOUTRO LADO"
        aResult(6) = "NÃO ATENDEU"
        For ix = 0 To 6
            sResult.AddRow()
            sResult.set_ItemText(ix, 0, aResult(ix))
        Next

        ' Runs after both lists are filled, so the EditText values set here can match existing
        ' rows.
        If mFunction = "Add" Then
            sMeio.EditText = aMeio(0)
            sSegue.Checked = False
            sSdate.Visible = False : Label4.Visible = False
        Else
            XUSE(fPCFFLU, "SHARE")
            ApolloAPI.sx_Go(mFlupRec)
            sDate.Text = xx_GetDateString("F_DATE")
            sHour.Text = Trim(ApolloAPI.sx_GetString("F_HOUR"))
            sContact.Text = Trim(ApolloAPI.sx_GetString("F_CONTACT"))
            sPhone.Text = Trim(ApolloAPI.sx_GetString("F_TEL"))
            sMeio.EditText = ApolloAPI.sx_GetString("F_MEIO")
            sResult.EditText = Trim(ApolloAPI.sx_GetString("F_RESULT"))
            sObs.Text = Trim(ApolloAPI.sx_GetString("F_OBS"))
            ' The flag is stored as "S" or "N", the same values btnSave_Click writes, and it
            ' decides whether the date and its label are shown.
            If ApolloAPI.sx_GetString("F_SEGUE") = "S" Then
                sSegue.Checked = True
                sSdate.Visible = True : Label4.Visible = True
            Else
                sSegue.Checked = False
                sSdate.Visible = False : Label4.Visible = False
            End If
            sSdate.Text = xx_GetDateString("F_SDATE")
            ApolloAPI.sx_Close()
        End If
        sContact.SetFocus()

        ' In View mode the save button is hidden, so the form cannot write the record; any
        ' mFunction other than View or Modify gets the add header.
        If mFunction = "View" Then
            btnSave.Visible = False
            NicePanel2.HeaderText = "Visualiza Follow Up"
        ElseIf mFunction = "Modify" Then
            NicePanel2.HeaderText = "Modifica Follow Up"
        Else
            NicePanel2.HeaderText = "Adiciona Follow Up"
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        XUSE(fPCFFLU, "RW")
        If mFunction = "Add" Then
            ApolloAPI.sx_AppendBlank()
        Else
            ApolloAPI.sx_Go(mFlupRec)
        End If
        ' After sx_AppendBlank the current record is the new blank one, so the lock covers the
        ' record being written.
        ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
        ApolloAPI.sx_PutString("F_CLIENT", sCliCode.Text)
        ApolloAPI.sx_PutString("F_ORCAM", sOrcam.Text)
        ApolloAPI.sx_PutDateString("F_DATE", sDate.Text)
        ApolloAPI.sx_PutString("F_HOUR", sHour.Text)
        ApolloAPI.sx_PutString("F_OPER", mOper)
        ApolloAPI.sx_PutString("F_CONTACT", sContact.Text)
        ApolloAPI.sx_PutString("F_TEL", sPhone.Text)
        ApolloAPI.sx_PutString("F_MEIO", sMeio.EditText)
        ApolloAPI.sx_PutString("F_RESULT", sResult.EditText)
        ApolloAPI.sx_PutString("F_OBS", sObs.Text)
        ApolloAPI.sx_PutString("F_SEGUE", IIf(sSegue.Checked, "S", "N"))
        ' F_SDATE is written whether or not the follow-up box is checked, so a hidden default date
        ' is still saved.
        ApolloAPI.sx_PutDateString("F_SDATE", sSdate.Text)
        ApolloAPI.sx_Commit()
        ApolloAPI.sx_Close()
        If mFunction = "Add" Then
            MsgBox("Follow Up added to the file", MsgBoxStyle.Information)
        Else
            MsgBox("Follow Up modificado", MsgBoxStyle.Information)
        End If
        Me.Dispose()
    End Sub

    Private Sub sSegue_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sSegue.CheckedChanged
        If sSegue.Checked Then
            sSdate.Visible = True
            Label4.Visible = True
        Else
            sSdate.Visible = False
            Label4.Visible = False
        End If

    End Sub

    Private Sub sDias_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sDias.Change
        If IsNumeric(sDias.Text) Then
            ' A numeric day count such as "10" sets the date to today plus 10 days; non-numeric
            ' text leaves the date unchanged.
            sSdate.Text = DateAdd(DateInterval.Day, CInt(sDias.Text), Today)
            sSdate.Refresh()
        End If
    End Sub
End Class
