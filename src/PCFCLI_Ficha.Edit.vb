' Shows one client record from the fPCFCLI table on an editable card, then writes the edited
' fields back to that same record. The record number in mPointerP2 links the steps. Load and the
' Prev/Next buttons call xLoadClientDataToScreen with it, the scroll buttons move it to a
' neighbouring record, and Save and Print reuse it. Each step opens the table with XUSE and closes
' it again with sx_Close before the next step reopens it. Lookup combos for type, department and
' method are filled from their own tables, and further buttons open related forms or a map of the
' address.
Imports System.Text

Partial Public Class PCFCLI_Ficha
    Inherits System.Windows.Forms.Form

#Region " Form Load, Protection "
    ''' <summary>
    ''' Fills the lookup lists first, then loads the record, then unlocks the editable fields. Only
    ''' after this sequence is the card ready for editing.
    ''' </summary>
    Private Sub PCFCLI_Ficha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xLoadDepts() : Call xLoadCliTypes() : Call xLoadRegions() : Call xLoadVends() : Call xLoadMoedas() : Call xLoadMethods()
        Call xLoadClientDataToScreen(mPointerP2) : Call xOpenEdit()

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
#End Region

#Region " Load Client Data to Screen "
    ''' <summary>
    ''' The parameter has the same name as the shared mPointerP2 and hides it inside this function.
    ''' Callers always pass the shared value, so the function reads whichever record that value
    ''' points to.
    ''' </summary>
    Function xLoadClientDataToScreen(ByVal mPointerP2) As Object
        ' The table is opened "SHARE" for reading only. zCliCode keeps the client code after the
        ' table is closed, because the notes lookup below needs it.
        Call XUSE(fPCFCLI, "SHARE") : Call sx_Go(mPointerP2) : zCliCode = sx_GetString("C_CLIENT")
        Dim vCliName
        vCliName = sx_GetString("C_NAME") : NicePanel3.HeaderText = "Client " & Trim(zCliCode) & "-" & Trim(vCliName)

        sCliCode.Text = sx_GetString("C_CLIENT") : sCliNm.Text = (Trim(sx_GetString("C_NAME")))
        sContact.Text = (Trim(sx_GetString("C_CONTACT"))) : sSin.Text = (Trim(sx_GetString("C_SIN")))
        sReg.Text = (Trim(sx_GetString("C_COMP_REG")))

        sAddr1.Text = Trim(sx_GetString("C_ADDR_1")) : sAddr2.Text = Trim(sx_GetString("C_ADDR_2"))
        sCity.Text = Trim(sx_GetString("C_CITY")) : sPostal.Text = Trim(sx_GetString("C_POSTAL"))
        sPtlNm.Text = Trim(sx_GetString("C_PTL_NM"))

        sCountry.Text = Trim(sx_GetString("C_COUNTRY")) : sPhone.Text = Trim(sx_GetString("C_PHONE1"))
        ' The email address is stored in C_PHONE3 and is shown lowercased here and again in
        ' sEmail1, so the text seen on screen can differ in case from what is stored.
        sMobile.Text = Trim(sx_GetString("C_PHONE2")) : sEmail.Text = Trim(sx_GetString("C_PHONE3").ToLower())
        mCliStatus = sx_GetString("C_STATUS")
        ' Only the exact status "A" selects the first option. Any other stored value selects the
        ' second, and Save then writes that back as "X".
        If sx_GetString("C_STATUS") = "A" Then
            sStatus.CheckedIndex = 0
        Else
            sStatus.CheckedIndex = 1
        End If

        sEntryDt.Text = xx_GetDateString("C_ADDED")
        sType.EditText = sx_GetString("C_TYPE") : sClass.Text = sx_GetString("C_CLASS")
        sRegion.EditText = sx_GetString("C_REGION") : sDept.EditText = sx_GetString("C_DPT")
        sGrupo.Text = sx_GetString("C_GRUPO") : sVend.EditText = sx_GetString("C_VEND")
        sPrazo.Text = sx_GetInteger("C_DAYS_PP")
        ' The value is formatted with group separators and two decimals. For example, 1234567.5
        ' shows as "1,234,567.50" under a culture that uses comma grouping and a period decimal.
        sPlafond.Text = Format(sx_GetDouble("C_PLAFOND"), "##,###,##0.00")
        sPlafInt.Text = Format(sx_GetDouble("C_PLAF_INT"), "##,###,##0.00")
        sObs.Text = sx_GetString("C_WARN")
        ' This first contact row repeats the main contact, phone, mobile and email fields. Of that
        ' row only sFunction1 is unlocked by xOpenEdit and written by Save, into C_DEPT.
        sNome1.Text = Trim(sx_GetString("C_CONTACT")) : sPhone1.Text = Trim(sx_GetString("C_PHONE1"))
        sMobile1.Text = (Trim(sx_GetString("C_PHONE2"))) : sEmail1.Text = Trim(sx_GetString("C_PHONE3").ToLower())
        sFunction1.Text = Trim(sx_GetString("C_DEPT"))
        sNome2.Text = (Trim(sx_GetString("C_CONTACT1")))
        sEmail2.Text = Trim(sx_GetString("C_EMAIL1")) : sFunction2.Text = Trim(sx_GetString("C_DEPT1"))
        sPhone2.Text = Trim(sx_GetString("C_TEL1"))
        sMobile2.Text = (Trim(sx_GetString("C_TELMOV1")))
        sNome3.Text = (Trim(sx_GetString("C_CONTACT2")))
        sEmail3.Text = (Trim(sx_GetString("C_EMAIL2"))) : sFunction3.Text = (Trim(sx_GetString("C_DEPT2")))
        sPhone3.Text = (Trim(sx_GetString("C_TEL2")))
        sMobile3.Text = (Trim(sx_GetString("C_TELMOV2")))
        sNome4.Text = (Trim(sx_GetString("C_CONTACT3")))
        sEmail4.Text = (Trim(sx_GetString("C_EMAIL3"))) : sFunction4.Text = (Trim(sx_GetString("C_DEPT3")))
        sPhone4.Text = (Trim(sx_GetString("C_TEL3")))
        sMobile4.Text = (Trim(sx_GetString("C_TELMOV3")))
        sMoeda.EditText = sx_GetString("C_MOEDA")
        ' The table is closed before the notes are fetched, so the record is not held open while
        ' notes load.
        Call sx_Close()

        Call xGetNotes("C", zCliCode) : sNotes.Text = mNotesText
        ' Clears any map left over from a previous record, so the browser never shows another
        ' client's address.
        WebBrowser1.Navigate("about:blank") : sCliNm.Focus()
    End Function
#End Region
#Region " Scroll Records "
    ''' <summary>
    ''' mSeqP picks one of three index orders, so "previous" depends on the active ordering. Any
    ''' value other than 1–3 keeps whatever order XUSE left set.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Call XUSE(fPCFCLI, "SHARE") : Select Case mSeqP
            Case 1 : Call sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2 : Call sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3 : Call sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        Call sx_Go(mPointerP2) : Call sx_Skip(-1) ' <---
        ' At the beginning of the file mPointerP2 is left unchanged and the screen keeps the
        ' current record. Otherwise the table is closed before reloading, because
        ' xLoadClientDataToScreen opens it again itself.
        If sx_Bof() Then : Call sx_Close() : MsgBox("Beginning of File", MsgBoxStyle.Information) : Exit Sub
        Else : mPointerP2 = sx_RecNo() : Call sx_Close() : Call xLoadClientDataToScreen(mPointerP2)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors btnPrev_Click with a forward skip. At the end of the file the current record stays
    ''' on screen.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Call XUSE(fPCFCLI, "SHARE") : Select Case mSeqP
            Case 1 : Call sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2 : Call sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3 : Call sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        Call sx_Go(mPointerP2) : Call sx_Skip(1) ' <---
        If sx_Eof() Then : Call sx_Close() : MsgBox("End of File", MsgBoxStyle.Information)
        Else : mPointerP2 = sx_RecNo() : Call sx_Close() : Call xLoadClientDataToScreen(mPointerP2)
        End If
    End Sub
#End Region

#Region " Methods to Edit, Save, Enter and Cancel "
    Function xProtect()
    End Function
    ''' <summary>
    ''' Sets which controls the user may change. The client code and sObs stay locked, and sNotes is
    ''' disabled. The first contact row, apart from sFunction1, is left as it was.
    ''' </summary>
    Function xOpenEdit()
        sCliCode.Locked = True : sCliNm.Locked = False : sContact.Locked = False : sSin.Locked = False
        sAddr1.Locked = False : sAddr2.Locked = False : sCity.Locked = False : sPostal.Locked = False : sPtlNm.Locked = False
        sCountry.Locked = False : sPhone.Locked = False : sMobile.Locked = False : sEmail.Locked = False
        sStatus.Enabled = True : sEntryDt.Locked = False
        sType.Enabled = True : sClass.Locked = False : sRegion.Enabled = True : sDept.Enabled = True : sGrupo.Locked = False
        sVend.Enabled = True : sPrazo.Locked = False : sPlafond.Locked = False : sPlafInt.Locked = False
        sObs.Locked = True : sNotes.Enabled = False
        sFunction1.Locked = False : sNome2.Locked = False : sEmail2.Locked = False : sFunction2.Locked = False
        sPhone2.Locked = False : sMobile2.Locked = False
        sNome3.Locked = False : sEmail3.Locked = False : sFunction3.Locked = False
        sPhone3.Locked = False : sMobile3.Locked = False
        sNome4.Locked = False : sEmail4.Locked = False : sFunction4.Locked = False
        sPhone4.Locked = False : sMobile4.Locked = False
        sMoeda.Locked = False : sCliNm.Focus()
    End Function
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both checks trim the text first, so input made only of blanks counts as empty. The error
        ' messages build up one per line, so the user sees every missing field in a single message
        ' box.
        mMsg = "" : If Len(Trim(sCliNm.Text)) = 0 Then : mMsg = mMsg & "Client name must be entered" & vbCrLf : End If
        If Len(Trim(sCountry.Text)) = 0 Then : mMsg = mMsg & "Country must be entered" & vbCrLf : End If
        If Len(Trim(mMsg)) = 0 Then
            ' Opens the table "RW" for writing, goes back to the same record, and locks it before
            ' any field is written. The client code is never written, so the record keeps its key.
            Call XUSE(fPCFCLI, "RW") : Call sx_Go(mPointerP2) : Call sx_Rlock(sx_RecNo())
            Call sx_PutString("C_NAME", sCliNm.Text) : Call sx_PutString("C_CONTACT", sContact.Text)
            Call sx_PutString("C_SIN", sSin.Text) : Call sx_PutString("C_COMP_REG", sReg.Text)
            Call sx_PutString("C_ADDR_1", sAddr1.Text) : Call sx_PutString("C_ADDR_2", sAddr2.Text)
            Call sx_PutString("C_CITY", sCity.Text) : Call sx_PutString("C_POSTAL", sPostal.Text)
            Call sx_PutString("C_PTL_NM", sPtlNm.Text) : Call sx_PutString("C_COUNTRY", sCountry.Text)
            Call sx_PutString("C_PHONE1", sPhone.Text) : Call sx_PutString("C_PHONE2", sMobile.Text)
            Call sx_PutString("C_PHONE3", sEmail.Text)
            ' Maps the two-option status control back to "A" or "X", the reverse of the mapping
            ' used when loading.
            If sStatus.CheckedIndex = 0 Then : Call sx_PutString("C_STATUS", "A")
            Else : Call sx_PutString("C_STATUS", "X")
            End If
            ' C_WARN is written from sObs as well, even though xOpenEdit keeps that field locked.
            Call sx_PutDateString("C_ADDED", sEntryDt.Text) : Call sx_PutString("C_TYPE", sType.EditText)
            Call sx_PutString("C_CLASS", sClass.Text) : Call sx_PutString("C_REGION", sRegion.EditText)
            Call sx_PutString("C_DPT", sDept.EditText) : Call sx_PutString("C_GRUPO", sGrupo.Text)
            Call sx_PutString("C_VEND", sVend.EditText) : Call sx_PutInteger("C_DAYS_PP", sPrazo.Text)
            Call sx_PutDouble("C_PLAFOND", sPlafond.Text) : Call sx_PutDouble("C_PLAF_INT", sPlafInt.Text)
            Call sx_PutString("C_WARN", sObs.Text) : Call sx_PutString("C_DEPT", sFunction1.Text)
            Call sx_PutString("C_CONTACT1", sNome2.Text) : Call sx_PutString("C_EMAIL1", sEmail2.Text)
            Call sx_PutString("C_DEPT1", sFunction2.Text) : Call sx_PutString("C_TEL1", sPhone2.Text)
            Call sx_PutString("C_TELMOV1", sMobile2.Text)
            Call sx_PutString("C_CONTACT2", sNome3.Text) : Call sx_PutString("C_EMAIL2", sEmail3.Text)
            Call sx_PutString("C_DEPT2", sFunction3.Text) : Call sx_PutString("C_TEL2", sPhone3.Text)
            Call sx_PutString("C_TELMOV2", sMobile3.Text)
            Call sx_PutString("C_CONTACT3", sNome4.Text) : Call sx_PutString("C_EMAIL3", sEmail4.Text)
            Call sx_PutString("C_DEPT3", sFunction4.Text) : Call sx_PutString("C_TEL3", sPhone4.Text)
            Call sx_PutString("C_TELMOV3", sMobile4.Text)
            Call sx_PutString("C_MOEDA", sMoeda.EditText)
            ' Commit happens before Unlock and Close, so the changes are written while the record
            ' lock is still held.
            Call sx_Commit() : Call sx_Unlock(sx_RecNo()) : Call sx_Close()
            ' Notes are saved separately, and only when the trimmed text differs from mOrigNotes.
            If mOrigNotes <> Trim(sNotes.Text) Then : Call xSaveNotes("C", zCliCode, Trim(sNotes.Text)) : End If
            ' 64 and 48 are the Information and Exclamation message box styles.
            mMsg = "Client Card updated" : MsgBox(mMsg, 64)
        Else
            MsgBox(mMsg, 48)
        End If
    End Sub
#End Region

#Region " Buttons for other PCFCLI "
    ''' <summary>
    ''' Disposes this card before opening the other form modally. Returning from that form therefore
    ''' does not come back to this card.
    ''' </summary>
    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        Me.Dispose() : Dim frm As New PCFCLI_Generic_Info : frm.ShowDialog()
    End Sub
    Private Sub btnFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFact.Click
        Me.Dispose() : Dim frm As New PCFFCT_Invoices_de_Cliente : frm.ShowDialog()
    End Sub
    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        Me.Dispose() : Dim frm As New PCFCLI_Current_Account : frm.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Reloads the record through xLoadClientData instead of using the screen fields. It then
        ' runs the calculation routines in a fixed order and prints last, so the printout depends
        ' on every earlier step.
        Call xLoadClientData(mPointerP2) : Call xCalcLetras() : Call xReceivables() : Call xInvoiced() : Call xComprasUltAno() : Call xGuiasPending()
        Call xPendingOrders() : Call xCalcTotais() : Call xPrintFichaCli()
    End Sub
    Private Sub btnTxn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxn.Click
        MsgBox("List of products/services acquired by the Client is not implemented yet")
    End Sub
#End Region

#Region " Screen Button Handlers "
    ''' <summary>
    ''' Escape closes the card. Enter and Down arrow act as Tab, and Up arrow acts as Shift+Tab, so
    ''' the keyboard moves between fields in tab order.
    ''' </summary>
    Private Sub PCFCLI_Ficha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then : Me.Dispose()
        ElseIf (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Down) Then : SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then : SendKeys.Send("+{TAB}")
        End If
    End Sub
    Private Sub btnOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrc.Click
        ' mCallFrom is set to "C" before the dialog opens. Unlike the other navigation buttons,
        ' this card is not disposed and stays open behind the dialog.
        mCallFrom = "C" : Dim frm As New PCFCLI_Orçamentos : frm.ShowDialog()
    End Sub
#End Region

#Region " Map Button "
    Private Sub UltraTabControl1_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles UltraTabControl1.SelectedTabChanged
        ' Focus goes to sNome2 whichever tab was chosen.
        sNome2.Focus()
    End Sub

    ''' <summary>
    ''' Builds a Google Maps query from the address. Spaces become "+" and each present part is
    ''' followed by ",+". For example, "12 Main St", "Lisbon" and "Portugal" give
    ''' q=12+Main+St,+Lisbon,+Portugal. The place name comes from sPtlNm, not sPostal.
    ''' </summary>
    Private Sub btnMapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMapa.Click
        ' Prepare url
        Dim vUrlToNavigate As Object
        Dim vAddr1, vCity, vPostal, vCountry
        Dim sbUrl As New StringBuilder()
        sbUrl.Append("http://maps.google.com/maps?q=")

        If Trim(sAddr1.Text) <> String.Empty Then
            vAddr1 = Trim(sAddr1.Text).Replace(" ", "+")
            sbUrl.Append(vAddr1 + "," & "+")
        End If
        If Trim(sCity.Text) <> String.Empty Then
            vCity = Trim(sCity.Text).Replace(" ", "+")
            sbUrl.Append(vCity + "," & "+")
        End If
        If Trim(sPtlNm.Text) <> String.Empty Then
            vPostal = Trim(sPtlNm.Text).Replace(" ", "+")
            sbUrl.Append(vPostal + "," & "+")
        End If
        ' The country is added without a trailing separator. If it is empty, the URL ends in ",+"
        ' after the last part that was present.
        If Trim(sCountry.Text) <> String.Empty Then
            vCountry = Trim(sCountry.Text).Replace(" ", "+")
            sbUrl.Append(vCountry)
        End If

        vUrlToNavigate = sbUrl.ToString()
        ' Navigate to URL
        WebBrowser1.Navigate(vUrlToNavigate, False)
        ' Application.DoEvents keeps processing window messages so the browser can load. The
        ' handler does not return until the ReadyState reaches Complete.
        Do While WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        Loop
    End Sub
