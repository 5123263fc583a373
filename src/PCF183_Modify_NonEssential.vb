' Edits the non-financial fields of one document header, the fPCFFCT record at mPointer1, and can
' also give the document a new number. The Load handler fills the status, salesperson, class and
' department pick lists, then xLoadDocumentData copies the header, its notes and its payment
' receipts into the controls. Save writes the header fields, copies several of them onto the
' document's movement lines, and, when the number was changed, re-keys each related table that is
' searched by the old number mNumber before renumbering the header itself. Next and Prev move
' mPointer1 through the order chosen by mSeq and reload the screen.
Imports Apollo.ApolloAPI

Public Class PCF183_Modify_NonEssential
    ''' <summary>
    ''' Backs Grid1 with one row per payment receipt; xLoadDocumentData clears and refills it for
    ''' each document shown.
    ''' </summary>
    Dim xTable2 As New DataTable("Payments")
    ''' <summary>
    ''' Status as read at load time; Save compares it with the chosen status to decide what the log
    ''' entry says.
    ''' </summary>
    Dim mStatusOriginal As String
    ''' <summary>
    ''' Number as typed on screen. It equals mNumber after each load and differs only if the user
    ''' edits sNumber, and every renumbering branch in Save tests mNumber &lt;&gt; X_NUM.
    ''' </summary>
    Dim X_NUM As String
    Private Sub PCF183_Modify_NonEssential_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The record number is the primary key of the payment table: two receipts of the same
        ' date are two rows.
        xTable2.Columns.Add("Date")
        xTable2.Columns.Add("Receipt")
        xTable2.Columns.Add("Value")
        xTable2.Columns.Add("Moeda")
        xTable2.Columns.Add("Cambio")
        xTable2.Columns.Add("ValueGBP")
        Dim xCol1 = xTable2.Columns.Add("Recno")
        Dim x1(0) As DataColumn
        x1(0) = xCol1
        xTable2.PrimaryKey = x1


        ' The status can only be set to B or C; xLoadDocumentData decides whether the box is
        ' enabled at all.
        sStatus.AllHeaderCaptions = "Status"
        sStatus.MaxVisible = 2
        sStatus.AddRow()
        sStatus.ItemText(0, 0) = "B"
        sStatus.AddRow()
        sStatus.ItemText(1, 0) = "C"

        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        Dim x3, x4
        ' The list height is sized from the record count before the rows are read, so all
        ' salespeople are visible.
        x3 = sx_RecCount()
        sVend.MaxVisible = x3
        sx_GoTop()
        x4 = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(x4, 0) = sx_GetString("A_CODE")
            sVend.ItemText(x4, 1) = sx_GetString("A_NAME")
            x4 = x4 + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFXPP, "SHARE")
        ' The filter keeps only the class entries of the shared table, and the count below is
        ' taken with the filter already applied.
        sx_SetFilter("C_GRUPO = 'C'")
        sx_GoTop()
        sClass.AllHeaderCaptions = "Cod;Classe"
        x3 = sx_RecCount()
        sClass.MaxVisible = x3
        sx_GoTop()
        x4 = 0
        Do While sx_Eof() = 0
            sClass.AddRow()
            sClass.ItemText(x4, 0) = sx_GetString("C_CLASSE")
            sClass.ItemText(x4, 1) = sx_GetString("C_DESCR")
            x4 = x4 + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFDPT, "SHARE")
        sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Department"
        x3 = sx_RecCount()
        sDept.MaxVisible = x3
        sx_GoTop()
        x4 = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(x4, 0) = sx_GetString("A_CODE")
            sDept.ItemText(x4, 1) = sx_GetString("A_NAME")
            x4 = x4 + 1
            sx_Skip(1)
        Loop
        sx_Close()


        Dim x2
        x2 = "This option allows modification of of some of the document data that does not affect the value of the document (nonfinacial data)." & vbNewLine & vbNewLine & "For more substantial changes, Reopen the document, make your changes and then Close the document again."
        Label2.Text = x2


        ' The pick lists are filled before the document is read, so the codes placed in their
        ' EditText match listed rows.
        xLoadDocumentData()
        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Closing with Return discards any edits, since nothing is written outside btnSave_Click.
        Me.Dispose()
    End Sub
    Function xLoadDocumentData()

        Dim x1, x2

        If Trim(x2) <> "" Then
            MsgBox(x2, 64)
        End If

        ' mPointer1 is a physical record number, so sx_Go reaches the same document whatever index
        ' order is active.
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        mCliCode = sx_GetString("F_CLIENT")
        mCliName = Trim(sx_GetString("F_NAME"))
        mNumber = sx_GetString("F_NUMBER")
        sNumber.Text = mNumber
        ' Starting X_NUM equal to mNumber means a save with an untouched number field skips every
        ' renumbering step.
        X_NUM = mNumber

        ' An empty stored date shows xNodate instead of a formatted date.
        sDate.Text = IIf(Trim(sx_GetString("F_INV_DT")) = "", xNodate, xx_GetDateString("F_INV_DT"))
        x1 = sDate.Text
        mStatus = sx_GetString("F_STATUS")
        sStatus.EditText = mStatus
        ' Kept apart from mStatus so the log can show the old and new status after saving.
        mStatusOriginal = mStatus

        mType = sx_GetString("F_TYPE")
        sVend.EditText = sx_GetString("F_VEND")
        sClass.EditText = sx_GetString("F_CLASS")
        sGroup.Text = sx_GetString("F_GROUP")
        sDept.EditText = sx_GetString("F_DEPT")
        sRegion.Text = sx_GetString("F_REGION")
        sRef.Text = Trim(sx_GetString("F_REF"))
        sLocal.EditText = sx_GetString("F_LOCAL")
        sObs1.Text = Trim(sx_GetString("F_COMM_1"))
        sObs2.Text = sx_GetString("F_COMM_2")
        sObs3.Text = Trim(sx_GetString("F_COMM_3"))
        sTransp.Text = Trim(sx_GetString("F_TRANSP"))
        sLocCarg.Text = Trim(sx_GetString("F_CARG"))
        sCargDt.Text = xx_GetDateString("F_CARG_DT")
        sCargHr.Text = sx_GetString("F_CARG_HR")
        sLocDecarg.Text = Trim(sx_GetString("F_DCARG"))
        sDcargDt.Text = xx_GetDateString("F_DCARG_DT")
        sDCargHr.Text = sx_GetString("F_DCARG_HR")

        ' Only "S" selects the first option; any other stored value, including blank, selects the
        ' second, and a later save writes it back as "N".
        If sx_GetString("F_STOCK_TP") = "S" Then
            sStocks.CheckedIndex = 0
        Else
            sStocks.CheckedIndex = 1
        End If
        x2 = sx_GetString("F_STOCK_TP")
        sRecvdDt.Text = IIf(Trim(sx_GetString("F_RECVD_DT")) = "", xNodate, xx_GetDateString("F_RECVD_DT"))
        ' The amount is shown with group separators and two decimals, for example 1234.5 as
        ' "1,234.50".
        sRecvd.Text = Format(sx_GetDouble("F_RECVD"), "###,###,##0.00")

        sRecNum.Text = sx_GetString("F_RECNUM")

        sx_Close()

        xGetNotes("F", mNumber)
        sNotes.Text = mNotesText
        ' Stored trimmed, so Save treats notes that differ only in outer spaces as unchanged.
        mOrigNotes = Trim(mNotesText)

        ' Clearing first keeps receipts of the previously shown document out of the grid when Next
        ' or Prev reloads.
        xTable2.Clear()

        XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG4"))
        sx_SetDeleted(-1)
        sx_Seek(mNumber)
        ' The seek positions on the first receipt of this document, and the loop stops at the
        ' first record carrying another document number or at end of file.
        Do While sx_GetString("R_DOCUM") = mNumber And sx_Eof() = 0

            Dim xRows1 = xTable2.NewRow
            xRows1("Date") = xx_GetDateString("R_DATE")
            xRows1("Receipt") = sx_GetString("R_RECNUM")
            xRows1("Value") = Format(sx_GetDouble("R_AMOUNT"), "###,###,##0.00")
            xRows1("Moeda") = sx_GetString("R_MOEDA")
            xRows1("Cambio") = Format(sx_GetDouble("R_CAMBIO"), "##0.000")
            ' The converted value is amount times rate, for example 100 at a rate of 1.150 gives
            ' "115.00".
            xRows1("ValueGBP") = Format(sx_GetDouble("R_AMOUNT") * sx_GetDouble("R_CAMBIO"), "###,###,##0.00")
            xRows1("Recno") = sx_RecNo
            xTable2.Rows.Add(xRows1)
            sx_Skip(1)
        Loop
        sx_Close()

        Grid1.DataSource = xTable2

        xDefineDocName(mType)

        ' The status is editable only for document types F, G, T, D or C whose current status is B
        ' or C. Because InStr returns 1 for an empty search string, an empty type or status also
        ' passes this test.
        If InStr("FGTDC", mType) > 0 And InStr("BC", mStatus) > 0 Then
            sStatus.Enabled = True

        Else
            sStatus.Enabled = False
        End If
        Return Nothing
    End Function
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Button style 4 gives Yes and No buttons, and 6 is the Yes answer; with No the code goes
        ' straight to closing the form.
        If MsgBox("Are you sure you want to save the changes?", 4) = 6 Then
            mMsg = ""
            If Len(Trim(sNumber.Text)) <> 8 Then
                MsgBox("Document Number must be 8 characters", 64)
                Exit Sub
            End If
            If Len(Trim(sNotes.Text)) > 120 Then
                MsgBox("Maximum lenght of the remarks on this screen is 120 characters", 64)
            End If

            X_NUM = sNumber.Text

            ' The header is rewritten under a record lock, and commit and unlock follow before the
            ' table is closed, so later steps can reopen the same table.
            XUSE(fPCFFCT, "RW")
            sx_Go(mPointer1)
            sx_Rlock(sx_RecNo)
            sx_PutDateString("F_DATE", sDate.Text)
            sx_PutString("F_VEND", sVend.EditText)
            sx_PutString("F_CLASS", sClass.EditText)
            sx_PutString("F_GROUP", sGroup.Text)
            sx_PutString("F_DEPT", sDept.EditText)
            sx_PutString("F_REGION", sRegion.Text)
            sx_PutString("F_REF", sRef.Text)
            sx_PutString("F_LOCAL", sLocal.EditText)

            sx_PutString("F_COMM_1", sObs1.Text)
            sx_PutString("F_COMM_2", sObs2.Text)
            sx_PutString("F_COMM_3", sObs3.Text)

            sx_PutString("F_TRANSP", sTransp.Text)
            sx_PutString("F_CARG", sLocCarg.Text)
            sx_PutDateString("F_CARG_DT", sCargDt.Text)
            sx_PutString("F_CARG_HR", sCargHr.Text)
            sx_PutString("F_DCARG", sLocDecarg.Text)
            sx_PutDateString("F_DCARG_DT", sDcargDt.Text)
            sx_PutString("F_DCARG_HR", sDCargHr.Text)

            Dim x1, x2
            ' The two-option control maps back to the stored codes, first option "S" and second
            ' "N".
            If sStocks.CheckedIndex = 0 Then
                x1 = "S"
            Else
                x1 = "N"
            End If

            x2 = sStatus.EditText

            sx_PutString("F_STOCK_TP", x1)
            sx_PutString("F_STATUS", x2)

            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Close()

            ' The notes, receipt lines and serial numbers kept under the old number move to the new
            ' one, as xPermNumber moves them.
            If mNumber <> X_NUM Then
                ' Notes are keyed by "F" plus the number and serial numbers by "2" plus the
                ' number, while receipt lines use the bare number.
                xRenumber(fPCFMEM, "PCFMEM1", "F" & mNumber, "A_CHAVE", X_NUM)
                xRenumber(fPCFRPG, "PCFRPG4", mNumber, "R_DOCUM", X_NUM)
                xRenumber(PCF123_Serial_Numbers.fPCFSER(), "PCFSER2", "2" & mNumber, "S_NUMBER", X_NUM)
            End If

            ' Notes are saved under the new number, when they differ from the stored text or the
            ' number changes, so that they follow a renumbered document.
            If mOrigNotes <> Trim(sNotes.Text) Or mNumber <> X_NUM Then
                xSaveNotes("F", X_NUM, Trim(sNotes.Text))
            End If


            ' Movement lines of type "2" for this document take the new date, stock type, status
            ' and classification. Their key fields are not changed here, so a plain skip walks
            ' them in index order.
            XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOV2"))
            sx_Seek("2" & mNumber)
            Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And Not sx_Eof()
                sx_Rlock(sx_RecNo)
                sx_PutDateString("A_DATE", sDate.Text)
                sx_PutString("A_STOCK_TP", x1)
                sx_PutString("A_STATUS", x2)
                sx_PutString("A_VEND", sVend.EditText)
                sx_PutString("A_GROUP", sGroup.Text)
                sx_PutString("A_CLASS", sClass.EditText)
                sx_PutString("A_DEPT", sDept.EditText)
                sx_PutString("A_REGION", sRegion.Text)
                sx_Commit()
                sx_Unlock(sx_RecNo)
                sx_Skip(1)
            Loop
            sx_CloseAll()

            ' Only for document type "$" with a changed number, the first matching PCF999 record
            ' takes the new number and date.
            If mType = "$" And mNumber <> X_NUM Then
                XUSE(fPCF999, "RW")
                sx_SetOrder(sx_TagArea("PCF9992"))
                sx_Seek(mNumber)

                If sx_Eof = 0 Then
                    sx_Rlock(sx_RecNo)
                    sx_PutString("C_NUMBER", X_NUM)
                    sx_PutDateString("C_DATE", sDate.Text)
                End If
                sx_Close()
            End If

            ' Renumbering of the other tables starts here. mNumber keeps the old number and is the
            ' search key in every related table, while X_NUM holds the number typed on screen.
            If mNumber <> X_NUM Then
                XUSE(fPCFMOV, "RW")
                sx_SetOrder(sx_TagArea("PCFMOV2"))
                sx_Seek("2" & mNumber)
                ' Each pass writes a new number to the record just found, which takes it off the
                ' old key, so the loop seeks the old key again instead of skipping. It ends only
                ' when the seek leaves the table at end of file.
                Do While sx_Eof() = 0
                    sx_Rlock(sx_RecNo)
                    sx_PutString("A_NUMBER", X_NUM)
                    sx_PutDateString("A_DATE", sDate.Text)
                    sx_PutDateString("A_DATE_DOC", sDate.Text)

                    sx_Seek("2" & mNumber)
                Loop
                sx_Close()
            End If

            ' Types F, C, D and P keep one entry in PCFCUR keyed by type plus number, and only the
            ' first match is renumbered.
            If InStr("FCDP", mType) > 0 And mNumber <> X_NUM Then

                XUSE(fPCFCUR, "RW")
                sx_SetOrder(sx_TagArea("PCFCUR2"))
                sx_Seek(mType & mNumber)
                If sx_Eof() = 0 Then
                    sx_Rlock(sx_RecNo)
                    sx_PutString("C_DOCUM", X_NUM)
                    sx_PutDateString("C_ENTRY_DT", sDate.Text)
                End If
                sx_Close()
            End If

            If mNumber <> X_NUM Then

                XUSE(fPCFICL, "RW")
                sx_SetOrder(sx_TagArea("PCFICLD"))
                sx_Seek(mNumber)
                ' Same re-seek pattern as the movement lines: each record found under the old
                ' number gets the new document number and date.
                Do While sx_Eof() = 0
                    sx_Rlock(sx_RecNo)
                    sx_PutString("I_DOC", X_NUM)
                    sx_PutDateString("I_DOC_DT", sDate.Text)

                    sx_Seek(mNumber)
                Loop
                sx_Close()

            End If

            If mNumber <> X_NUM Then

                XUSE(fPCFCOR, "RW")
                sx_SetOrder(sx_TagArea("PCFCOR3"))
                sx_Seek(mNumber)
                ' Only the number field is rewritten here, again re-seeking the old number until
                ' none remains.
                Do While sx_Eof() = 0
                    sx_Rlock(sx_RecNo)
                    sx_PutString("C_ENCNUM", X_NUM)
                    sx_Seek(mNumber)
                Loop
                sx_Close()
            End If

            XUSE(fPCFMOV, "RW")
            sx_SetOrder(sx_TagArea("PCFMOVJ"))
            sx_Seek(mNumber)
            Do While sx_Eof() = 0 And mNumber <> X_NUM   ' unchanged number: the lines invoiced here keep it (the same key was found again for ever)
                sx_Rlock(sx_RecNo)
                sx_PutString("A_FACTNUM", X_NUM)
                sx_Seek(mNumber)
            Loop
            sx_Close()


            ' The header is renumbered last because every earlier step finds related records by
            ' the old number, which is still in mNumber. F_TEMPNUM keeps that old number on the
            ' header.
            XUSE(fPCFFCT, "RW")
            sx_Go(mPointer1)
            sx_Rlock(sx_RecNo)
            sx_PutString("F_NUMBER", X_NUM)
            sx_PutDateString("F_INV_DT", sDate.Text)
            sx_PutString("F_TEMPNUM", mNumber)

            ' mInvDt is read back from the record just written, so it holds the date as stored
            ' rather than the raw screen text.
            mInvDt = xx_GetDateString("F_INV_DT")
            sx_Close()

            ' This warning comes after every table has already been rewritten, so it informs the
            ' user and does not ask.
            If mNumber <> X_NUM Then
                MsgBox("WARNING: It is going to change document number  " & mNumber & "  into  " & X_NUM)
            End If
            ' Entries are logged under the old number; a status change is recorded as, for
            ' example, "STAT: B -> C", and any other save as "OTHER ".
            If mStatusOriginal <> x2 Then
                xLog("UPDATE", "NONFINANCIAL", mNumber, mCliCode, "", "", "STAT: " + mStatusOriginal + " -> " + x2)
            Else
                xLog("UPDATE", "NONFINANCIAL", mNumber, mCliCode, "", "", "OTHER ")
            End If
        End If

        ' The form is closed whether or not the save was confirmed, but stays open on a refused number.
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the delivery-address list with the current client's locations. It needs mCliCode,
    ''' which xLoadDocumentData sets. The table is opened exclusively and reindexed before the seek,
    ''' and the list height is set from the number of rows actually added.
    ''' </summary>
    Function xLoadEndereços()
        sLocal.AllHeaderCaptions = "Cod;Local"
        XUSE(fPCFALT, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Reindex()
        sx_Seek(mCliCode)
        Dim x2, x4
        x4 = 0
        ' Reading stops at the first address of another client or at end of file.
        Do While sx_GetString("A_CLIENT") = mCliCode And sx_Eof() = 0
            sLocal.AddRow()
            sLocal.ItemText(x4, 0) = sx_GetString("A_LOCAL")
            sLocal.ItemText(x4, 1) = sx_GetString("A_ADDR_1")
            x4 = x4 + 1
            sx_Skip(1)
        Loop

        sx_Close()
        sLocal.MaxVisible = x4
        Return x2

    End Function

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(fPCFFCT, "SHARE")
        ' mSeq picks the index that defines next and previous, with 1 for PCFFCT3, 2 for PCFFCT1
        ' and 3 for PCFFCT2. Any other value leaves the table's current order in effect.
        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        sx_Go(mPointer1)
        sx_Skip(1)

        ' At end of file mPointer1 is left unchanged, so the current document stays on screen.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("End of File", 64)
            Exit Sub
        End If

        mPointer1 = sx_RecNo
        sx_Close()

        xLoadDocumentData()

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFFCT, "SHARE")
        Select Case mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select

        sx_Go(mPointer1)
        sx_Skip(-1)

        ' At the beginning of file the pointer and screen stay on the current document.
        If sx_Bof() <> 0 Then
            sx_Close()
            MsgBox("Beginning of File", 64)
            Exit Sub
        End If

        mPointer1 = sx_RecNo
        sx_Close()

        xLoadDocumentData()

    End Sub


    Private Sub btnVend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVend.Click
        Dim X As New PCFTAB_Salesmen
        X.ShowDialog()

        ' The salesperson list is refilled after the maintenance dialog closes, so codes added or
        ' changed there can be picked.
        xLoadVends()

    End Sub

    Private Sub btnDept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDept.Click
        Dim X As New PCFTAB_Departments
        X.ShowDialog()

        ' The department list is refilled after its maintenance dialog closes.
        xLoadDepts()

    End Sub
    ''' <summary>
    ''' Repeats the salesperson fill done at load time. It returns x2, which is never assigned, so
    ''' the result is Nothing.
    ''' </summary>
    Function xLoadVends()
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        Dim x3, x2
        x3 = sx_RecCount()
        sVend.MaxVisible = x3
        sx_GoTop()
        Dim x4
        x4 = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(x4, 0) = sx_GetString("A_CODE")
            sVend.ItemText(x4, 1) = sx_GetString("A_NAME")
            x4 = x4 + 1
            sx_Skip(1)
        Loop
        sx_Close()
        Return x2

    End Function
    ''' <summary>
    ''' Repeats the department fill done at load time and returns Nothing, because x2 is never
    ''' assigned.
    ''' </summary>
    Function xLoadDepts()

        XUSE(fPCFDPT, "SHARE")
        sx_GoTop()
        sDept.AllHeaderCaptions = "Cod;Department"
        Dim x3, x2
        x3 = sx_RecCount()
        sDept.MaxVisible = x3
        sx_GoTop()
        Dim x4
        x4 = 0
        Do While sx_Eof() = 0
            sDept.AddRow()
            sDept.ItemText(x4, 0) = sx_GetString("A_CODE")
            sDept.ItemText(x4, 1) = sx_GetString("A_NAME")
            x4 = x4 + 1
            sx_Skip(1)
        Loop
        sx_Close()
        Return x2
    End Function

    Private Sub btnClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClass.Click

    End Sub
End Class
