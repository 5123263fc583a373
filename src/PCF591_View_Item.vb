' Displays one invoice or credit note record from a temporary table and lets the user step to the
' previous or next record. The current record is identified by the shared record number mPointer1.
' The navigation handlers open the table, pick an index by mSeq, move one record, store the new
' record number in mPointer1 and close the table before reloading the display. Each routine opens
' and closes the table itself, so nothing stays open between calls. The client button looks up the
' client code saved during loading and opens an account dialog.
Imports Apollo.ApolloAPI

Public Class PCF591_View_Item

    Dim w_file As String
    Private Sub PCF591_View_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is set before the first load because every other routine opens the table
        ' through w_file.
        w_file = mTempFolder & "T0000REC"
        xLoadItemData()
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        XUSE(w_file, "SHARE")
        ' An mSeq outside 1 to 3 selects no index here, so the skip follows whatever order the
        ' table opened with.
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx1"))
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx3"))
        End Select
        ' Moving to the shown record and then skipping back one gives its predecessor in the
        ' chosen index order. At the beginning of the file mPointer1 is left unchanged, so the
        ' same record stays on screen.
        sx_Go(mPointer1)
        sx_Skip(-1)
        If sx_Bof() Then
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()

        xLoadItemData()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        XUSE(w_file, "SHARE")
        Select Case mSeq
            Case 1 : sx_SetOrder(sx_TagArea("TmpCdx1"))
            Case 2 : sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3 : sx_SetOrder(sx_TagArea("TmpCdx3"))
        End Select
        sx_Go(mPointer1)
        ' The same as the previous-record step, but moving forward. At the end of the file
        ' mPointer1 is left unchanged.
        sx_Skip(1)
        If sx_Eof() Then
            MsgBox("End of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        End If
        mPointer1 = sx_RecNo()
        sx_Close()

        xLoadItemData()
    End Sub

    Function xLoadItemData()
        XUSE(w_file, "SHARE")
        Dim w_outst As Object
        sx_Go(mPointer1)

        ' An "F" type shows as Invoice and a "C" type as Credit Note. Any other code is shown
        ' after "???".
        If sx_GetString("TYPE") = "F" Then
            sTipo.Text = "Invoice"
        ElseIf sx_GetString("Type") = "C" Then
            sTipo.Text = "Credit Note"
        Else
            sTipo.Text = "???" & sx_GetString("TYPE")
        End If
        ' Outstanding is the value converted at RATE minus RECVD converted at RATE. For example, VALUE
        ' 100, RATE 1.2 and RECVD 50 give 60.
        w_outst = sx_GetDouble("VALUE") * sx_GetDouble("RATE") - sx_GetDouble("RECVD") * sx_GetDouble("RATE")
        sNumber.Text = sx_GetString("NUMBER")
        sCliCode.Text = sx_GetString("CLIENT")
        mCliCode = sx_GetString("CLIENT")
        sCliName.Text = sx_GetString("NAME")
        sDate.Text = xx_GetDateString("DATE")
        sPrazo.Text = sx_GetDouble("PER")
        sVend.EditText = sx_GetString("SALESM")
        sSched.Text = xx_GetDateString("SCHED")
        sValor.Text = sx_GetDouble("VALUE")
        sMoeda.Text = sx_GetString("CURRENCY")
        sCambio.Text = sx_GetDouble("RATE")
        sValueGBP.Text = sx_GetDouble("VALUE") * sx_GetDouble("RATE")
        sRecvd.Text = sx_GetDouble("RECVD") * sx_GetDouble("RATE")
        sOutstanding.Text = w_outst
        sRecibo.Text = sx_GetString("REC_NUM")
        sRecDt.Text = xx_GetDateString("RECVD_DT")
        ' Days overdue is today minus (DATE plus PER days). For example, PER 30 viewed 40 days
        ' after DATE shows 10. A negative value means the item is not yet due.
        Dim w_PerVL As Integer = sx_GetDouble("PER")
        Dim w_DateVL As Date = xx_GetDateString("DATE")
        Dim l_TotalDate As Date
        l_TotalDate = DateAdd(DateInterval.Day, w_PerVL, w_DateVL)
        sAtrazo.Text = DateDiff(DateInterval.Day, l_TotalDate, Today)

        ' The receipt fields and their labels show only when the outstanding amount is not exactly
        ' zero.
        If w_outst = 0 Then
            sRecvd.Visible = False
            sRecibo.Visible = False
            sRecDt.Visible = False
            Label6.Visible = False
            Label10.Visible = False
            Label11.Visible = False
        Else
            sRecvd.Visible = True
            sRecibo.Visible = True
            sRecDt.Visible = True
            Label6.Visible = True
            Label10.Visible = True
            Label11.Visible = True
        End If

        sx_Close()

    End Function

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        ' Seeks mCliCode, which xLoadItemData set. On a match, the record number goes into
        ' mPointerP2 and the table is closed before the dialog opens modally.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Eof = False Then
            mPointerP2 = sx_RecNo()
            sx_Close()
            Dim w_Account As New PCFCLI_Current_Account
            w_Account.ShowDialog()
            Exit Sub
        End If
        sx_Close()
        MsgBox("Error: Client Not Found " & mCliCode, MsgBoxStyle.Critical)
    End Sub
End Class
