' Helpers shared by the receipts (PCF5xx) screens: client combos, report printing, the names of
' the receipt types and undoing a received payment (delete, PCF583, or return note, PCF582).
' Receipt types (R_TYPE of PCFREC, written by CALVALIX510_Cobrança): R cheque or cash, P post-dated
' cheque, L bill of exchange, C credit note, "+" provisional receipt (PCF530).
Imports Apollo.ApolloAPI

Module PCF500_Recebimentos_Common

    ''' <summary>Fills a combo with "code - name" of every client in PCFCLI1 order.</summary>
    Friend Sub rcFillClients(ByVal cbo As ComboBox)
        pcFillTable(cbo, fPCFCLI, "PCFCLI1", "C_CLIENT", "C_NAME")
    End Sub

    ''' <summary>Name of client mCod, Nothing when there is no such client.</summary>
    Friend Function rcClientName(ByVal mCod As String) As String
        If Trim(mCod) = "" Then Return Nothing
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(Trim(mCod))
        Dim n As String = Nothing
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CLIENT")) = Trim(mCod) Then n = Trim(sx_GetString("C_NAME"))
        sx_Close()
        Return n
    End Function

    Friend Function rcTypeName(ByVal mTp As String) As String
        Select Case Trim(mTp)
            Case "R" : Return "Cheque / Cash"
            Case "P" : Return "Post-dated cheque"
            Case "L" : Return "Bill of exchange"
            Case "C" : Return "Credit note"
            Case "+" : Return "Provisional receipt"
            Case Else : Return Trim(mTp)
        End Select
    End Function

    ''' <summary>Opens the report mFile of the reports folder (mPath8) with title mTitle.</summary>
    Friend Sub rcReport(ByVal mFile As String, ByVal mTitle As String)
        mReport = mPath8 & mFile
        mRepName = mTitle
        mPrtFilter = "" : mSubRep = "" : mSubFilter = "" : mSelectedSort = "" : mChangeSeq = False
        If Not IO.File.Exists(mReport) Then MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical) : Exit Sub
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    ''' <summary>Due date of the current PCFFCT record: F_PREV_DT, or invoice date + F_DAYS_PP when blank.</summary>
    Friend Function rcDueDate() As Date
        If Trim(sx_GetString("F_PREV_DT")) <> "" Then Return xx_GetDateString("F_PREV_DT")
        Return DateAdd(DateInterval.Day, sx_GetDouble("F_DAYS_PP"), CDate(xx_GetDateString("F_INV_DT")))
    End Function

    ''' <summary>
    ''' Undoes the received payment at record mRec of PCFREC: each document it paid (PCFRPG lines of
    ''' its number, PCFFCTD = type + number) gets the amount back out of F_RECVD and is open again
    ''' (status B, lines A_STATUS B). mReturn False deletes the payment (receipt, its lines, its
    ''' current account entry, cheque and bill); mReturn True keeps it as returned (R_STATUS "D"),
    ''' posts a debit adjustment (X) of the amount to the current account and marks the cheque and the
    ''' bill as returned/unpaid.
    ''' </summary>
    Friend Function rcUndoReceipt(ByVal mRec As Integer, ByVal mReturn As Boolean, ByVal mDate As Date, ByVal mReason As String) As Boolean
        XUSE(fPCFREC, "SHARE")
        sx_Go(mRec)
        If sx_Eof() <> 0 Then sx_Close() : Return False
        Dim mNum As String = Trim(sx_GetString("R_RECNUM")), mTp As String = sx_GetString("R_TYPE")
        Dim mDoc As String = sx_GetString("R_DOCUM"), mCli As String = sx_GetString("R_CLIENT")
        Dim mVal As Double = sx_GetDouble("R_VALUE"), mModo As String = sx_GetString("R_MODO"), mCamb As Double = sx_GetDouble("R_CAMBIO")
        sx_Close()
        ' The documents paid: lines of the receipt number (a provisional receipt pays none).
        Dim mLines As New List(Of Object())
        If mNum <> "" AndAlso mTp <> "+" Then
            XUSE(fPCFRPG, "SHARE")
            sx_SetOrder(sx_TagArea("PCFRPG1"))
            sx_Seek(mNum)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("R_RECNUM")) = mNum
                mLines.Add(New Object() {sx_RecNo(), sx_GetString("R_DOC_TP"), sx_GetString("R_DOCUM"), sx_GetDouble("R_AMOUNT")})
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        Dim aP = XUSE(fPCFRPG, "RW")
        Dim aM = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        Dim aF = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCTD"))
        For Each l In mLines
            sx_Select(aF)
            sx_Seek(l(1) & l(2))
            If sx_Eof() = 0 Then
                sx_Rlock(sx_RecNo())
                sx_PutDouble("F_RECVD", dxRound(sx_GetDouble("F_RECVD") - l(3), 2))
                ' The receipt number leaves the document's list of receipts.
                Dim mList As New List(Of String)(Split(Trim(sx_GetString("F_RECNUM")), ","))
                mList.RemoveAll(Function(x) Trim(x) = mNum Or Trim(x) = "")
                sx_PutString("F_RECNUM", Join(mList.ToArray(), ","))
                If sx_GetString("F_STATUS") = "C" Then
                    sx_PutString("F_STATUS", "B")
                    sx_PutDateString("F_STAT_DT", Today)
                    sx_Select(aM)
                    sx_Seek("2" & l(2))
                    Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "2" AndAlso sx_GetString("A_NUMBER") = l(2)
                        sx_Rlock(sx_RecNo()) : sx_PutString("A_STATUS", "B")
                        sx_Skip(1)
                    Loop
                End If
            End If
            If Not mReturn Then sx_Select(aP) : sx_Go(l(0)) : sx_Rlock(sx_RecNo()) : sx_Delete()
        Next
        sx_CloseAll()
        ' Current account (a credit note and a provisional receipt posted nothing there).
        If mTp <> "C" AndAlso mTp <> "+" Then
            XUSE(fPCFCUR, "RW")
            If mReturn Then
                sx_AppendBlank()
                sx_PutString("C_CLIENT", mCli) : sx_PutString("C_DOCUM", mDoc) : sx_PutString("C_TYPE", "X")
                sx_PutDateString("C_ENTRY_DT", mDate) : sx_PutDouble("C_VALUE", mVal)
                sx_PutString("C_MODO", mModo) : sx_PutDouble("C_CAMBIO", IIf(mCamb = 0, 1, mCamb))
                sx_PutString("C_REF", "Returned " & mNum) : sx_PutString("C_OBS_1", Left(mReason, 60))
            Else
                sx_SetOrder(sx_TagArea("PCFCUR2"))
                sx_Seek(mTp & mDoc)
                Do While sx_Eof() = 0 AndAlso sx_GetString("C_TYPE") = mTp AndAlso sx_GetString("C_DOCUM") = mDoc
                    If sx_GetString("C_CLIENT") = mCli Then sx_Rlock(sx_RecNo()) : sx_Delete() : Exit Do
                    sx_Skip(1)
                Loop
            End If
            sx_Commit()
            sx_Close()
        End If
        ' The cheque (PCFCBA) and, for a bill, the bill and its book entry (PCFLET, PCFLCL).
        rcScan(fPCFCBA, "C_CHEQUE", "C_PAYEE", mDoc, mCli, mReturn, "C_COMM_1", "Returned " & mDate.ToShortDateString & " " & mReason)
        If mTp = "L" Then
            rcScan(fPCFLET, "L_DOCUM", "L_CLIENT", mDoc, mCli, mReturn, "", "")
            rcScan(fPCFLCL, "L_NUMBER", "L_CLIENT", mDoc, mCli, mReturn, "L_STATUS", "X")
        End If
        XUSE(fPCFREC, "RW")
        sx_Go(mRec)
        sx_Rlock(sx_RecNo())
        If mReturn Then
            sx_PutString("R_STATUS", "D")
            sx_PutDateString("R_UDATE", Today) : sx_PutString("R_UOPER", mOper) : sx_PutString("R_UPROG", "W/582")
        Else
            sx_Delete()
        End If
        sx_Commit()
        sx_Close()
        Return True
    End Function

    ''' <summary>Deletes (or, when mReturn, writes mValue into mMark) the rows of mFile whose mKey field is mDoc and mCliFld is mCli.</summary>
    Private Sub rcScan(ByVal mFile As String, ByVal mKey As String, ByVal mCliFld As String, ByVal mDoc As String, ByVal mCli As String,
                       ByVal mReturn As Boolean, ByVal mMark As String, ByVal mValue As String)
        XUSE(mFile, "RW")
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString(mKey)) = Trim(mDoc) AndAlso Trim(sx_GetString(mCliFld)) = Trim(mCli) Then
                sx_Rlock(sx_RecNo())
                If Not mReturn Then
                    sx_Delete()
                ElseIf mMark <> "" Then
                    sx_PutString(mMark, mValue)
                End If
            End If
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_Close()
    End Sub

End Module
