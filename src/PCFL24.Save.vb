' Saves one order line from this form into the order-line table. It first recalculates the line's
' totals and, for one taxpayer number only, checks the packing and cut-origin codes. It asks for
' confirmation when the price is zero or has been changed. It asks for a password when the price
' after discount is below mPmc or when the customer's projected balance passes its credit limit.
' Results pass through shared fields: xCalcItem runs before the totals are read, and xCalcEncCli
' refreshes the order totals used by the credit check and after the write. Other handlers
' recalculate on demand, move focus with the keyboard, and look up products by one of three index
' orders.
Imports Apollo.ApolloAPI

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim mPack As Object
        Dim mCorte As Object
        Dim mTextos As Object

        ' Disabling the button stops a second click from appending a duplicate line while dialogs
        ' are open; every early exit below turns it back on, and the success path disposes the
        ' form.
        btnSave.Enabled = False
        mIvaTp = "+"

        ' Recalculates from the on-screen quantity, price, four discounts and VAT rate; the lines
        ' after it read mLiq, mUnitAfterDiscount and mValComIva.
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text,
                    sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        Dim mCom As Object
        ' mCom is the line value with VAT, added later to the projected customer balance.
        mCom = mValComIva
        sComDesc.Text = Format(mLiq, "###,##0.00")
        ' Gross is quantity times unit price, discount is gross minus net, and profit is net minus
        ' cost times quantity. For example, 10 at 2.50 with net 22.50 gives 25.00 and 2.50, and a
        ' cost of 1.80 gives 4.50. These values are parsed back from the formatted text.
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")

        ' When mDec is 5 the discounted unit price shows five decimals; otherwise it shows two.
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If
        Dim mTmpDt As Date
        ' CDate raises an exception if sPrevista does not hold a date.
        mTmpDt = CDate(sPrevista.Text)
        Dim mPrazo As Object
        ' The difference of OLE Automation date serials is a count of days, stored later as
        ' I_PRAZO; note that it uses mPrevDt, not the date parsed above.
        mPrazo = mPrevDt.ToOADate - mEncDt.ToOADate
        Dim mKm As Object
        ' I_KM receives "K" when the box is ticked, otherwise a single space.
        If sKm.Checked = True Then
            mKm = "K"
        Else
            mKm = Space(1)
        End If
        ' Errors are collected in mErrosTexto so that all failed checks appear in one message.
        mErrosTexto = ""
        If mContrib = "502884347" Then
            mPack = sPack.EditText
            ' Packing must be blank or one of the three listed codes.
            If Trim(mPack) <> "" And mPack <> "BOB" And mPack <> "PEC" And mPack <> "ROL" Then
                mErrosTexto = mErrosTexto & vbCrLf & "Packing tem de ser BOB, PEC, ROL ou espaço"
            End If
        End If
        If mContrib = "502884347" Then
            mCorte = Trim(sCorte.EditText)
            ' The allowed codes sit in one string searched with InStr, so the test is whether
            ' mCorte occurs inside it. The empty case is tested separately because InStr returns 1
            ' for an empty search string.
            If mPack = "BOB" And (InStr("B13_B16", mCorte) = 0 Or mCorte = "") Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte tem de ser B13 ou B16"
            End If
        End If
        If mContrib = "502884347" Then
            mCorte = Trim(sCorte.EditText)
            ' A blank cut origin passes; a non-blank one must occur in the longer list.
            If Len(Trim(mCorte)) > 0 And InStr("B16_B14_B13_B12_B10_B08_B06_PEC_ROL", mCorte) = 0 Then
                mErrosTexto = mErrosTexto & vbCrLf & "Origem do Corte invalid"
            End If
        End If
        If mErrosTexto <> "" Then
            MsgBox(mErrosTexto, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            mErrosTexto = ""
            btnSave.Enabled = True
            Exit Sub
        End If
        ' A blank product with a zero price, or a zero price alone, needs confirmation; only No
        ' aborts.
        If Trim(sProduct.Text) = "" And CDbl(sUnit.Text) = 0 Then
            Select Case MsgBox("Sem Product Code e preço zero?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, mSystemName)
                Case MsgBoxResult.No
                    btnSave.Enabled = True
                    Exit Sub
            End Select
        ElseIf CDbl(sUnit.Text) = 0 Then
            Select Case MsgBox("Price unitário igual a zero ?!", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, mSystemName)
                Case MsgBoxResult.No
                    btnSave.Enabled = True
                    Exit Sub
            End Select
        End If
        ' mAutorizado is cleared before the modal password dialog and tested after it, and mMsg,
        ' mVal1 and mVal2 are set first for the dialog. Approval sets mAlreadyAsked, which skips
        ' the credit check below.
        If mUnitAfterDiscount < mPmc Then
            mAutorizado = False
            mMsg = "Price de Sale inferior ao Preço de Custo"
            mVal1 = mPmc
            mVal2 = mUnitAfterDiscount
            Dim mPass As New PCFSYS_Pede_Password
            mPass.ShowDialog()
            If mAutorizado = True Then
                mAlreadyAsked = True
            Else
                btnSave.Enabled = True
                Exit Sub
            End If
        End If
        If Trim(mContrib) = "502884347" Then
            ' For this taxpayer, a price that differs from xOriginalUnit must be confirmed.
            If CDbl(sUnit.Text) <> xOriginalUnit Then
                Select Case MsgBox("Price de Sale foi alterado! Confirma o novo Preço?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, mSystemName)
                    Case MsgBoxResult.No
                        btnSave.Enabled = True
                        Exit Sub
                End Select
            End If
        End If
        ' The credit check runs only when no approval was given earlier, mWarnings is "S", and the
        ' customer code is not "99999999".
        If mAlreadyAsked = False AndAlso (mWarnings = "S" And mCliCode <> "99999999") Then
            Dim xxx As Object
            Dim mSaldoNow As Object
            xxx = xBalance(mCliCode)
            mSaldoNow = xEncOpen(mNumber, mCliCode)
            xCalcEncCli(mNumber)
            ' The projected balance is xBalance plus xEncOpen plus mTotComIva plus this line,
            ' rounded to cents. For example, 1000 + 200 + 300 + 50 gives 1550.
            mBalTotal = Round(xxx + mSaldoNow + mTotComIva + mCom, 2)
            If Trim(mContrib) = "502884347" Then
                ' With no extra plafond, this taxpayer is allowed 15% over the standard limit. A
                ' plafond of 2000 gives 2300, so 1550 passes and 2400 needs a password.
                If mPlafInt = 0 Then
                    Dim mPct As Object
                    mPct = 15
                    mLimite = mPlafond * ((mPct + 100) / 100)
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Exceeded o Credit Limit standard em mais de " & mPct & "%"
                        mAutorizado = False
                        Dim mPass2 As New PCFSYS_Pede_Password
                        mPass2.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                Else
                    ' With an extra plafond, the limit is the sum of both; for example, 2000 + 500
                    ' gives 2500.
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond"
                        mAutorizado = False
                        Dim mPass2 As New PCFSYS_Pede_Password
                        mPass2.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                End If
            Else
                ' Other taxpayers get no percentage margin, so the limit is the plafond itself.
                If mPlafInt = 0 Then
                    mLimite = mPlafond
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Exceeded o Credit Limit standard"
                        mAutorizado = False
                        Dim mPass2 As New PCFSYS_Pede_Password
                        mPass2.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                Else
                    mLimite = mPlafond + mPlafInt
                    If mBalTotal > mLimite Then
                        mVal1 = mBalTotal
                        mVal2 = mLimite
                        mMsg = "Exceeded o Credit Limit standard mais o Extra Plafond"
                        mAutorizado = False
                        Dim mPass2 As New PCFSYS_Pede_Password
                        mPass2.ShowDialog()
                        If mAutorizado = True Then
                            mAlreadyAsked = True
                        Else
                            btnSave.Enabled = True
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End If
        ' The table is opened read-write, and a blank record is appended and locked before its
        ' fields are filled. It is then unlocked, committed and closed in that order.
        XUSE(fPCFICL, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("I_NUMBER", mNumber)
        sx_PutString("I_CLIENT", mCliCode)
        sx_PutString("I_PRODUCT", sProduct.Text)
        sx_PutString("I_DESC_1", sDesc1.Text)
        sx_PutString("I_DESC_2", sDesc2.Text)
        sx_PutString("I_DESC_3", sDesc3.Text)
        sx_PutString("I_DESC_4", sDesc4.Text)
        sx_PutDouble("I_QUANT", sQuant.Text)
        sx_PutString("I_UN", sUn.EditText)
        sx_PutString("I_KM", mKm)
        sx_PutString("I_Pack", sPack.EditText)
        sx_PutString("I_CORTE", sCorte.EditText)
        sx_PutDouble("I_UNIT", sUnit.Text)
        sx_PutDouble("I_DESCT", sDesct1.Text)
        sx_PutDouble("I_DESCT2", sDesct2.Text)
        sx_PutDouble("I_DESCT3", sDesct3.Text)
        sx_PutDouble("I_DESCT4", sDesct4.Text)
        sx_PutDouble("I_IVA", sTaxaIva.EditText)
        sx_PutString("I_IVA_TP", mIvaTp)
        sx_PutDateString("I_DATE", mEncDt)
        sx_PutInteger("I_PRAZO", mPrazo)
        sx_PutDateString("I_PREVISTA", mTmpDt)
        sx_PutDouble("I_CUSTO", sCusto.Text)
        sx_PutString("I_REMARKS", sNotes.Text)
        ' A new line starts with nothing delivered, status "A" and both flag fields set to "C".
        sx_PutDouble("I_Delivered", 0)
        sx_PutString("I_VEND", mVend)
        sx_PutString("I_MOEDA", mMoeda)
        sx_PutDouble("I_CAMBIO", mCambio)
        sx_PutString("I_TAXA", "C")
        sx_PutInteger("I_ROUND", Val(mDec))
        sx_PutString("I_ENCNUM", mENCNUM)
        sx_PutString("I_FLAG", "C")
        sx_PutString("I_STATUS", "A")
        sx_PutString("I_LINHA", mLinha)
        sx_PutDouble("I_ECOVALOR", mEcovalorUnit)
        sx_PutString("I_LOCAL", mLocalX)

        sx_Unlock(sx_RecNo)
        sx_Commit()
        sx_Close()
        ' Order totals are recomputed after the table is closed, and then the form disposes
        ' itself.
        xCalcEncCli(mNumber)

        mFilter = ""

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter and Down send Tab to move to the next control, and Up sends
    ''' Shift+Tab to move back.
    ''' </summary>
    Private Sub PCFL24_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Runs the same calculation and display as Save, without validation or writing. It then also
    ''' runs xCalcDescontos and refreshes the order totals.
    ''' </summary>
    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text,
                    sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(CDbl(sQuant.Text) * CDbl(sUnit.Text), "###,##0.00")
        sDesconto.Text = Format(CDbl(sSemDesc.Text) - CDbl(sComDesc.Text), "###,##0.00")
        sLucro.Text = Format(CDbl(sComDesc.Text) - (CDbl(sCusto.Text) * CDbl(sQuant.Text)), "###,##0.00")
        If mDec = 5 Then
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        End If
        xCalcDescontos()
        xCalcEncCli(mNumber)
    End Sub

    ''' <summary>
    ''' Each of the three search buttons stores its search type in mFilter and passes it to
    ''' xOpenProds.
    ''' </summary>
    Private Sub btnFam_Click(sender As System.Object, e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnGen_Click(sender As System.Object, e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProds(mFilter)
    End Sub

    Private Sub btnNom_Click(sender As System.Object, e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProds(mFilter)
    End Sub

    ''' <summary>
    ''' Needs a non-blank product code. It opens the product table shared and picks the index for
    ''' the search type; any other type leaves the current order. The table is closed on both paths
    ''' before the message or xShowProducts. No return value is ever assigned.
    ''' </summary>
    Public Function xOpenProds(ByVal mTypeSearch As Object) As Object
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um código", MsgBoxStyle.Exclamation, )
            sProduct.Focus()
            Exit Function
        End If
        XUSE(fPCFPRO, "SHARE")
        Select Case mTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        ' The seek uses the trimmed code, and end-of-file afterward is treated as no matching
        ' product.
        sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("does not existm produtos para essa selecção", MsgBoxStyle.Exclamation, )
            Exit Function
        Else
            sx_Close()
            xShowProducts()
        End If
    End Function
End Class
