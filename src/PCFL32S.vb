''' <summary>
''' Selection for the list of client orders (CR_PCFL32: PCFECL) by mFunction: "Pending", "All",
''' "Atrazadas" (pending past their delivery date) or "Completas" (closed), within dates and for
''' one client or all. PCFMAP_L33_Itens_Encomendas_Sel lists the order lines the same way.
''' </summary>
Public Class PCFL32S
    Protected mItems As Boolean     ' list the order lines (PCFICL) instead of the orders

    Private Sub PCFL32S_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mWhat As String = Choose(2 + Array.IndexOf(New String() {"Pending", "Atrazadas", "Completas"}, mFunction), "All orders", "Pending orders", "Late orders", "Completed orders")
        lblTitle.Text = mWhat & IIf(mItems, " - items", "")
        sFrom.Value = New Date(Today.Year, 1, 1)
        sTo.Value = Today
    End Sub

    Private Shared Function xDt(ByVal d As Date) As String
        Return "date(" & d.Year & "," & d.Month & "," & d.Day & ")"
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If sTo.Value.Date < sFrom.Value.Date Then MsgBox("Invalid dates", MsgBoxStyle.Exclamation) : Exit Sub
        Dim t As String = IIf(mItems, "{PCFICL.I_", "{PCFECL.E_")
        Dim f As String = t & "DATE} >= " & xDt(sFrom.Value) & " and " & t & "DATE} <= " & xDt(sTo.Value)
        Select Case mFunction
            Case "Pending" : f = f & " and " & t & "STATUS} = 'A'"
            Case "Completas" : f = f & " and " & t & "STATUS} = 'C'"
            Case "Atrazadas" : f = f & " and " & t & "STATUS} = 'A' and " & t & "PREVISTA} < currentdate"
        End Select
        If Trim(sClient.Text) <> "" Then f = f & " and " & t & "CLIENT} = '" & Trim(sClient.Text) & "'"
        mReport = mPath8 & IIf(mItems, "CR_PCFL33S.rpt", "CR_PCFL32.rpt")
        mPrtFilter = f
        mSubRep = ""
        mChangeSeq = False
        mRepName = lblTitle.Text & " " & Format(sFrom.Value, "d") & " - " & Format(sTo.Value, "d")
        Dim c As New CRPrint
        c.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
