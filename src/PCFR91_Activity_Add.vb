' Reserves the next activity number when the form loads by advancing the counter in the
' configuration table, then fills the type grid from the activity type table; saving appends an
' activity record with that number, and cancelling steps the counter back by one.
Imports Apollo.ApolloAPI

Public Class PCFR91_Activity_Add

    Private Sub PCFR21_Activities_Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//  Numeração automática.
        '//
        Dim mNumb, Work_Num, x, fACTTYPE As Object
        Dim Novo_Num As Boolean = True

        ' Each pass writes the advanced counter back before checking it, so numbers already
        ' present in the activity table are skipped until a free one is found.
        Do While Novo_Num
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            '//
            '//  Soma mais um ao último código de obra devolvido.
            '//
            mNumb = sx_GetString("R_ACTNUM")
            x = CInt(Mid(mNumb, 4, 5))
            ' Keeps the three-character prefix and zero-pads the incremented five-digit part: with
            ' x = 42, 100001 + x is 100043, and characters 2 to 6 give 00043.
            Work_Num = Mid(mNumb, 1, 3) & Mid(100001 + x, 2, 5)
            sx_PutString("R_ACTNUM", Work_Num)
            sx_Close()
            XUSE(fPCFACT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFACT1"))
            sx_Seek(Work_Num)
            ' Eof after the seek means no activity holds this number, so it is kept for saving.
            If sx_Eof() <> 0 Then
                mNumber = Work_Num
                sx_Close()
                Novo_Num = False
            Else
                sx_Close()
            End If
        Loop

        '// Activity type
        '//
        XUSE(fACTTYPE, "SHARE")
        sType.AllHeaderCaptions = "Cod" + ";" + "Type de Activity"
        sType.MaxVisible = sx_RecCount()
        sx_GoTop()
        x = 0
        While sx_Eof() = 0

            sType.AddRow()
            sType.ItemText(x, 0) = sx_GetString("T_CODE")
            sType.ItemText(x, 1) = sx_GetString("T_NAME")
            x += 1
            sx_Skip(1)
        End While
        sx_Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '//  Numeração automática.
        '//
        Dim mNumb, Work_Num, x As Object

        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        '//
        '//  Subtrai um ao último código de obra devolvido.
        '//
        mNumb = sx_GetString("R_ACTNUM")
        x = CInt(Mid(mNumb, 4, 5))
        ' Subtracting 2 from 100001 + x undoes the load's increment: with x = 43 this gives
        ' 100042, stored as 00042.
        Work_Num = Mid(mNumb, 1, 3) & Mid((100001 + x) - 2, 2, 5)
        '//
        sx_PutString("R_ACTNUM", Work_Num)
        sx_Close()
        Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        XUSE(fPCFACT, "RW")
        sx_AppendBlank()
        ' The new record stays locked while its fields are filled and committed, and is unlocked
        ' afterwards.
        sx_Rlock(sx_RecNo())
        sx_PutString("O_NUMBER", mNumber)
        sx_PutString("O_CLIENT", mCliCode)
        sx_PutString("O_CLI_NM", Trim(sCompany.Text))
        sx_PutString("O_PROCESS", mProcess)
        sx_PutString("O_TYPE", sType.EditText)
        sx_PutDateString("O_DATE", sDate.Text)
        sx_PutString("O_STATUS", "A")
        sx_PutDateString("O_STAT_DT", CStr(Today))
        sx_PutString("O_DESCR", Trim(Me.sDescr.Text))
        mOrcRec = sx_RecNo()
        sx_Commit()
        sx_Unlock(sx_RecNo())
        mPointer1 = sx_RecNo()
        sx_Close()

        Dispose()
    End Sub
End Class
