Imports Apollo.ApolloAPI

''' <summary>
''' Header of quotation mPointer1 (record of PCFORC, set by PCFK80_Lista or PCFK23_ListItems):
''' shows it and, for an operator with quotation rights (mTab3 not "RO"), saves the changes and
''' recalculates the totals with xCalcOrcCli. Number, client and status are changed elsewhere
''' (PCFL26_Muda_Cliente, PCFK29_Muda_Situação).
''' </summary>
Public Class PCFK22_OrcHdr_Mod

    ''' <summary>Text fields of the header and the boxes that show them.</summary>
    Private Function xTextos() As Object()
        ' Control and PCFORC field name in pairs, the control at an even index and its field right
        ' after it. Load and Save both walk the array in steps of 2, so a new header text field
        ' needs only one pair added here.
        Return New Object() {sName, "K_NAME", sContact, "K_CONTACT", sPhone, "K_PHONE", sFax, "K_FAX", sEmail, "K_EMAIL",
            sRef, "K_REF", sDept, "K_DEPT", sMoeda, "K_MOEDA", sAssunto, "K_ASSUNTO", sAssunto1, "K_ASSUNTO1",
            sComm1, "K_COMM_1", sComm2, "K_COMM_2", sComm3, "K_COMM_3"}
    End Function

    Private Sub PCFK22_OrcHdr_Mod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The salesperson choices are every A_CODE of PCFVEN in PCFVEN1 order. sx_Eof() = 0 means
        ' the cursor is still on a record.
        sVend.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVend.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFORC, "SHARE")
        ' mPointer1 is a physical record number, so sx_Go reaches the quotation without a seek.
        sx_Go(mPointer1)
        ' Trimmed so it compares equal to the trimmed I_ORCAM values when Save walks the lines and
        ' when the totals are recalculated.
        mNumber = Trim(sx_GetString("K_ORCAM"))
        mCliCode = sx_GetString("K_CLIENT")
        sOrcam.Text = mNumber
        sClient.Text = mCliCode
        sStatus.Text = sx_GetString("K_STATUS") & " " & xOrcStatusName(sx_GetString("K_STATUS"))
        Dim t() As Object = xTextos()
        For i As Integer = 0 To t.Length - 1 Step 2
            t(i).Text = Trim(sx_GetString(t(i + 1)))
        Next
        sVend.Text = Trim(sx_GetString("K_VEND"))
        sOrcDt.Text = xDtText(xx_GetDateString("K_ORC_DT"))
        sPedeDt.Text = xDtText(xx_GetDateString("K_PEDE_DT"))
        sValid.Text = sx_GetInteger("K_VALID")
        sPrazoEnt.Text = sx_GetInteger("K_PRAZOENT")
        sCambio.Text = sx_GetDouble("K_CAMBIO")
        sx_Close()
        ' xCalcOrcCli runs with the quotation number before mTotLiq, mTotIva and mTotComIva are
        ' read for the totals line.
        xCalcOrcCli(mNumber)
        sTotais.Text = xLang("Líquido ", "Net ", "Neto ", "Net ") & Format(mTotLiq, "##,###,##0.00") & "   " &
            xLang("IVA ", "VAT ", "IVA ", "TVA ") & Format(mTotIva, "##,###,##0.00") & "   Total " & Format(mTotComIva, "##,###,##0.00")
        ' Read-only operators see the header but get no Save button. Nothing they type is written.
        Dim mRO As Boolean = (mTab3 = "RO")
        btnSave.Visible = Not mRO
        lTitle.Text = xLang("Orçamento ", "Quotation ", "Oferta ", "Devis ") & mNumber & " - " & Trim(sName.Text)
    End Sub

    ''' <summary>Short date text, blank for no date.</summary>
    Private Function xDtText(ByVal d As Date) As String
        ' mNodate marks an empty date field, which shows as a blank box instead of a date text.
        If d = mNodate Then Return ""
        Return d.ToShortDateString
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        mMsg = ""
        ' Every check appends to mMsg, so one message box lists all the problems. The request date
        ' may be blank, the quotation date may not.
        If Not IsDate(sOrcDt.Text) Then mMsg &= xLang("Data do Orçamento inválida", "Quotation date is not valid", "Fecha no valida", "Date invalide") & vbCrLf
        If Trim(sPedeDt.Text) <> "" And Not IsDate(sPedeDt.Text) Then mMsg &= xLang("Data do pedido inválida", "Request date is not valid", "Fecha no valida", "Date invalide") & vbCrLf
        If Not IsNumeric(sValid.Text) Or Not IsNumeric(sPrazoEnt.Text) Or Not IsNumeric(sCambio.Text) Then mMsg &= xLang("Validade, prazo e câmbio são números", "Validity, delivery days and exchange rate are numbers", "Numeros", "Nombres") & vbCrLf
        If Trim(sName.Text) = "" Then mMsg &= xLang("Falta o nome", "The name is missing", "Falta el nombre", "Nom") & vbCrLf
        If mMsg <> "" Then
            MsgBox(mMsg, MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        XUSE(fPCFORC, "RW")
        sx_Go(mPointer1)
        ' The record is locked before the field writes, then committed, then unlocked, in that
        ' order.
        sx_Rlock(sx_RecNo())
        Dim t() As Object = xTextos()
        For i As Integer = 0 To t.Length - 1 Step 2
            sx_PutString(t(i + 1), t(i).Text)
        Next
        sx_PutString("K_VEND", sVend.Text)
        sx_PutDateString("K_ORC_DT", CDate(sOrcDt.Text))
        ' A blank request date is written as an empty string instead of going through CDate, which
        ' fails on empty text.
        If Trim(sPedeDt.Text) <> "" Then sx_PutDateString("K_PEDE_DT", CDate(sPedeDt.Text)) Else sx_PutString("K_PEDE_DT", "")
        sx_PutInteger("K_VALID", CInt(sValid.Text))
        sx_PutInteger("K_PRAZOENT", CInt(sPrazoEnt.Text))
        sx_PutDouble("K_CAMBIO", CDbl(sCambio.Text))
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        ' The lines keep the client, salesperson, date and currency of their header.
        XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        ' PCFITE1 is sought on the quotation number, and the loop stops at the first line whose
        ' trimmed I_ORCAM differs, so only this quotation's lines are rewritten.
        sx_Seek(mNumber)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mNumber
            sx_Rlock(sx_RecNo())
            sx_PutString("I_VEND", sVend.Text)
            sx_PutString("I_MOEDA", sMoeda.Text)
            ' The rate just validated is copied to every line. For example, a change from 1 to 1.1
            ' reaches all lines before the totals are recalculated.
            sx_PutDouble("I_CAMBIO", CDbl(sCambio.Text))
            sx_PutDateString("I_DATE", CDate(sOrcDt.Text))
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        ' Recalculated after the lines carry the new currency and rate, so the totals follow the
        ' saved header and lines.
        xCalcOrcCli(mNumber)
        xLog("UPDATE", "QUOTATION", mNumber, mCliCode, "", "HEADER", "")
        MsgBox(xLang("Cabeçalho do Orçamento actualizado", "Quotation header saved", "Cabecera actualizada", "En-tête enregistré"), MsgBoxStyle.Information, mSystemName)
        ' Dispose closes the dialog. The list form reloads the header after ShowDialog returns.
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFK22_OrcHdr_Mod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes without saving, as Return does.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
