Imports Apollo.ApolloAPI

''' <summary>
''' Verifies the client orders: recalculates each order's total (xCalcEncCli), and lists orders
''' without items, pending orders whose items are all delivered, closed orders with items still
''' pending, items of another client than their order's and items whose order does not exist.
''' With "Correct" ticked the status and the items' client are put right.
''' </summary>
Public Class PCFL30_Verify_Orders
    ''' <summary>
    ''' Holds one row per remark and is shown in Grid1. The load handler adds its columns, and each
    ''' Verify clears it first.
    ''' </summary>
    Private mLog As New DataTable("Log")

    Private Sub PCFL30_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "RobotNet - Verify Orders"
        lblTitle.Text = "Verify client orders"
        chkFix.Text = "Correct what is wrong"
        btnAction.Text = "Verify"
        For Each c As String In New String() {"Order", "Client", "Problem", "Action"}
            mLog.Columns.Add(c, GetType(String))
        Next
        Grid1.DataSource = mLog
    End Sub

    ''' <summary>
    ''' Number and client are trimmed. The action column stays empty unless a correction is
    ''' described.
    ''' </summary>
    Private Sub xLog(ByVal mNum As String, ByVal mCli As String, ByVal mWhat As String, Optional ByVal mDone As String = "")
        mLog.Rows.Add(Trim(mNum), Trim(mCli), mWhat, mDone)
    End Sub

    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        Dim mFix As Boolean = chkFix.Checked
        mLog.Clear()
        Me.Cursor = Cursors.WaitCursor
        ' Items by order: number of items, pending ones, client of the first.
        Dim nItems As New Dictionary(Of String, Integer), nPend As New Dictionary(Of String, Integer), mCliOf As New Dictionary(Of String, String)
        ' The first pass reads every item in PCFICL1 order and keys the counts by trimmed order
        ' number. The client kept for each order is that of the first item read.
        XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim k As String = Trim(sx_GetString("I_NUMBER"))
            If Not nItems.ContainsKey(k) Then nItems(k) = 0 : nPend(k) = 0 : mCliOf(k) = sx_GetString("I_CLIENT")
            nItems(k) += 1
            ' An item counts as pending when its status is not C and less than its quantity has
            ' been delivered. For example, 3 of 5 delivered counts, and 5 of 5 does not.
            If sx_GetString("I_STATUS") <> "C" AndAlso sx_GetDouble("I_DELIVERE") < sx_GetDouble("I_QUANT") Then nPend(k) += 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' Headers
        Dim mOrders As New List(Of String()), nRec As Integer = 0
        ' The headers are read into a list, with record number and stored total, and the file is
        ' closed before checking. The checks below reopen PCFECL for writing and open PCFICL
        ' through xSetItemsClient.
        XUSE(fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            mOrders.Add(New String() {Trim(sx_GetString("E_NUMBER")), sx_GetString("E_CLIENT"), sx_GetString("E_STATUS"), CStr(sx_RecNo()), CStr(sx_GetDouble("E_TOTAL"))})
            sx_Skip(1)
        Loop
        sx_Close()
        For Each o As String() In mOrders
            Dim k As String = o(0), mNewSta As String = ""
            If Not nItems.ContainsKey(k) Then
                xLog(k, o(1), "Order without items")
            Else
                ' The two status checks exclude each other, since one needs a status other than C
                ' and the other needs C. mNewSta is C to close and A to reopen.
                If o(2) <> "C" AndAlso nPend(k) = 0 Then xLog(k, o(1), "All items delivered, order still pending", IIf(mFix, "Closed", "")) : mNewSta = "C"
                If o(2) = "C" AndAlso nPend(k) > 0 Then xLog(k, o(1), nPend(k) & " items pending, order closed", IIf(mFix, "Reopened", "")) : mNewSta = "A"
                If Trim(mCliOf(k)) <> Trim(o(1)) Then
                    xLog(k, o(1), "Items of client " & Trim(mCliOf(k)), IIf(mFix, "Items moved to " & Trim(o(1)), ""))
                    If mFix Then xSetItemsClient(k, o(1))
                End If
                ' Removing the key leaves in nItems only the orders that have items but no header,
                ' which the loop after the headers reports.
                nItems.Remove(k)
            End If
            If mFix AndAlso mNewSta <> "" Then
                XUSE(fPCFECL, "RW")
                ' The header is reached by its saved record number and locked only for this one
                ' write.
                sx_Go(CInt(o(3))) : sx_Rlock(sx_RecNo()) : sx_PutString("E_STATUS", mNewSta) : sx_Commit() : sx_Unlock(sx_RecNo())
                sx_Close()
            End If
            ' Every order is recalculated, including those without items. A remark appears only
            ' when the new total differs from the stored one by at least 0.005, so 100.00 against
            ' 100.004 gives none. This does not depend on mFix.
            Dim mTot As Double = xCalcEncCli(k)
            If Math.Abs(mTot - Val(o(4))) >= 0.005 Then xLog(k, o(1), "Total was " & Format(Val(o(4)), "##,##0.00"), "Recalculated: " & Format(mTot, "##,##0.00"))
        Next
        For Each k As String In nItems.Keys
            xLog(k, mCliOf(k), nItems(k) & " items without an order header")
        Next
        Me.Cursor = Cursors.Default
        lblTitle.Text = mOrders.Count & " orders verified, " & mLog.Rows.Count & " remarks"
    End Sub

    ''' <summary>
    ''' Seeks the order's first item in PCFICL1, then rewrites the client of each following item
    ''' with the same number, locking one record at a time.
    ''' </summary>
    Private Sub xSetItemsClient(ByVal mNum As String, ByVal mCli As String)
        XUSE(fPCFICL, "RW")
        sx_SetOrder(sx_TagArea("PCFICL1"))
        sx_Seek(mNum)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNum
            sx_Rlock(sx_RecNo()) : sx_PutString("I_CLIENT", mCli) : sx_Commit() : sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
