' Part of a form for choosing a product and a specific roll and filling in a sale line from them.
' Double-clicking a roll row checks its remaining stock, loads the product's prices, tax and
' ecotax, fills the pack and cut codes from the roll, then calls xCalcItem and xCalcDescontos to
' show totals and per-price discount tooltips. Each table is opened with RobotNetX.XUSE and closed
' with sx_Close before the next is opened, and the sx_ calls in between read that table. The other
' handlers keep the pack and cut fields consistent and clear the secondary discounts.
Imports Apollo.ApolloAPI

Partial Public Class PCFL24
    Inherits System.Windows.Forms.Form

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        Dim xStock
        Dim xBobine
        If Grid2.ActiveRow Is Nothing Then Exit Sub
        xBobine = Grid2.ActiveRow.Index
        ' The row's Recno cell gives the record number that sx_Go uses here and again when the
        ' roll details are read below.
        xBobine = Grid2.Rows(xBobine).Cells("Recno").Text
        RobotNetX.XUSE(fPCFBOB, "SHARE")
        sx_Go(xBobine)
        ' xStock is empty before this line, so it becomes the initial quantity minus the cuts,
        ' e.g. 100 - 30 = 70 passes, while 100 - 100 = 0 stops with the message.
        xStock = xStock + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
        sx_Close()
        If xStock <= 0 Then
            MsgBox("ATENÇÃO: Stock igual a zero!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        RobotNetX.XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mSelectedProduct)
        ' A nonzero sx_Eof after the seek means the product was not found, so the table is closed
        ' before returning focus to the product field.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Produto does not exist")
            Call sProduct.Focus()
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        Dim PDESC As String = sx_GetString("P_NAME")
        mPmc = sx_GetDouble("P_EPMC")
        mTaxaIva = sx_GetDouble("P_IVA")
        mUnit = sx_GetDouble("P_VEN1E")
        mUnit2 = sx_GetDouble("P_VEN2E")
        mUnit3 = sx_GetDouble("P_VEN3E")
        mUnit4 = sx_GetDouble("P_VEN4E")
        mUnit5 = sx_GetDouble("P_VEN5E")
        mUnit6 = sx_GetDouble("P_VEN6E")
        Dim mCabo As String = sx_GetString("P_CABO")
        Dim mWarn As String = sx_GetString("P_WARN")
        Dim mUn As String = sx_GetString("P_UN")
        mDesctCd = sx_GetString("P_DESCT_CD")
        mEcovalorUnit = sx_GetDouble("P_ECOVALOR")
        sx_Close()
        RobotNetX.XUSE(fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        sx_Seek(Mid(mProduct, 1, 12))
        ' Every entry for the first 12 characters of the product with a start date earlier than
        ' mEncDt replaces the product's own ecotax, so the value left is that of the last such
        ' entry visited.
        While sx_GetString("E_PRODUCT") = Mid(mProduct, 1, 12) And DTOS(mEncDt) > DTOS(RobotNetX.xx_GetDateString("E_FROM")) And sx_Eof() = 0
            mEcovalorUnit = sx_GetDouble("E_ECOVALOR")
            sx_Skip(1)
        End While
        sx_Close()

        If mEcovalorUnit > 0 Then
            sDesc2.Text = "Ecotax: " & Format(mEcovalorUnit, "###.###") & " Euros/unidade"
        End If

        P1.Text = mUnit
        P2.Text = mUnit2
        P3.Text = mUnit3
        P4.Text = mUnit4
        P5.Text = mUnit5
        P6.Text = mUnit6
        ' Called before mDesct1 to mDesct4 are copied into the discount fields below.
        Call xDescon("C", mcliCode, mProduct)

        sProduct.Text = mProduct
        sDesc1.Text = PDESC
        sUnit.Text = mUnit
        sUn.EditText = mUN
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sCusto.Text = mPmc

        sTaxaIva.editText = mTaxaIva
        ' mLiq uses whatever quantity is still in the field, and only then is the quantity reset
        ' to 1.
        mLiq = sQuant.Text * mUnit
        sQuant.Text = 1
        If mContrib = "500000000" Then sKm.Checked = True

        '------ Bobine details ------------------------------------------------------------
        RobotNetX.XUSE(fPCFBOB, "SHARE")
        '----------------------------------------------------------------------------------
        sx_Go(xBobine)
        mMatricula = sx_GetString("B_BOBINE")
        sDesc2.Text = sx_GetString("B_BOBINE")
        sDesc3.Text = sx_GetString("B_LOCAL")

        ' For this contributor the pack and cut come from the roll code: "PL-" gives PEC/PEC,
        ' "RL-" gives ROL/ROL, and a code such as "14..." gives BOB with cut B14, while an
        ' unlisted two-digit prefix leaves the cut blank. Otherwise B_TYPE B or P decides, and any
        ' other type leaves both fields unchanged.
        If mContrib = "500000000" Then
            If Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-" Then
                sPack.EditText = "PEC"
                sCorte.EditText = "PEC"

            ElseIf Mid(sx_GetString("B_BOBINE"), 1, 3) = "RL-" Then
                sPack.EditText = "ROL"
                sCorte.EditText = "ROL"

            ElseIf Mid(sx_GetString("B_BOBINE"), 1, 1) = "0" Or Mid(sx_GetString("B_BOBINE"), 1, 1) = "1" Then
                sPack.EditText = "BOB"
                Select Case Mid(mMatricula, 1, 2)
                    Case "16"
                        sCorte.EditText = "B16"
                    Case "14"
                        sCorte.EditText = "B14"
                    Case "13"
                        sCorte.EditText = "B13"
                    Case "12"
                        sCorte.EditText = "B12"
                    Case "10"
                        sCorte.EditText = "B10"
                    Case "08"
                        sCorte.EditText = "B08"
                    Case "06"
                        sCorte.EditText = "B06"
                    Case "PL"
                        sCorte.EditText = "PEC"
                    Case "RL"
                        sCorte.EditText = "ROL"
                    Case Else
                        sCorte.EditText = "   "
                End Select
            End If
        Else
            If sx_GetString("B_TYPE") = "B" Then
                sPack.EditText = "BOB"
                sCorte.EditText = "BOB"
            ElseIf sx_GetString("B_TYPE") = "P" Then
                sPack.EditText = "PEC"
                sCorte.EditText = "PEC"
            End If
        End If
        sx_Close()
        '------ Bobine details ------------------------------------------------------------
        Call xCalcItem(sQuant.Text, sUnit.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, Me.mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)
        Dim xNewCLine = mValComIva
        sComDesc.Text = Format(mLiq, "###,##0.00")
        sSemDesc.Text = Format(sQuant.Text * sUnit.Text, "###,##0.00")
        ' Discount is the gross minus the net, and profit is the net minus cost times quantity,
        ' e.g. quantity 1, unit 10, net 8, cost 5 gives a discount of 2.00 and a profit of 3.00.
        sDesconto.Text = Format(sSemDesc.Text - sComDesc.Text, "###,##0.00")
        sLucro.Text = Format(sComDesc.Text - (sCusto.Text * sQuant.Text), "###,##0.00")
        ' mDec of 5 shows the discounted unit price with five decimals, and any other value shows
        ' it with two.
        If mDec = 5 Then sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000") Else sUnitCom.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        xCalcDescontos()

        ' Keeps the product's first price as it was before any editing of the unit field.
        xOriginalUnit = mUnit
        If Trim(mWarn) <> "" Then MsgBox(mWarn)
        Call xUnProtect()
        Refresh()
        Call sQuant.Focus()
    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        Me.Grid1.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Me.Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Me.Grid1.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Me.Grid1.DisplayLayout.Bands(0).Columns("Price2").Width = 70
    End Sub

    Private Sub PCFL24_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        mFilter = ""
        ' The form is disposed while it is closing, so it cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub sDesct1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        ' Changing the first discount resets the other three to zero.
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub

    Private Sub PCFL24_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sProduct.SetFocus()
    End Sub

    ''' <summary>
    ''' Each price's tooltip shows how far the discounted unit price is below it, e.g. unit 8
    ''' against price 10 gives 100 - 80 = 20%, and a price of zero or less shows "0.0".
    ''' </summary>
    Function xCalcDescontos()
        Dim PP1, PP2, PP3, PP4, PP5, PP6
        PP1 = IIf(P1.Text > 0, Round(100 - (sUnitCom.Text * 100 / P1.Text), 2) & "%", "0.0")
        PP2 = IIf(P2.Text > 0, Round(100 - (sUnitCom.Text * 100 / P2.Text), 2) & "%", "0.0")
        PP3 = IIf(P3.Text > 0, Round(100 - (sUnitCom.Text * 100 / P3.Text), 2) & "%", "0.0")
        PP4 = IIf(P4.Text > 0, Round(100 - (sUnitCom.Text * 100 / P4.Text), 2) & "%", "0.0")
        PP5 = IIf(P5.Text > 0, Round(100 - (sUnitCom.Text * 100 / P5.Text), 2) & "%", "0.0")
        PP6 = IIf(P6.Text > 0, Round(100 - (sUnitCom.Text * 100 / P6.Text), 2) & "%", "0.0")
        ToolTip1.SetToolTip(P1, PP1)
        ToolTip1.SetToolTip(P2, PP2)
        ToolTip1.SetToolTip(P3, PP3)
        ToolTip1.SetToolTip(P4, PP4)
        ToolTip1.SetToolTip(P5, PP5)
        ToolTip1.SetToolTip(P6, PP6)
    End Function

    Private Sub sCorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sCorte.Leave
        ' Leaving the cut field sets pack PEC for cut PEC and pack BOB for any cut starting with
        ' B, and leaves the pack unchanged for any other cut.
        If sCorte.EditText = "PEC" Then
            sPack.EditText = "PEC"
        ElseIf Mid(sCorte.EditText, 1, 1) = "B" Then
            sPack.EditText = "BOB"
        End If
    End Sub

    Private Sub sPack_SelChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPack.SelChange
        ' Choosing PEC sets the cut to PEC as well, and any other pack clears the cut.
        If sPack.EditText = "PEC" Then
            sCorte.EditText = "PEC"
        Else
            sCorte.EditText = ""
        End If
        sCorte.Refresh()
    End Sub
End Class
