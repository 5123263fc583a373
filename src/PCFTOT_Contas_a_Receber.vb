Imports Apollo.ApolloAPI

''' <summary>
''' Receivables totals: the open documents (PCFFCT status B; invoices, debit notes and credit notes,
''' which subtract) of one client or all, at their balance in base currency (total - received, times
''' F_CAMBIO), by age of their due date (F_PREV_DT, or invoice date + F_DAYS_PP); then the post-dated
''' cheques still to deposit (PCFREC type P) and the bills not yet due (PCFLCL status A to D).
''' </summary>
Public Class PCFTOT_Contas_a_Receber

    ''' <summary>
    ''' Labels for the six age buckets, indexed by the k that xCalcula computes: 0 for documents not
    ''' yet due, then one bucket per 30 days, with 5 taking everything past 120 days.
    ''' </summary>
    Private ReadOnly mAges() As String = {"Not yet due", "1 to 30 days", "31 to 60 days", "61 to 90 days", "91 to 120 days", "Over 120 days"}

    ''' <summary>
    ''' The empty entry inserted at the top lets the user pick no client, and xCalcula runs once
    ''' here so the grid is filled when the screen opens.
    ''' </summary>
    Private Sub PCFTOT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rcFillClients(cboClient)
        cboClient.Items.Insert(0, "")
        pcCols(gridTot, "cAge|Age|150", "nQtd|Docs|50", "nFac|Invoices|110", "nDeb|Debit notes|110", "nCre|Credit notes|110", "nSal|Balance|120")
        xCalcula()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xCalcula()
    End Sub

    Private Function F(ByVal v As Double) As String
        Return Format(v, "###,###,##0.00")
    End Function

    ''' <summary>
    ''' q(k) counts documents per age bucket and v(k, t) sums their balances per bucket and type (0
    ''' invoices, 1 debit notes, 2 credit notes); mPdc and mLet collect the cheques and the bills,
    ''' and each of the three tables is opened, read and closed before the next.
    ''' </summary>
    Private Sub xCalcula()
        Me.Cursor = Cursors.WaitCursor
        Dim mCli As String = pcCode(cboClient.Text)
        Dim q(5) As Integer, v(5, 2) As Double, mPdc As Double, mLet As Double
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCTA"))
        ' Each pass seeks status B plus one type letter on PCFFCTA (F_STATUS+F_TYPE) and reads
        ' until either field changes, so t is both the letter taken from "FDC" and the column of
        ' v.
        For t = 0 To 2
            Dim mTp As String = Mid("FDC", t + 1, 1)
            sx_Seek("B" & mTp)
            Do While sx_Eof() = 0 AndAlso sx_GetString("F_STATUS") = "B" AndAlso sx_GetString("F_TYPE") = mTp
                ' An empty mCli takes every client; otherwise the stored client code is compared
                ' after trimming.
                If mCli = "" OrElse Trim(sx_GetString("F_CLIENT")) = mCli Then
                    Dim c As Double = sx_GetDouble("F_CAMBIO")
                    ' A rate of zero or less counts as 1. Example: total 1000, received 400 and
                    ' F_CAMBIO 1.1 give 660 in base currency.
                    Dim s As Double = (sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")) * IIf(c > 0, c, 1)
                    ' Rounding to cents drops documents that are settled apart from floating-point
                    ' residue.
                    If Math.Round(s, 2) <> 0 Then
                        Dim d As Long = DateDiff(DateInterval.Day, rcDueDate(), Today)
                        ' d is the number of days past due. Example: 0 or less gives 0, 30 gives
                        ' ceil(1) = 1, 31 gives 2, 121 gives ceil(4.03) = 5, and anything larger
                        ' is capped at 5.
                        Dim k As Integer = IIf(d <= 0, 0, Math.Min(5, CInt(Math.Ceiling(d / 30))))
                        ' Credit notes are summed here as positive amounts and are subtracted only
                        ' when the rows are written.
                        q(k) += 1 : v(k, t) += s
                    End If
                End If
                sx_Skip(1)
            Loop
        Next
        sx_Close()
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC6"))
        ' PCFREC6 keys on R_TYPE+DTOS(R_ENTRY_DT), so seeking "P" reaches the first type P record
        ' and the loop ends at the next type; a cheque counts when its status is not D, its due
        ' date is today or later and the client matches.
        sx_Seek("P")
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_TYPE") = "P"
            If sx_GetString("R_STATUS") <> "D" AndAlso CDate(xx_GetDateString("R_VENC_DT")) >= Today AndAlso (mCli = "" OrElse Trim(sx_GetString("R_CLIENT")) = mCli) Then mPdc += sx_GetDouble("R_VALUE")
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFLCL, "SHARE")
        ' PCFLCL is read from top to bottom with no tag set, so every bill is tested.
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim st As String = sx_GetString("L_STATUS"), c As Double = sx_GetDouble("L_CAMBIO")
            ' The Trim test is needed because InStr returns 1 for an empty search string, which
            ' would let a blank status pass as one of A to D.
            If Trim(st) <> "" AndAlso InStr("ABCD", st) > 0 AndAlso CDate(xx_GetDateString("L_VENC_DT")) >= Today AndAlso (mCli = "" OrElse Trim(sx_GetString("L_CLIENT")) = mCli) Then
                mLet += sx_GetDouble("L_VALUE") * IIf(c > 0, c, 1)
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' Clearing first makes each recalculation replace the rows instead of adding to them.
        gridTot.Rows.Clear()
        Dim tq As Integer, tf, td, tc As Double
        For k = 0 To 5
            ' The balance column is invoices plus debit notes minus credit notes.
            gridTot.Rows.Add(mAges(k), q(k), F(v(k, 0)), F(v(k, 1)), F(v(k, 2)), F(v(k, 0) + v(k, 1) - v(k, 2)))
            tq += q(k) : tf += v(k, 0) : td += v(k, 1) : tc += v(k, 2)
        Next
        gridTot.Rows.Add("Total receivable", tq, F(tf), F(td), F(tc), F(tf + td - tc))
        ' Past due is the total less bucket 0: tq - q(0) documents, and the total balance less the
        ' not-yet-due balance.
        gridTot.Rows.Add("Past due", tq - q(0), "", "", "", F(tf + td - tc - (v(0, 0) + v(0, 1) - v(0, 2))))
        gridTot.Rows.Add("Post-dated cheques", "", "", "", "", F(mPdc))
        gridTot.Rows.Add("Bills not yet due", "", "", "", "", F(mLet))
        gridTot.Rows.Add("Total with cheques and bills", "", "", "", "", F(tf + td - tc + mPdc + mLet))
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
