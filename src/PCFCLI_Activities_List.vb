Imports Apollo.ApolloAPI

''' <summary>
''' CRM activities (PCFMKT) of the client (mCallFrom "C", PCFCLI) or supplier ("F", PCFFOR) at
''' record mPointerP2: New adds one for it, Modify opens the selected one, Completed closes it.
''' </summary>
Public Class PCFCLI_Activities_List

    ''' <summary>
    ''' xCode and xName are set once in Load, then used by the query in xShow, the header and the
    ''' client preset passed to a new activity.
    ''' </summary>
    Private xCode, xName As String

    Private Sub PCFCLI_Activities_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' mCallFrom "F" takes zFornCode and zFornName after xcForFromPointer; any other value
        ' takes the client fields after xcCliFromPointer.
        If mCallFrom = "F" Then
            xcForFromPointer() : xCode = zFornCode : xName = zFornName
        Else
            xcCliFromPointer() : xCode = zCliCode : xName = zCliName
        End If
        lHeader.Text = "Activities of " & IIf(mCallFrom = "F", "supplier ", "client ") & Trim(xCode) & " - " & Trim(xName)
        xShow()
    End Sub

    Private Sub xShow()
        Dim dt As DataTable = xcTable("NUMBER;DATE;TYPE;SUBJECT;CONTACT;STATUS;FOLLOW_UP;VEND;CAMPAIGN")
        XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))
        ' Quotes are dropped from the code so it cannot end the literal; activities are matched on
        ' K_CLIENT for suppliers as well as clients.
        sx_Query("K_CLIENT = '" & Replace(xCode, "'", "") & "'")
        sx_GoTop()
        Do While sx_Eof() = False
            ' Each row ends with sx_RecNo() after the named columns; the buttons below pass
            ' xcRec(Grid1) to sx_Go as that record number.
            dt.Rows.Add(sx_GetString("K_NUMBER"), xcDate("K_DATE"), sx_GetString("K_TYPE_ACT"), Trim(sx_GetString("K_ASSUNTO1")),
                        Trim(sx_GetString("K_CONTACT")), sx_GetString("K_STATUS"), xcDate("K_FOLLOW"), sx_GetString("K_VEND"),
                        sx_GetString("K_CAMPAIGN"), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xcShow(Grid1, dt)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' The activity form reads mSubFunction "A" as an add and preselects type mActivType; the
        ' list is reloaded after it closes, to show what it added.
        mSubFunction = "A" : mActivType = "NOT"
        Dim f As New PCFCLI_CRM_Activity_Tipo1
        f.mPresetCode = xCode : f.mPresetName = xName
        f.ShowDialog()
        xShow()
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        If xcRec(Grid1) = 0 Then Exit Sub
        ' mSubFunction "M" makes the activity form load and rewrite the record at mActivRec
        ' instead of appending one.
        mSubFunction = "M" : mActivRec = xcRec(Grid1)
        Dim f As New PCFCLI_CRM_Activity_Tipo1
        f.ShowDialog()
        xShow()
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        btnModify.PerformClick()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Dim r As Integer = xcRec(Grid1)
        If r = 0 Then Exit Sub
        ' Completing writes status "C", today as K_STAT_DT and mOper, without asking; the record
        ' is locked before the writes and unlocked after the commit.
        XUSE(fPCFMKT, "RW")
        sx_Go(r) : sx_Rlock(r)
        sx_PutString("K_STATUS", "C") : sx_PutDateString("K_STAT_DT", Today) : sx_PutString("K_OPER", mOper)
        sx_Commit() : sx_Unlock(r) : sx_Close()
        xShow()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
