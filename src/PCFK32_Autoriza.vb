Imports Apollo.ApolloAPI

''' <summary>
''' Authorizes (K_AUTORIZA "S") or refuses ("x") quotation mPointer1, which must be open (status
''' A; PCFK80_Lista checks it). Either answer needs a supervisor: PCFSYS_Pede_Password asks for an
''' operator with the right O_AUTH_ENC and his password, and sets mAutorizado. A request for
''' authorization ("?", PCFK80_Lista's PedeAutoriza) is shown with who asked and when.
''' </summary>
Public Class PCFK32_Autoriza

    Private Sub PCFK32_Autoriza_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("K_ORCAM"))
        mCliCode = sx_GetString("K_CLIENT")
        sOrcam.Text = mNumber
        sClient.Text = Trim(mCliCode) & " " & Trim(sx_GetString("K_NAME"))
        sDate.Text = CDate(xx_GetDateString("K_ORC_DT")).ToShortDateString
        Dim mAut As String = Trim(sx_GetString("K_AUTORIZA"))
        Dim mSubm As Date = xx_GetDateString("K_SUBM_DT")
        If mSubm <> mNodate Then sPedido.Text = Trim(sx_GetString("K_SUBM_OPE")) & " " & mSubm.ToShortDateString
        sx_Close()
        Select Case mAut
            Case "?" : sAut.Text = xLang("Pedida", "Requested", "Pedida", "Demandée")
            Case "x" : sAut.Text = xLang("Recusada", "Refused", "Rechazada", "Refusée")
            Case "" : sAut.Text = xLang("Não pedida", "Not requested", "No pedida", "Non demandée")
            Case Else : sAut.Text = xLang("Autorizada", "Authorized", "Autorizada", "Autorisée")
        End Select
        ' The figures the supervisor decides on: values without VAT, cost and margin.
        xCalcOrcCli(mNumber)
        sTotLiq.Text = Format(mTotLiq, "##,###,##0.00")
        sTotIva.Text = Format(mTotIva, "##,###,##0.00")
        sTotal.Text = Format(mTotComIva, "##,###,##0.00")
        sCusto.Text = Format(mTotCusto, "##,###,##0.00")
        sMargem.Text = Format(mMargem, "##0.00") & " %"
        lTitle.Text = xLang("Autorização do Orçamento ", "Authorization of quotation ", "Autorizacion de la oferta ", "Autorisation du devis ") & mNumber
    End Sub

    Private Sub btnAutoriza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoriza.Click
        xDecide("S", "AUTHORIZED")
    End Sub

    Private Sub btnRecusa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecusa.Click
        xDecide("x", "REFUSED")
    End Sub

    ''' <summary>Asks for the supervisor; only when he is accepted is the answer written.</summary>
    Private Sub xDecide(ByVal mAut As String, ByVal mAction As String)
        mAutorizado = False
        mMsg = lTitle.Text
        mVal1 = 0 : mVal2 = 0
        Dim f As New PCFSYS_Pede_Password
        f.ShowDialog()
        If Not mAutorizado Then Exit Sub
        XUSE(fPCFORC, "RW")
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())
        sx_PutString("K_AUTORIZA", mAut)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        xLog(mAction, "QUOTATION", mNumber, mCliCode, "", "AUT: " & mAut, Trim(sObs.Text))
        MsgBox(lTitle.Text & ": " & IIf(mAut = "S", xLang("autorizado", "authorized", "autorizada", "autorisé"), xLang("recusado", "refused", "rechazada", "refusé")), MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
