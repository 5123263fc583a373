Imports System.Linq
Imports Apollo.ApolloAPI

''' <summary>
''' Recalculates the products from their movements (xUpdatePro: stock in and out, stock per
''' warehouse, last sale and last purchase) for a range of codes, and shows the monthly sales of
''' those products in the year chosen: quantity and net value of the client lines (A_TYPE "2"),
''' credit notes subtracted.
''' </summary>
Public Class PCFPRO_Recalc

    Private Sub PCFPRO_Recalc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        sYear.Text = Year(Today)
        ' A To value of twelve Z characters gives a high default upper bound.
        sTo.Text = "ZZZZZZZZZZZZ"
    End Sub

    Private Function xInRange(ByVal p As String) As Boolean
        ' Both bounds are compared ordinally in capitals, and Chr(255) after the upper bound lets
        ' codes that begin with it pass: with To "B", "B12" is in range because "1" sorts before
        ' Chr(255), while "C" is not.
        Return String.CompareOrdinal(p, Trim(sFrom.Text).ToUpper()) >= 0 AndAlso String.CompareOrdinal(p, Trim(sTo.Text).ToUpper() & Chr(255)) <= 0
    End Function

    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        Me.Cursor = Cursors.WaitCursor
        Dim mCodes As New List(Of String)
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_SetSoftSeek(True)
        sx_Seek(Trim(sFrom.Text))
        sx_SetSoftSeek(False)
        ' Codes come in index order from the first at or after sFrom, so the first code past the
        ' upper bound ends the walk.
        Do While sx_Eof() = 0
            Dim p As String = Trim(sx_GetString("P_PRODUCT"))
            If Not xInRange(p) Then Exit Do
            mCodes.Add(p)
            sx_Skip(1)
        Loop
        sx_Close()
        For k As Integer = 0 To mCodes.Count - 1
            lInfo.Text = (k + 1) & " / " & mCodes.Count & "  " & mCodes(k)
            ' Refreshing repaints the label while the loop keeps the form busy.
            lInfo.Refresh()
            xUpdatePro("Mod", mCodes(k), "", 0, "", Today)
        Next
        ' Monthly sales of the year, by date order (PCFMOV5).
        Dim mQ(11), mV(11) As Double
        ' The year is padded to four digits to match the first four characters of A_DATE; text
        ' that is not a number gives "0000".
        Dim mYear As String = Format(CInt(xNumP(sYear.Text)), "0000")
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_SetSoftSeek(True)
        sx_Seek(mYear)
        sx_SetSoftSeek(False)
        Do While sx_Eof() = 0 AndAlso Mid(sx_GetString("A_DATE"), 1, 4) = mYear
            If sx_GetString("A_TYPE") = "2" AndAlso xInRange(Trim(sx_GetString("A_PRODUCT"))) Then
                ' Characters five and six of A_DATE are the month, shifted to 0 to 11 to index the
                ' arrays.
                Dim m As Integer = CInt(Mid(sx_GetString("A_DATE"), 5, 2)) - 1
                Dim mSign As Double = IIf(sx_GetString("A_DOC_TP") = "C", -1, 1)
                ' xCalcItem leaves this line's net value in mLiq, which is then added with the
                ' credit-note sign; a credit note of 3 units worth 30 takes 3 and 30 off its
                ' month.
                xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), _
                          sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), "", 1)
                mQ(m) += mSign * sx_GetDouble("A_QUANT")
                mV(m) += mSign * mLiq
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        ' Keeping only row 0 leaves the header row before the twelve months and the total row are
        ' added.
        Grid1.Rows.Count = 1
        For m As Integer = 0 To 11
            Grid1.AddItem(vbTab & StrConv(MonthName(m + 1), VbStrConv.ProperCase) & vbTab & xFmtQ(mQ(m)) & vbTab & Format(mV(m), "###,###,##0.00"))
        Next
        Grid1.AddItem(vbTab & "Total" & vbTab & xFmtQ(mQ.Sum()) & vbTab & Format(mV.Sum(), "###,###,##0.00"))
        lInfo.Text = xLang("Produtos recalculados: ", "Products recalculated: ", "Productos recalculados: ", "???") & mCodes.Count
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
