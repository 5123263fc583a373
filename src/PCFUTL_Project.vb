''' <summary>
''' Sales projection for the rest of the current year, opened by PCFGRA_162_Totais_de_Sales when
''' "Project" is ticked: that form adds MMM3 (months), QQQ3 (quarters) and TTT3 (year) to the
''' current year's totals after this closes. The projection of each month is what was sold in it
''' after the same day one year ago (MMM2) or, on request, the average of that and the same cut two
''' years ago (MMM1), times the growth given. Cancel projects nothing (all zero).
''' </summary>
Public Class PCFUTL_Project

    Private Sub PCFUTL_Project_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Grid1.Columns.Add("Month", "Month")
        Grid1.Columns.Add("Base", "Base")
        Grid1.Columns.Add("Projection", "Projection")
        Grid1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Grid1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Call xCalc()
    End Sub

    ''' <summary>Fills MMM3, QQQ3, TTT3 and the grid from the base and growth chosen.</summary>
    Private Sub xCalc()
        Dim mFactor As Double = 1 + sGrowth.Value / 100
        TTT3 = 0
        For q = 0 To 3
            QQQ3(q) = 0
        Next
        Grid1.Rows.Clear()
        For m = 0 To 11
            Dim mBase As Double = IIf(rbAverage.Checked, (MMM1(m) + MMM2(m)) / 2, MMM2(m))
            MMM3(m) = Math.Round(mBase * mFactor, 2)
            QQQ3(m \ 3) = QQQ3(m \ 3) + MMM3(m)
            TTT3 = TTT3 + MMM3(m)
            Grid1.Rows.Add(MonthName(m + 1), Format(mBase, "#,##0.00"), Format(MMM3(m), "#,##0.00"))
        Next
        lblTotal.Text = "Projected for the rest of the year: " & Format(TTT3, "#,##0.00")
    End Sub

    Private Sub xChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sGrowth.ValueChanged, rbAverage.CheckedChanged
        If Grid1.Columns.Count > 0 Then Call xCalc()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        For m = 0 To 11
            MMM3(m) = 0
        Next
        For q = 0 To 3
            QQQ3(q) = 0
        Next
        TTT3 = 0
        Me.Close()
    End Sub
End Class
