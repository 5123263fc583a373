' A search dialog that finds one record in one of several indexed tables, either by a typed key or
' by a date, as chosen by the shared values mModulo and mFindInd. Load decides which input box is
' shown, set_prompts and xSetTooltips label it, and Activated puts focus in it. On OK, the table
' for the module is opened shared, an index order is set and a seek is made. On a hit, the record
' number goes into mPointer and the search kind into mSeq (2 for key, 1 for date), and the form is
' disposed so the caller can read them. Cancel, Escape, an unknown module and a failed seek leave
' both values untouched.
Imports Apollo.ApolloAPI

Public Class PCFL84_Pesquisa

    Private Sub PCFL80_Pesquisa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetTooltips()
        set_prompts(mLang)
        ' "Enc", "Orc" and "Num" mean a key search in tbCliEnc, and any other value means a date
        ' search in tbDate; Activated repeats this test, so the two must stay in step.
        If mFindInd = "Enc" Or mFindInd = "Orc" Or mFindInd = "Num" Then
            tbDate.Visible = False
            tbCliEnc.Visible = True
        Else
            tbDate.Visible = True
            tbCliEnc.Visible = False
        End If
        ' The date box is cleared on every load, so a date from an earlier search is never reused.
        tbDate.Text = ""

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Untyped locals; mSeqNum is copied into the shared mSeq only when the seek succeeds.
        Dim mSeqNum, mDate

        ' Every module branch follows the same steps with its own table and index tags: an exact
        ' seek on the trimmed key, or a soft seek on the reordered date, then an end-of-file
        ' check.
        If mModulo = "PCFL80" Then
            XUSE(fPCFECL, "SHARE")
            If mFindInd = "Enc" Then
                sx_SetOrder(sx_TagArea("PCFECL1"))
                sx_Seek(Trim(tbCliEnc.Text))
                mSeqNum = 2
            Else
                sx_SetOrder(sx_TagArea("PCFECL2"))
                ' Soft seek is set for the date lookup only and reset to 0 right after the seek,
                ' so a date with no exact match can still position on a following key and the next
                ' seek is exact again.
                sx_SetSoftSeek(-1)
                mDate = tbDate.Text
                ' Text typed as dd/mm/yyyy is rebuilt as yyyymmdd from characters 7-10, 4-5 and
                ' 1-2, which gives the order the index expects; an empty box gives an empty key.
                mDate = Mid(mDate, 7, 4) + Mid(mDate, 4, 2) + Mid(mDate, 1, 2)
                sx_Seek(mDate)
                sx_SetSoftSeek(0)
                mSeqNum = 1
            End If
            ' A non-zero sx_Eof means the seek found no record; the table is closed before the
            ' message so it is not left open on the early exit.
            If sx_Eof <> 0 Then
                sx_Close()
                MsgBox("does not exist", 48)
                Exit Sub
            Else
                ' The record number is read before sx_Close, while the table is still positioned.
                mPointer = sx_RecNo()
                mSeq = CInt(mSeqNum)
            End If
            sx_Close()
        ElseIf mModulo = "PCFK80" Then
            XUSE(fPCFORC, "SHARE")
            If mFindInd = "Orc" Then
                sx_SetOrder(sx_TagArea("PCFORC1"))
                sx_Seek(Trim(tbCliEnc.Text))
                mSeqNum = 2
            Else
                sx_SetOrder(sx_TagArea("PCFORC3"))
                sx_SetSoftSeek(-1)
                mDate = tbDate.Text
                mDate = Mid(mDate, 7, 4) + Mid(mDate, 4, 2) + Mid(mDate, 1, 2)
                sx_Seek(mDate)
                sx_SetSoftSeek(0)
                mSeqNum = 1
            End If
            If sx_Eof <> 0 Then
                sx_Close()
                MsgBox("does not exist", 48)
                Exit Sub
            Else
                mPointer = sx_RecNo()
                mSeq = CInt(mSeqNum)
            End If
            sx_Close()
        ElseIf mModulo = "PCF180" Then
            XUSE(fPCFFCT, "SHARE")
            If mFindInd = "Num" Then
                sx_SetOrder(sx_TagArea("PCFFCT1"))
                sx_Seek(Trim(tbCliEnc.Text))
                mSeqNum = 2
            Else
                sx_SetOrder(sx_TagArea("PCFFCT3"))
                sx_SetSoftSeek(-1)
                mDate = tbDate.Text
                mDate = Mid(mDate, 7, 4) + Mid(mDate, 4, 2) + Mid(mDate, 1, 2)
                sx_Seek(mDate)
                sx_SetSoftSeek(0)
                mSeqNum = 1
            End If
            If sx_Eof <> 0 Then
                sx_Close()
                MsgBox("does not exist", 48)
                Exit Sub
            Else
                mPointer = sx_RecNo()
                mSeq = CInt(mSeqNum)
            End If
            sx_Close()
        ElseIf mModulo = "PCF580" Then
            XUSE(fPCFREC, "SHARE")
            If mFindInd = "Num" Then
                sx_SetOrder(sx_TagArea("PCFREC4"))
                sx_Seek(Trim(tbCliEnc.Text))
                mSeqNum = 2
            Else
                sx_SetOrder(sx_TagArea("PCFREC5"))
                sx_SetSoftSeek(-1)
                mDate = tbDate.Text
                mDate = Mid(mDate, 7, 4) + Mid(mDate, 4, 2) + Mid(mDate, 1, 2)
                sx_Seek(mDate)
                sx_SetSoftSeek(0)
                mSeqNum = 1
            End If
            If sx_Eof <> 0 Then
                sx_Close()
                MsgBox("does not exist", 48)
                Exit Sub
            Else
                mPointer = sx_RecNo()
                mSeq = CInt(mSeqNum)
            End If
            sx_Close()
        ElseIf mModulo = "PCF280" Then
            XUSE(fPCFENT, "SHARE")
            If mFindInd = "Num" Then
                sx_SetOrder(sx_TagArea("PCFENT6"))
                sx_Seek(Trim(tbCliEnc.Text))
                mSeqNum = 2
            Else
                sx_SetOrder(sx_TagArea("PCFENT3"))
                sx_SetSoftSeek(-1)
                mDate = tbDate.Text
                mDate = Mid(mDate, 7, 4) + Mid(mDate, 4, 2) + Mid(mDate, 1, 2)
                sx_Seek(mDate)
                sx_SetSoftSeek(0)
                mSeqNum = 1
            End If
            If sx_Eof <> 0 Then
                sx_Close()
                MsgBox("does not exist", 48)
                Exit Sub
            Else
                mPointer = sx_RecNo()
                mSeq = CInt(mSeqNum)
            End If
            sx_Close()
        Else
            ' Other modules get only a message, and the form still closes with mPointer and mSeq
            ' unchanged.
            MsgBox("Search by date in " & mModulo & " not implemented yet")
        End If
        ' The caller reads mPointer and mSeq after the dialog is gone.
        Me.Dispose()
    End Sub

    Private Sub PCFL80_Pesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form the same way as Cancel, with no seek.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the heading by module and search kind; PCF280 and PCF580 share the same wording.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)

        Me.Text = "RobotNet - Search"

        If mModulo = "PCFL80" Then
            If mFindInd = "Enc" Then
                Me.UltraLabel1.Text = "Find an Order"
            Else
                Me.UltraLabel1.Text = "Find a Date"
            End If
        ElseIf mModulo = "PCFK80" Then
            If mFindInd = "Orc" Then
                Me.UltraLabel1.Text = "Find a Quotation"
            Else
                Me.UltraLabel1.Text = "Find a Date"
            End If
        ElseIf mModulo = "PCF180" Then
            If mFindInd = "Num" Then
                Me.UltraLabel1.Text = "Find a Document"
            Else
                Me.UltraLabel1.Text = "Find a Date"
            End If
        ElseIf mModulo = "PCF280" Or mModulo = "PCF580" Then
            If mFindInd = "Num" Then
                Me.UltraLabel1.Text = "Find a Document"
            Else
                Me.UltraLabel1.Text = "Find a Date"
            End If
        End If

        Me.btnOK.Text = "OK"
        Me.btnCancel.Text = "Cancel"
    End Function

    Function xSetTooltips()
        Dim mMessage1, mMessage2

        ' The key tooltip wording depends on the module, while the date tooltip is the same for
        ' all.
        If mModulo = "PCFL80" Then
            mMessage1 = "Enter the number of the Order you want to find"
        ElseIf mModulo = "PCFK80" Then
            mMessage1 = "Enter the number of the Quotation you want to find"
        ElseIf mModulo = "PCF180" Then
            mMessage1 = "Enter the number of the Document you want to find"
        ElseIf mModulo = "PCF280" Then
            mMessage1 = "Enter the number of the Document you want to find"
        End If
        mMessage2 = "Enter the date you want to find"

        ToolTip1.SetToolTip(tbCliEnc, mMessage1)
        ToolTip1.SetToolTip(tbDate, mMessage2)
    End Function

    Private Sub PCFL80_Pesquisa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Focus goes to the box that Load made visible.
        If mFindInd = "Enc" Or mFindInd = "Orc" Or mFindInd = "Num" Then
            Me.tbCliEnc.Focus()
        Else
            Me.tbDate.Focus()
        End If
    End Sub

End Class