#End Region

#Region " Get Other Tables "
    ''' <summary>
    ''' Each table button opens its maintenance form modally and then reloads the matching lookup
    ''' list, so the edits made there can be picked.
    ''' </summary>
    Private Sub btnMoeda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoeda.Click
        Dim frm As New PCFTAB_Currencies_Table : frm.ShowDialog() : Call xLoadMoedas()
    End Sub
    Private Sub btnType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnType.Click
    End Sub
    Private Sub btnRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegion.Click
        Dim frm As New PCFTAB_Regions : frm.ShowDialog() : Call xLoadRegions()
    End Sub
    Private Sub btnVend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVend.Click
        Dim frm As New PCFTAB_Salesmen : frm.ShowDialog() : Call xLoadVends()
    End Sub
    Private Sub btnDept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDept.Click
        Dim frm As New PCFTAB_Departments : frm.ShowDialog() : Call xLoadDepts()
    End Sub
    Private Sub btnMethods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMethods.Click
        Dim frm As New PCFTAB_Metodos_Pag : frm.ShowDialog() : Call xLoadMethods()
    End Sub
    ''' <summary>
    ''' Fills the type combo with one row per record, in table order. nRow keeps the row index in
    ''' step with AddRow. MaxVisible is set to the record count so every row is shown at once. An
    ''' empty table adds no rows. Rows are appended after any rows the combo already holds.
    ''' </summary>
    Function xLoadCliTypes() As Object
        Call XUSE(fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Type"
        Dim nRecs As Object : Dim nRow As Object
        nRecs = sx_RecCount() : sType.MaxVisible = nRecs : Call sx_GoTop()
        ' sx_Eof is compared with 0 here, so the loop runs while it returns zero.
        nRow = 0 : While sx_Eof() = 0
            sType.AddRow()
            sType.set_ItemText(nRow, 0, sx_GetString("T_CODE"))
            sType.set_ItemText(nRow, 1, sx_GetString("T_NAME"))
            nRow = nRow + 1 : Call sx_Skip(1)
        End While : Call sx_Close()
    End Function
    ''' <summary>
    ''' Fills the department combo the same way, using the A_CODE and A_NAME fields.
    ''' </summary>
    Function xLoadDepts() As Object
        Call XUSE(fPCFDPT, "SHARE") : Call sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Department"
        Dim nRecs As Object : Dim nRow As Object
        nRecs = sx_RecCount() : sDept.MaxVisible = nRecs : Call sx_GoTop()
        nRow = 0 : While sx_Eof() = 0
            sDept.AddRow()
            sDept.set_ItemText(nRow, 0, sx_GetString("A_CODE"))
            sDept.set_ItemText(nRow, 1, sx_GetString("A_NAME"))
            nRow = nRow + 1 : Call sx_Skip(1)
        End While : Call sx_Close()
    End Function
    ''' <summary>
    ''' Fills the method combo the same way, using the C_CODE and C_NAME fields of the fPCFMET
    ''' table.
    ''' </summary>
    Function xLoadMethods() As Object
        Call XUSE(fPCFMET, "SHARE")
        sMethod.AllHeaderCaptions = "Cod;Method"
        Dim nRow As Object : sMethod.MaxVisible = sx_RecCount() : Call sx_GoTop() : nRow = 0
        While sx_Eof() = 0
            sMethod.AddRow()
            sMethod.set_ItemText(nRow, 0, sx_GetString("C_CODE"))
            sMethod.set_ItemText(nRow, 1, sx_GetString("C_NAME"))
            nRow = nRow + 1 : Call sx_Skip(1)
        End While : Call sx_Close()
    End Function
#End Region

End Class
