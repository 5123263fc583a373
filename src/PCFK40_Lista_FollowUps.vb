Imports Apollo.ApolloAPI

''' <summary>
''' Follow-ups (PCFFLU) of quotation mPointer1: every contact made with the client about it, newest
''' last. Add, View and Modify open PCFK41_Add_FollowUp with mFunction "Add", "View" or "Modify"
''' and the follow-up's record in mFlupRec; Delete removes one. mFunction is given back to the list
''' as it was.
''' </summary>
Public Class PCFK40_Lista_FollowUps
    ''' <summary>
    ''' Holds the caller's mFunction, read in Load before anything changes it, because xOpen
    ''' overwrites the shared mFunction with "Add", "View" or "Modify" before each dialog.
    ''' </summary>
    Dim mSaveFunction As String

    Private Sub PCFK40_Lista_FollowUps_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mSaveFunction = mFunction
        XUSE(fPCFORC, "SHARE")
        sx_Go(mPointer1)
        mNumber = Trim(sx_GetString("K_ORCAM"))
        mCliCode = sx_GetString("K_CLIENT")
        lTitle.Text = xLang("Follow Ups do Orçamento ", "Follow Ups of quotation ", "Seguimiento de la oferta ", "Suivi du devis ") & mNumber & " - " & Trim(sx_GetString("K_NAME"))
        sx_Close()
        xShowFollowUps()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole table from the file on every call, so it runs again after each dialog and
    ''' delete. The hidden Recno column carries the record number that xChosen returns and Delete
    ''' passes to sx_Go.
    ''' </summary>
    Private Sub xShowFollowUps()
        Dim DT As New DataTable("FollowUps")
        For Each c As String In New String() {"Date", "Hour", "Oper", "Contact", "Phone", "Means", "Result", "Next", "Remarks"}
            DT.Columns.Add(c)
        Next
        DT.Columns.Add("Recno", GetType(Integer))
        XUSE(fPCFFLU, "SHARE")
        ' The quote number goes between single quotes and is compared with the trimmed F_ORCAM,
        ' since Load already trimmed mNumber.
        sx_Query("TRIM(F_ORCAM) == '" & mNumber & "'")
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Read once so the Next column can test it against mNodate.
            Dim mNext As Date = xx_GetDateString("F_SDATE")
            ' The Next column is filled only when F_SEGUE is "S" and a date is set. For example,
            ' F_SEGUE "S" with no date gives an empty cell.
            DT.Rows.Add(CDate(xx_GetDateString("F_DATE")).ToShortDateString, Trim(sx_GetString("F_HOUR")), sx_GetString("F_OPER"),
                Trim(sx_GetString("F_CONTACT")), Trim(sx_GetString("F_TEL")), Trim(sx_GetString("F_MEIO")), Trim(sx_GetString("F_RESULT")),
                IIf(Trim(sx_GetString("F_SEGUE")) = "S" And mNext <> mNodate, mNext.ToShortDateString, ""), Trim(sx_GetString("F_OBS")), sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.DataSource = DT
        Grid1.Columns("Recno").Visible = False
        Grid1.Columns("Remarks").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' Makes the last row current, so it is the one chosen by default. With no rows there is no
        ' current row, which xChosen reports.
        If Grid1.Rows.Count > 0 Then Grid1.CurrentCell = Grid1.Rows(Grid1.Rows.Count - 1).Cells(0)
    End Sub

    ''' <summary>Record of the chosen follow-up, 0 when the list is empty.</summary>
    Private Function xChosen() As Integer
        ' 0 is the "nothing chosen" value, and every caller exits on it.
        If Grid1.CurrentRow Is Nothing Then
            MsgBox(xLang("Não há Follow Ups", "There are no follow-ups", "No hay seguimientos", "???"), MsgBoxStyle.Exclamation, mSystemName)
            Return 0
        End If
        Return CInt(Grid1.CurrentRow.Cells("Recno").Value)
    End Function

    Private Sub xOpen(ByVal mFunc As String)
        ' Add needs no row, so mFlupRec keeps its old value. Only View and Modify read the chosen
        ' record.
        If mFunc <> "Add" Then
            mFlupRec = xChosen()
            If mFlupRec = 0 Then Exit Sub
        End If
        ' Set only after a row is confirmed, so an empty list leaves mFunction untouched.
        mFunction = mFunc
        Dim f As New PCFK41_Add_FollowUp
        f.ShowDialog()
        xShowFollowUps()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        xOpen("Add")
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click, Grid1.DoubleClick
        xOpen("View")
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        xOpen("Modify")
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim mRec As Integer = xChosen()
        If mRec = 0 Then Exit Sub
        ' Any answer but Yes cancels.
        If MsgBox(xLang("Elimina este Follow Up?", "Delete this follow-up?", "Borra este seguimiento?", "???"), MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFFLU, "RW")
        sx_Go(mRec)
        sx_Rlock(mRec)
        sx_Delete()
        ' Committed before the unlock, so the deletion is written while the lock is still held.
        sx_Commit()
        sx_Unlock(mRec)
        sx_Close()
        xShowFollowUps()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFK40_Lista_FollowUps_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Restored here and in Disposed, so closing the window and btnReturn's Dispose both hand
        ' mFunction back.
        mFunction = mSaveFunction
    End Sub

    Private Sub PCFK40_Lista_FollowUps_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        mFunction = mSaveFunction
    End Sub
End Class
