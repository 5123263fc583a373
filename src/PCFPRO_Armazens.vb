Imports Apollo.ApolloAPI

''' <summary>
''' Stock of the product at mPointerP2 in each warehouse. The warehouses of PCFARM, in file order,
''' own the product's columns A, B, C...: P_INIT_x the initial stock (A to H), P_QUAN_x the sum of
''' the movements (A to J) that xUpdatePro keeps; Recalculate sums the movements again.
''' </summary>
Public Class PCFPRO_Armazens

    Private Sub PCFPRO_Armazens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Show_Data()
    End Sub

    Private Sub Show_Data()
        Grid1.Rows.Count = 1
        If Not xProLoad() Then Exit Sub
        lHeader.Text = xLang("Produto ", "Product ", "Producto ", "???") & mProduct & " - " & mProdName
        Dim mArm As New List(Of String())
        XUSE(fPCFARM, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0 AndAlso mArm.Count < 10
            mArm.Add(New String() {Trim(sx_GetString("A_CODE")), Trim(sx_GetString("A_NAME"))})
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFPRO, "SHARE")
        sx_Go(mPointerP2)
        Dim mTotI, mTotQ As Double
        For k As Integer = 0 To mArm.Count - 1
            Dim c As String = Chr(65 + k)
            Dim mIni As Double = IIf(k < 8, sx_GetDouble("P_INIT_" & c), 0)
            Dim mQua As Double = sx_GetDouble("P_QUAN_" & c)
            mTotI += mIni : mTotQ += mQua
            Grid1.AddItem(vbTab & mArm(k)(0) & vbTab & mArm(k)(1) & vbTab & xFmtQ(mIni) & vbTab & xFmtQ(mQua) & vbTab & xFmtQ(mIni + mQua))
        Next
        ' The product's own totals: what is not in any warehouse column shows as the difference.
        Dim mStkIni As Double = sx_GetDouble("P_STK_INI"), mStkQua As Double = sx_GetDouble("P_STK_QUA")
        sx_Close()
        Grid1.AddItem(vbTab & "" & vbTab & xLang("Total do produto", "Product total", "Total del producto", "???") & vbTab & xFmtQ(mStkIni) & vbTab & xFmtQ(mStkQua) & vbTab & xFmtQ(mStkIni + mStkQua))
        If Math.Abs((mStkIni + mStkQua) - (mTotI + mTotQ)) > 0.0005 Then
            Grid1.AddItem(vbTab & "" & vbTab & xLang("Sem armazém", "No warehouse", "Sin almacén", "???") & vbTab & xFmtQ(mStkIni - mTotI) & vbTab & xFmtQ(mStkQua - mTotQ) & vbTab & xFmtQ(mStkIni + mStkQua - mTotI - mTotQ))
        End If
    End Sub

    Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
        Me.Cursor = Cursors.WaitCursor
        xUpdatePro("Mod", mProduct, "", 0, "", Today)
        Me.Cursor = Cursors.Default
        Show_Data()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If xProSkip(1) Then Show_Data()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If xProSkip(-1) Then Show_Data()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
