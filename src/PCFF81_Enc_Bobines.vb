Imports Apollo.ApolloAPI

''' <summary>
''' Reels for ordering: per product with reels (PCFBOB), the active reels (status "A") and the
''' quantity left on them, the quantity pending on supplier orders and the reels' last supplier;
''' "New order" opens a supplier order for that supplier.
''' </summary>
Public Class PCFF81_Enc_Bobines

    Private Sub PCFF81_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcCols(gridBob, "cPro|Product|110", "nBob|Reels|60", "nQty|Left on reels|100", "nEnc|On order|90", "nMin|Minimum|80", "cFor|Last supplier|90")
        xShow()
    End Sub

    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click
        xShow()
    End Sub

    ''' <summary>
    ''' Two passes over the data. The first pass walks PCFBOB in PCFBOB3 order and collects, for
    ''' each product, the active reel count, the quantity left on those reels and a supplier code.
    ''' The SortedDictionary keeps the products in key order for the grid. The second pass looks up
    ''' each product's pending order quantity and its minimum.
    ''' </summary>
    Private Sub xShow()
        gridBob.Rows.Clear()
        Dim p0 As String = Trim(txtProduct.Text)
        Dim mBob As New SortedDictionary(Of String, Double()), mFor As New Dictionary(Of String, String)
        XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Seek(p0)
        ' The scan starts at the seek position and stops at the first record whose product does
        ' not begin with p0, so only the run of records right after the seek is read.
        Do While sx_Eof() = 0 AndAlso Mid(Trim(sx_GetString("B_PRODUCT")), 1, p0.Length) = p0
            Dim p As String = Trim(sx_GetString("B_PRODUCT"))
            ' A product gets a row even when none of its reels are status "A". That row shows 0
            ' reels and 0 left.
            If Not mBob.ContainsKey(p) Then mBob(p) = New Double() {0, 0}
            If sx_GetString("B_STATUS") = "A" Then
                mBob(p)(0) += 1
                ' Left = initial quantity minus cuts: a 500 reel with 120 cut adds 380.
                mBob(p)(1) += sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES")
            End If
            ' Each non-blank B_FORN overwrites the previous one, so the supplier shown comes from
            ' the last such record read for that product.
            If Trim(sx_GetString("B_FORN")) <> "" Then mFor(p) = Trim(sx_GetString("B_FORN"))
            sx_Skip(1)
        Loop
        sx_Close()
        ' Both tables stay open and are switched with sx_Select, so each product costs two seeks
        ' and no reopening.
        Dim aI = XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        For Each kv In mBob
            Dim e1 As Double = 0
            sx_Select(aI)
            sx_Seek("A" & kv.Key)
            ' Pending is ordered minus delivered, summed over lines that are status "A" for this
            ' product: 100/40 and 50/0 give 110.
            Do While sx_Eof() = 0 AndAlso sx_GetString("I_STATUS") = "A" AndAlso Trim(sx_GetString("I_PRODUCT")) = kv.Key
                e1 += sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE") : sx_Skip(1)
            Loop
            sx_Select(aP)
            sx_Seek(kv.Key)
            ' The minimum is used only when the seek lands on exactly this product. Otherwise it
            ' is 0.
            Dim mMin As Double = IIf(sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = kv.Key, sx_GetDouble("P_STK_MIN"), 0)
            gridBob.Rows.Add(kv.Key, kv.Value(0), kv.Value(1), e1, mMin, If(mFor.ContainsKey(kv.Key), mFor(kv.Key), ""))
        Next
        sx_CloseAll()
    End Sub

    Private Sub btnOrder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOrder.Click
        ' mForCode and mCallFrom are shared values. They are set before the new-order dialog and
        ' reset afterwards. The code is blank when no row is selected.
        mForCode = If(gridBob.CurrentRow Is Nothing, "", CStr(gridBob.CurrentRow.Cells("cFor").Value))
        mCallFrom = "BOB"
        Dim f As New PCFF11_Nova_Encomenda
        f.ShowDialog()
        mCallFrom = ""
        ' The grid is read again after the dialog closes.
        xShow()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
