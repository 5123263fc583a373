' Runs the action named in mFunction against the document selected in Grid1. It takes the record
' number from the last column of the selected row into mPointer1. It then loads that header from
' the FCT file into shared fields: client, number, type, status, invoice date and total. Next it
' branches on mFunction to print, open a form, reopen, close, delete, cancel, recalculate or check
' the digital signature. The forms it opens read those shared fields, so they are set before each
' ShowDialog, and Show_Data refreshes the list only when a branch ends with xErase True.
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every refused or failed action leaves through Exit Function before the final refresh, so
    ''' Show_Data runs only when a branch reaches the end with xErase True.
    ''' </summary>
    Private Function xDecideWhatToDo()
        Dim xErase As Object
        Dim i As Object
        Dim m As Object
        Dim xHash, xHashStr As Object
        ' The grid must be active and the cursor must be on a data row rather than a fixed header
        ' row; with one fixed row, row 0 is rejected and row 1 is the first accepted.
        If mGridActive And Grid1.Row >= Grid1.Rows.Fixed Then
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            ' Turns off the focus rectangle, the highlight and the cursor, leaving the focused
            ' cell marked only by its light yellow background.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
        Else
            Exit Function
        End If

        xErase = False

        'First find last number in FCT file 
        Call XUSE(fPCFFCT, "SHARE")
        ' Bof and Eof both true means the table holds no records; the file is closed before the
        ' message.
        If sx_Bof() And sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Empty file", "Empty file", "Fichero Vacio", "Leerer Datei"), MsgBoxStyle.Exclamation)
            Exit Function
        End If

        ' Positions by record number, not by key; the fields are copied into the shared variables
        ' before the file is closed, and every branch below works from these copies.
        sx_Go(mPointer1)
        mCliCode = sx_GetString("F_CLIENT")
        mNumber = Trim(sx_GetString("F_NUMBER"))
        mType = sx_GetString("F_TYPE")
        mDocTp = mType
        mStatus = sx_GetString("F_STATUS")
        mInvDt = xx_GetDateString("F_INV_DT")
        mTotLiq = sx_GetDouble("F_TOTLIQ")
        sx_Close()

        'decide what to do

        If mFunction = "Print Fact" Then

            ' Numbers starting with "ZZ" are temporary; the Close branch replaces them with a
            ' permanent number.
            If Mid(mNumber, 1, 2) = "ZZ" Then
                MsgBox("Temporary documents cannot be printed", MsgBoxStyle.Exclamation)
                Exit Function
            End If

            'these lines are for future changes... don't erase
            Call xDefineDocName(mType)
            ' Printing is not started here; the panel is shown for the user to choose, and
            ' cbPrintGR is made visible only for type F.
            NicePanel1.Visible = True

            If mType = "F" Then
                cbPrintGR.Visible = True
            End If

        ElseIf mFunction = "Print Barras G" Then

            ' Fills the shared fields that CRPrint is opened with: report file under mPath8, a
            ' selection formula quoting mNumber, and no subreport.
            mReport = mPath8 & "CR_PCFL73G.rpt"
            mPrtFilter = "{pcfmov.A_NUMBER}='" & mNumber & "'"
            mSubRep = ""
            mChangeSeq = False
            mRepName = "labels"

            Me.Cursor = Cursors.WaitCursor
            Dim CRPrint As CRPrint = New CRPrint
            CRPrint.ShowDialog()
            Me.Cursor = Cursors.Default

        ElseIf mFunction = "Print Conteudo" Then
            MsgBox("Not Implemented Yet", MsgBoxStyle.Exclamation)

        ElseIf mFunction = "Print Barras P" Then

            Dim xZebra, xPrinter, xPos As Object
            Dim xWhere, xTable As Object
            Dim xTab As Integer
            xZebra = False
            xPrinter = ""

            ' Takes the first installed printer whose name contains "ZEBRA" in any case; if none
            ' matches, xPrinter ends as the last name tried, but the branch exits below.
            For i = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                xPrinter = Drawing.Printing.PrinterSettings.InstalledPrinters(i)
                If InStr(UCase(xPrinter), "ZEBRA", CompareMethod.Text) > 0 Then
                    MsgBox("Is going to send bar codes to printer " & Str(i) & " = " & xPrinter)
                    xZebra = True
                    Exit For
                End If
            Next

            xWhere = "{pcfmov.A_NUMBER}='" & mNumber & "'"
            If xZebra = False Then
                MsgBox("Zebra printer does not exist")
                Exit Function
            End If

            ' Loads the label report directly and prints it to the Zebra printer found above,
            ' without a dialog.
            Dim oReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            oReport.Load(mPath8 & "CR_PCFL73.rpt")
            oReport.PrintOptions.PrinterName = xPrinter

            xPos = 99
            xPrinter = 0
            ' Repoints each report table: "Tabela1" goes to Logo.mdb in mPath1, names starting
            ' with "T" go to .dbf files in mTempFolder, and all others go to .dbf files in mPath1.
            ' xPrinter is reused here as an integer index.
            For xTab = 0 To oReport.Database.Tables.Count - 1
                xTable = oReport.Database.Tables(xTab).Name
                If xTable = "Tabela1" Then    'logo - it is in a different folder
                    oReport.Database.Tables(xTab).Location = mPath1 & "Logo.mdb"
                ElseIf Mid(xTable, 1, 1) = "T" Then    'temporary tables
                    oReport.Database.Tables(xTab).Location = mTempFolder & xTable & ".dbf"
                    xPos = xTab
                Else
                    oReport.Database.Tables(xTab).Location = mPath1 & xTable & ".dbf"
                    xPrinter = xTab
                End If
            Next
            If xPos = 99 Then
                xPos = xPrinter
            End If
            oReport.RecordSelectionFormula = xWhere
            ' Prints one collated copy of pages 1 to 999, then closes and disposes the report.
            oReport.PrintToPrinter(1, True, 1, 999)
            oReport.Close()
            oReport.Dispose()

        ElseIf mFunction = "Modify" Then
            Dim frmp As PCF183_Modify_NonEssential = New PCF183_Modify_NonEssential
            frmp.ShowDialog()
            xErase = True

        ElseIf mFunction = "Reopen" Then

            ' Status A is open, so only documents in another status can be reopened.
            If mStatus = "A" Then   'Reopen document that was closed
                MsgBox("This document is already open", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            ' Operators with opOperLim "S" may not touch types G, T or $. InStr also returns 1 for
            ' an empty mType, so an empty type is refused too.
            If opOperLim = "S" And InStr("GT$", mType) > 0 Then
                MsgBox("Acess not allowed", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            ' Operators with opMaster "S" skip both checks below. An invoice dated exactly on
            ' mMthClo already counts as inside the closed month.
            If opMaster <> "S" Then
                If mType = "G" And mStatus = "C" Then
                    MsgBox("Shipping Documents status C cannot be reopened", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                If mInvDt <= mMthClo Then
                    MsgBox("Month is closed. Cannot reopen document.", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If
            End If

            ' xErase is set after xReabre without checking a result, so the list is always
            ' reloaded.
            Call xReabre(mNumber)
            xErase = True

        ElseIf mFunction = "Account" Then
            ' Client code 99999999 is the cash sales client and is refused here before any lookup.
            If CStr(mCliCode) = "99999999" Then
                MsgBox("Cash Sales Client has no Current Account", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            If opOperLim = "S" Or mTab5 = "AD" Then
                MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            'save the record number in PCFCLI of the client (to jump to client information screen)
            Call XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(mCliCode)
            ' mPointerP2 receives the PCFCLI record number reached by seeking the client code on
            ' index PCFCLI1, for the client form opened next.
            mPointerP2 = sx_RecNo()
            sx_Close()

            Dim frm As PCFCLI_Current_Account = New PCFCLI_Current_Account
            frm.ShowDialog()

        ElseIf mFunction = "Generic" Then
            If CStr(mCliCode) = "99999999" Then
                MsgBox("Cash Sales Client has no Generic Information screen", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            If opOperLim = "S" Or mTab5 = "AD" Then
                MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            'save the record number in PCFCLI of the client (to jump to client information screen)
            Call XUSE(fPCFCLI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(mCliCode)
            mPointerP2 = sx_RecNo()
            sx_Close()

            ' Uses the same client lookup as the Account branch but opens the generic information
            ' form.
            Dim frm As PCFCLI_Generic_Info = New PCFCLI_Generic_Info
            frm.ShowDialog()

        ElseIf mFunction = "Close" Then
            ' Close applies only to open documents; the operator and closed-month checks mirror
            ' the Reopen branch.
            If mStatus <> "A" Then   'Close Open documents (status A)
                MsgBox("Document is already closed", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            If opOperLim = "S" And InStr("GT$", mType) > 0 Then
                MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)
                Exit Function
            End If

            If opMaster <> "S" Then
                If mInvDt <= mMthClo Then
                    MsgBox("Month is closed. Cannot close document.", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If
            End If

            ' A temporary ZZ number is made permanent only when xFecha returns True. xErase is set
            ' either way, so the list refreshes even after a failed close.
            If xFecha(mNumber) = True Then  'Close will set record in Pcfmov (3) 
                '07/06/2007 recalc is done when field F-CLOSED is set to "C" (triggered by program)
                '04/09/2007 Change R-CLOSED to "C"
                If Mid(mNumber, 1, 2) = "ZZ" Then  'If temporary number, change it to permanent
                    Call xPermNumber()
                End If
            End If
            xErase = True

        ElseIf mFunction = "Delete" Then
            If mStatus <> "A" Then   'Only documents with "A" Status can be deleted
                MsgBox("Only Open documents (Status A) can be deleted" + Chr(13) + Chr(10) + "Documents in other Status must be cancelled (set Status to D)")
                Exit Function
            End If

            ' Seeks key "2" + client + number on index PCFMOV1; Eof after the seek means no
            ' movement lines remain, and only then is the header deleted.
            Call XUSE(fPCFMOV, "SHARE")  'Movements
            sx_SetOrder(sx_TagArea("PCFMOV1"))
            sx_Seek("2" & mCliCode & mNumber)
            If sx_Eof() Then
                m = True
            Else
                m = False
            End If
            sx_Close()
            If m = True Then
                'There are no more movements - delete also header
                Call XUSE(fPCFFCT, "RW")
                ' Reopens FCT read-write, returns to the same record through mPointer1 and locks
                ' it before deleting.
                sx_Go(mPointer1)
                sx_Rlock(sx_RecNo())
                sx_Delete()
                sx_Close()
                xErase = True
            Else
                MsgBox("Delete all document items first", MsgBoxStyle.Critical)
                Exit Function
            End If


        ElseIf mFunction = "Anula" Then
            ' Cancelling needs a permanent number and a status other than A. An invoice of type F
            ' with status C is refused as paid, and the message points to a credit note instead.
            If mStatus = "A" Or Mid(mNumber, 1, 2) = "ZZ" Then
                MsgBox("Cannot cancel a Temporary document or if the document is Open (Status A)", MsgBoxStyle.Critical)
                Exit Function
            End If
            If mDocTp = "F" And mStatus = "C" Then
                MsgBox("Invoice has been paid. Cannot cancel. Issue a Credit Note instead", MsgBoxStyle.Critical)
                Exit Function
            End If

            ' These are the shared inputs and output of the password form. mAutorizado is reset
            ' first, so closing the form without authorization counts as refused.
            mVal1 = 0
            mVal2 = 0
            mMsg = "Cancel a Document" & Chr(13) + Chr(10) + Chr(13) + Chr(10) + "This operation requires authorization." + Chr(13) + Chr(10) + "Please enter the Operator ID and Password of someone that can authorize this operation."
            mAutorizado = False

            Dim frmPassword As PCFSYS_Pede_Password = New PCFSYS_Pede_Password
            frmPassword.ShowDialog()

            If mAutorizado = False Then
                Exit Function
            Else
                ' For shipping documents, walks index PCFMOVB from key "2" + number and counts
                ' lines whose A_FACTNUM is not blank; the loop stops when the type or number
                ' changes or at end of file. For other types i is never assigned, and the check
                ' below does not stop the cancel.
                If mType = "G" Then 'Check if it already has an invoice
                    i = 0
                    Call XUSE(fPCFMOV, "SHARE")
                    sx_SetOrder(sx_TagArea("PCFMOVB"))
                    sx_Seek("2" & mNumber)
                    Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = False
                        If Len(Trim(sx_GetString("A_FACTNUM"))) > 0 Then i = i + 1
                        sx_Skip(1)
                    Loop
                    sx_Close()
                End If
                If i > 0 Then
                    MsgBox("The selected Shipping Document has already originated an invoice - cannot be cancelled", MsgBoxStyle.Critical, mSystemName)
                    Exit Function
                End If

                Dim frmCancel As PCF113_Cancel_Document = New PCF113_Cancel_Document
                frmCancel.ShowDialog()
                xErase = True
            End If

        ElseIf mFunction = "Scanner" Then
            ' Sets mCallFrom to "X" before opening the list; xErase stays False, so the grid is
            ' not reloaded.
            mCallFrom = "X"
            Dim frm As PCFSYS_List_Documents = New PCFSYS_List_Documents
            frm.ShowDialog()
            xErase = False

        ElseIf mFunction = "View Header" Then
            Dim frm As PCF112 = New PCF112
            frm.ShowDialog()
            xErase = True

        ElseIf mFunction = "View Items" Then
            Dim frm As PCF120 = New PCF120
            frm.ShowDialog()
            xErase = True

        ElseIf mFunction = "Recalc" Then
            ' Recalculates first. For non-open documents whose year, taken as text from DTOS, is
            ' above "2010" (e.g. "2011"), compares the stored F_HASH with mHashCode built by
            ' xOpenSSL. A mismatch only warns; the recalculation stands.
            Call xCalcDocCli(mNumber)
            If mStatus <> "A" And Mid(DTOS(mInvDt), 1, 4) > "2010" Then
                mHashCode = ""
                mHashString = ""
                If xOpenSSL() = True Then  'Buil Hash code for Digital Signature
                    Call XUSE(fPCFFCT, "SHARE")
                    sx_Go(mPointer1)
                    xHashStr = Mid(Trim(sx_GetString("F_HASH_STR")), 1, 50)
                    xHash = Trim(sx_GetString("F_HASH"))
                    sx_Close()
                    If xHash <> mHashCode Then
                        MsgBox("Invalid digital signature!" & Chr(13) & Chr(10) & "Original string:" & xHashStr & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Actual string:" & mHashString & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Corrente:" & xHash & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Calculado:" & mHashCode & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Comprimento: " & Str(Len(Trim(mHashCode))))
                    End If
                End If
            End If
            xErase = True
            ' mTotLiq here is the total read from the header before recalculation, added to the
            ' shared mTotIva.
            MsgBox(mNumber & " recalculated!" & Chr(13) & Chr(10) & Trim(Format(mTotLiq + mTotIva, "##,###,##0.00")), MsgBoxStyle.Information)

        ElseIf mFunction = "Notes" Then
            Dim frm As PCFL27_Notas = New PCFL27_Notas
            frm.ShowDialog()
            xErase = False

        ElseIf mFunction = "Payment" Then
            ' Payment is accepted only for type F with status B; every other combination gets the
            ' message and exits.
            If mType = "F" And mStatus = "B" Then
                'Register payment
                Dim frm As PCF140_Register_Payment = New PCF140_Register_Payment
                frm.ShowDialog()
                xErase = False
            Else
                MsgBox("This option can be used only for Open Invoices (Type F, Status A)", MsgBoxStyle.Critical)
                Exit Function
            End If

        ElseIf mFunction = "Copy" Then

            ' Copy is offered only for type F; xErase stays False after the copy form closes.
            If mType = "F" Then
                Dim frm As PCF141_Copy_Doc = New PCF141_Copy_Doc
                frm.ShowDialog()
                xErase = False
            Else
                MsgBox("This option can be used only for Invoices (Type F)", MsgBoxStyle.Critical)
                Exit Function
            End If

        ElseIf mFunction = "Hash" Then
            'Print Digital Signature (Hash code)

            If mStatus = "A" Or Mid(DTOS(mInvDt), 1, 4) < "2011" Then
                MsgBox("Documents before 2011 don't have a digital signature", MsgBoxStyle.Critical)
                Exit Function
            End If

            ' Checks the signature without recalculating. The condition above refuses open
            ' documents and years below "2011". Both signed strings are cut to 50 characters for
            ' display.
            mHashCode = ""
            mHashString = ""
            If xOpenSSL() = True Then  'Buil Hash code for Digital Signature
                Call XUSE(fPCFFCT, "SHARE")
                sx_Go(mPointer1)
                xHash = Trim(sx_GetString("F_HASH"))
                xHashStr = Mid(Trim(sx_GetString("F_HASH_STR")), 1, 50)
                sx_Close()
                If xHash = mHashCode Then
                    MsgBox("Signature OK!" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "String:" & Mid(mHashString, 1, 50) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Current:" & xHash & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Calculated:" & mHashCode & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Length: " & Str(Len(Trim(mHashCode))))
                Else
                    MsgBox("Signature invalid!" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Original string:" & xHashStr & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Actual string:" & Mid(mHashString, 1, 50) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Corrente:" & xHash & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Calculated:" & mHashCode & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Lenght: " & Str(Len(Trim(mHashCode))))
                End If
            Else
                ' xOpenSSL returning False means no hash was built, so nothing is compared.
                MsgBox("Problem in the calculation of the digital signature", MsgBoxStyle.Critical)
            End If

        Else
            ' Any mFunction text not matched above is reported, and nothing is refreshed.
            MsgBox("Internal error: " & mFunction & " not defined")
            Exit Function

        End If

        ' Reloads the grid only after branches that changed data or may have changed it.
        If xErase Then
            Call Show_Data()
        End If

    End Function

End Class
