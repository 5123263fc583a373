Imports Apollo.ApolloAPI

''' <summary>
''' Changes the status of quotation mPointer1 (PCFORC record, number mNumber) to mCallFrom, the
''' status chosen on PCFK80_Lista's menu: A open, B sent, C accepted (all items), D accepted
''' (partial), X not accepted. The lines (I_STATUS) follow the header; sending (B) also records
''' where, when and by whom it was sent (K_ML_*).
''' </summary>
Public Class PCFK29_Muda_Situação
    Dim mOld As String

    Private Sub PCFK29_Muda_Situação_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("K_ORCAM"))
        mCliCode = sx_GetString("K_CLIENT")
        mOld = sx_GetString("K_STATUS")
        sOrcam.Text = mNumber
        sClient.Text = Trim(mCliCode) & " " & Trim(sx_GetString("K_NAME"))
        sOld.Text = mOld & " - " & xOrcStatusName(mOld)
        sNew.Text = mCallFrom & " - " & xOrcStatusName(mCallFrom)
        sMail.Text = Trim(sx_GetString("K_EMAIL"))
        sx_Close()
        sDate.Text = Today.ToShortDateString
        ' Only a quotation being sent asks for the address and date it went to.
        lMail.Visible = (mCallFrom = "B") : sMail.Visible = lMail.Visible
        lDate.Visible = lMail.Visible : sDate.Visible = lMail.Visible
        lTitle.Text = xLang("Muda a Situação do Orçamento ", "Change the status of quotation ", "Cambia la situacion de la oferta ", "Statut du devis ") & mNumber
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If mOld = mCallFrom Then
            MsgBox(xLang("O Orçamento já está nessa Situação", "The quotation already has that status", "La oferta ya tiene esa situacion", "???"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If mCallFrom = "B" And Not IsDate(sDate.Text) Then
            MsgBox(xLang("Data inválida", "The date is not valid", "Fecha no valida", "Date invalide"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        XUSE(fPCFORC, "RW")
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())
        sx_PutString("K_STATUS", mCallFrom)
        If mCallFrom = "B" Then
            sx_PutDateString("K_ML_DATE", CDate(sDate.Text))
            sx_PutString("K_ML_HOUR", Now.ToString("HH:mm:ss"))
            sx_PutString("K_ML_OPER", mOper)
            sx_PutString("K_ML_MAIL", sMail.Text)
            sx_PutString("K_ML_ST", "S")
        End If
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mNumber
            sx_Rlock(sx_RecNo())
            sx_PutString("I_STATUS", mCallFrom)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xLog("STATUS", "QUOTATION", mNumber, mCliCode, "", "STAT: " & mOld & " -> " & mCallFrom, Trim(sObs.Text))
        mStatus = mCallFrom
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class

''' <summary>Names of the quotation statuses (K_STATUS), as PCFK80_Lista's menu shows them.</summary>
Friend Module PCFK_Status
    Friend ReadOnly mOrcStatus As String = "ABCDX"

    Friend Function xOrcStatusName(ByVal mSt As String) As String
        Select Case Trim(mSt)
            Case "A" : Return xLang("Aberto", "Open", "Abierta", "Ouvert")
            Case "B" : Return xLang("Enviado", "Sent", "Enviada", "Envoyé")
            Case "C" : Return xLang("Aceite Total", "Accepted (All Items)", "Aceptada", "Accepté")
            Case "D" : Return xLang("Aceite Parcial", "Accepted (Partial)", "Aceptada parcial", "Accepté partiel")
            Case "X" : Return xLang("Declinado", "Not Accepted", "Rechazada", "Refusé")
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Whether the current PCFORC record is dated d1..d2 (DTOS text), is of client mCli (blank: any)
    ''' and has one of the statuses in mSits.
    ''' </summary>
    Friend Function xOrcPasses(ByVal d1 As String, ByVal d2 As String, ByVal mCli As String, ByVal mSits As String) As Boolean
        Dim d As String = DTOS(xx_GetDateString("K_ORC_DT")), s As String = Trim(sx_GetString("K_STATUS"))
        Return d >= d1 And d <= d2 And (Trim(mCli) = "" Or Trim(sx_GetString("K_CLIENT")) = Trim(mCli)) And s <> "" And InStr(mSits, s) > 0
    End Function

    ''' <summary>Work table w_file for a report, fields "NAME,type,length[,decimals];...", empty.</summary>
    Friend Sub xCriaTempK(ByVal w_file As String, ByVal mSpecs As String)
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")
        Dim f() As String = mSpecs.Split(";"c)
        sx_CreateNew(w_file & ".DBF", "TmpK", SDEFOX, f.Length)
        For Each x As String In f
            Dim p() As String = x.Split(","c)
            sx_CreateField(p(0), p(1), CInt(p(2)), If(p.Length > 3, CInt(p(3)), 0))
        Next
        sx_CreateExec()
        sx_Close()
    End Sub
End Module
