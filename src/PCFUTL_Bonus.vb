Imports Apollo.ApolloAPI

''' <summary>
''' Bonus management: the bonuses (rappel) suppliers give on purchases. A supplier document line
''' (PCFMOV, A_TYPE "1") keeps the bonus percent agreed in A_BONUS (entered in PCF222/PCF224) and
''' the bonus earned in A_BONUS1 (shown by the product transactions). The screen lists the supplier
''' lines of a period, of one supplier or all; "Set %" writes the percent typed on the lines listed,
''' "Calculate" writes each line's bonus: net value without VAT in base currency times its percent,
''' credit notes negative. The total is shown below the list.
''' </summary>
Public Class PCFUTL_Bonus

    Private Sub PCFUTL_Bonus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each c In New String() {"Supplier", "Doc", "Number", "Line", "Date", "Product", "Description", "Net", "Bonus %", "Bonus", "Rec"}
            Grid1.Columns.Add(c, c)
        Next
        Grid1.Columns("Rec").Visible = False
        sFrom.Value = DateSerial(Today.Year, 1, 1)
        sTo.Value = Today
        xShow()
    End Sub

    ''' <summary>Lists the lines; with mPerc/mCalc it writes the percent or the bonus value first.</summary>
    Private Sub xShow(Optional ByVal mPerc As Object = Nothing, Optional ByVal mCalc As Boolean = False)
        Grid1.Rows.Clear()
        Dim xSup As String = Trim(sSupplier.Text), xTo As String = DTOS(sTo.Value)
        Dim xTotNet, xTotBonus As Double
        XUSE(fPCFMOV, IIf(mPerc Is Nothing And Not mCalc, "SHARE", "RW"))
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_SetSoftSeek(True)
        sx_Seek(DTOS(sFrom.Value))
        sx_SetSoftSeek(False)
        Do While Not sx_Eof() AndAlso sx_GetString("A_DATE") <= xTo
            If sx_GetString("A_TYPE") = "1" And (xSup = "" Or Trim(sx_GetString("A_CLIENT")) = xSup) Then
                Dim xSign As Integer = IIf(sx_GetString("A_DOC_TP") = "C", -1, 1)
                Dim xCambio As Double = sx_GetDouble("A_CAMBIO")
                Dim xNet As Double = xSign * xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"),
                    sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), xCambio)
                If xCambio > 0 Then xNet = Math.Round(xNet * xCambio, 2)
                If mPerc IsNot Nothing Or mCalc Then
                    sx_Rlock(sx_RecNo())
                    If mPerc IsNot Nothing Then sx_PutDouble("A_BONUS", mPerc)
                    If mCalc Then sx_PutDouble("A_BONUS1", Math.Round(xNet * sx_GetDouble("A_BONUS") / 100, 2, MidpointRounding.AwayFromZero))
                    sx_Commit()
                    sx_Unlock(sx_RecNo())
                End If
                Dim xBonus As Double = sx_GetDouble("A_BONUS1")
                xTotNet += xNet : xTotBonus += xBonus
                Grid1.Rows.Add(Trim(sx_GetString("A_CLIENT")), sx_GetString("A_DOC_TP"), Trim(sx_GetString("A_NUMBER")), sx_GetString("A_LINHA"),
                    Format(xx_GetDateString("A_DATE"), "d"), Trim(sx_GetString("A_PRODUCT")), Trim(sx_GetString("A_DESC_1")),
                    Format(xNet, "##,###,##0.00"), Format(sx_GetDouble("A_BONUS"), "0.00"), Format(xBonus, "##,###,##0.00"), sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        lblTotal.Text = Grid1.Rows.Count & " lines   Net: " & Format(xTotNet, "##,###,##0.00") & "   Bonus: " & Format(xTotBonus, "##,###,##0.00")
    End Sub

    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xShow()
    End Sub

    Private Sub btnSetPerc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetPerc.Click
        If Not IsNumeric(sPerc.Text) OrElse CDbl(sPerc.Text) < 0 OrElse CDbl(sPerc.Text) > 100 Then
            MsgBox("Please enter a percentage between 0 and 100", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sSupplier.Text) = "" Then
            If MsgBox("No supplier chosen: set the percentage on the lines of every supplier?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        End If
        xShow(CDbl(sPerc.Text), True)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        xShow(Nothing, True)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub
End Class
