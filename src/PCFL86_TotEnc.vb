Imports Apollo.ApolloAPI

''' <summary>
''' Totals of the client orders (PCFECL, E_TOTAL with VAT): pending, late (pending past the delivery
''' date), closed and all, then the pending ones by salesperson and by month of the order date.
''' </summary>
Public Class PCFL86_TotEnc

    Private Sub PCFL86_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "RobotNet - Order Totals"
        chkFix.Visible = False
        btnAction.Text = "Print"
        Dim t As New DataTable("Totals")
        t.Columns.Add("Orders", GetType(String)) : t.Columns.Add("Number", GetType(Integer)) : t.Columns.Add("Value", GetType(Double))
        ' Index 0 is pending, 1 late, 2 closed and 3 all orders; n counts orders and v sums
        ' E_TOTAL.
        Dim n(3) As Integer, v(3) As Double
        Dim mVend As New SortedDictionary(Of String, Double()), mMonth As New SortedDictionary(Of String, Double())
        XUSE(fPCFECL, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Any status other than "C" counts as pending.
            Dim mTot As Double = sx_GetDouble("E_TOTAL"), mPend As Boolean = sx_GetString("E_STATUS") <> "C"
            Dim i As Integer = IIf(mPend, 0, 2)
            n(i) += 1 : v(i) += mTot : n(3) += 1 : v(3) += mTot
            If mPend Then
                Dim dPrev As Date = xx_GetDateString("E_PREVISTA")
                ' An order is late only when its expected date is set (after mNodate) and before
                ' today, so one due today is not late. Late orders stay counted in pending too,
                ' which means Pending plus Closed makes All, not the four rows together.
                If dPrev > mNodate AndAlso dPrev < Today Then n(1) += 1 : v(1) += mTot
                ' The yyyy-MM month key sorts as text in time order, so the SortedDictionary lists
                ' months chronologically and salespersons by code.
                Dim kV As String = "Salesperson " & Trim(sx_GetString("E_VEND")), kM As String = "Month " & Format(xx_GetDateString("E_DATE"), "yyyy-MM")
                ' Each array holds the order count at 0 and the value sum at 1.
                If Not mVend.ContainsKey(kV) Then mVend(kV) = New Double() {0, 0}
                If Not mMonth.ContainsKey(kM) Then mMonth(kM) = New Double() {0, 0}
                mVend(kV)(0) += 1 : mVend(kV)(1) += mTot : mMonth(kM)(0) += 1 : mMonth(kM)(1) += mTot
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Dim mNames() As String = {"Pending", "  of which late", "Closed", "All orders"}
        For i As Integer = 0 To 3 : t.Rows.Add(mNames(i), n(i), Math.Round(v(i), 2)) : Next
        For Each d In New SortedDictionary(Of String, Double())() {mVend, mMonth}
            ' A heading row with empty number and value is added only when the group has entries.
            If d.Count > 0 Then t.Rows.Add("Pending by " & IIf(d Is mVend, "salesperson", "month"), DBNull.Value, DBNull.Value)
            For Each kv In d : t.Rows.Add("  " & kv.Key, CInt(kv.Value(0)), Math.Round(kv.Value(1), 2)) : Next
        Next
        Grid1.DataSource = t
        Grid1.Columns("Value").DefaultCellStyle.Format = "##,###,##0.00"
        Grid1.Columns("Value").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        lblTitle.Text = "Client orders: " & n(3) & ", pending " & Format(v(0), "##,###,##0.00")
    End Sub

    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        mReport = mPath8 & "CR_PCFL86.rpt"
        ' The printed report uses the same test as the loop: only orders whose status is not "C".
        mPrtFilter = "{PCFECL.E_STATUS} <> 'C'"
        mSubRep = ""
        mChangeSeq = False
        mRepName = "Pending orders by salesperson"
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
