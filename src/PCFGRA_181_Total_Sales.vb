Imports Apollo.ApolloAPI
Imports Dundas.Charting.WinControl

''' <summary>
''' Sales graph type 2 (list of client documents, "T" or the Sales button): net sales without VAT
''' of each month of the year chosen beside those of the year before, from the client documents
''' (invoices, debit notes, cash sales; credit notes subtract; cancelled ones left out), in base
''' currency. The monthly figures also go to Mes1 (year) and Mes2 (year before).
''' </summary>
Public Class PCFGRA_181_Total_Sales

    Private Sub PCFGRA_181_Total_Sales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sYear.Value = Today.Year
        Chart1.ChartAreas.Add(New ChartArea With {.Name = "Default"})
        Chart1.Titles.Add("0").Text = mCompany
        xShow()
    End Sub

    Private Sub xShow()
        Dim y As Integer = sYear.Value
        For m = 0 To 11 : Mes1(m) = 0 : Mes2(m) = 0 : Next
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        sx_SetSoftSeek(True)
        sx_Seek((y - 1) & "0101")
        sx_SetSoftSeek(False)
        Do While Not sx_Eof() AndAlso sx_GetString("F_INV_DT") <= y & "1231"
            Dim t As String = sx_GetString("F_TYPE")
            If InStr("FCD$", t) > 0 AndAlso t <> "" AndAlso sx_GetString("F_STATUS") <> "D" Then
                Dim d As Date = xx_GetDateString("F_INV_DT"), c As Double = sx_GetDouble("F_CAMBIO")
                Dim v As Double = (sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA")) * IIf(c > 0, c, 1) * IIf(t = "C", -1, 1)
                If d.Year = y Then Mes1(d.Month - 1) += v Else Mes2(d.Month - 1) += v
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Chart1.Series.Clear()
        Dim s2 As Series = Chart1.Series.Add(CStr(y - 1)), s1 As Series = Chart1.Series.Add(CStr(y))
        Dim t1, t2 As Double
        For m = 0 To 11
            Dim xMes As String = MonthName(m + 1, True)
            s2.Points.AddXY(xMes, Math.Round(Mes2(m), 2)) : s1.Points.AddXY(xMes, Math.Round(Mes1(m), 2))
            t1 += Mes1(m) : t2 += Mes2(m)
        Next
        If Chart1.Titles.Count > 1 Then Chart1.Titles.RemoveAt(1)
        Chart1.Titles.Add("1").Text = "Sales " & (y - 1) & " and " & y
        lblTot.Text = "Total " & y & ": " & Format(t1, "##,###,##0.00") & "     Total " & (y - 1) & ": " & Format(t2, "##,###,##0.00") &
            IIf(t2 <> 0, "     Change: " & Format((t1 - t2) / Math.Abs(t2) * 100, "0.0") & "%", "")
    End Sub

    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xShow()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub
End Class
