Imports Apollo.ApolloAPI

''' <summary>
''' Stock of the product at mPointerP2 by capacity (the pack of its movements and order lines, the
''' reel capacities of PCFTCA): stock movements in and out by the rule of xUpdatePro, open client
''' and supplier order quantities still to deliver, and the virtual stock that leaves.
''' </summary>
Public Class PCFPRO_Capacities

    Private Sub PCFPRO_Capacities_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Show_Data()
    End Sub

    ''' <summary>
    ''' Sums the product's movements and its open order lines into one four-value array per pack,
    ''' then prints one row per pack in key order plus a total row.
    ''' </summary>
    Private Sub Show_Data()
        Grid1.Rows.Count = 1
        If Not xProLoad() Then Exit Sub
        lHeader.Text = xLang("Produto ", "Product ", "Producto ", "???") & mProduct & " - " & mProdName
        ' Per pack: 0 in, 1 out, 2 client orders, 3 supplier orders.
        Dim mPacks As New SortedDictionary(Of String, Double())
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        sx_Seek(mProduct)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("A_PRODUCT")) = mProduct
            Dim t As String = sx_GetString("A_TYPE")
            ' Only stock movements ("S") of types 0 to 3 count; the Trim check matters because
            ' InStr finds an empty string inside "0123".
            If sx_GetString("A_STOCK_TP") = "S" AndAlso Trim(t) <> "" AndAlso InStr("0123", t) > 0 Then
                ' Types 0 and 1 are in and 2 and 3 are out, and a C document reverses that, e.g.
                ' type 2 on a C document counts as in.
                Dim mIn As Boolean = (t = "0" Or t = "1") Xor (sx_GetString("A_DOC_TP") = "C")
                xPack(mPacks, sx_GetString("A_PACK"))(IIf(mIn, 0, 1)) += sx_GetDouble("A_QUANT")
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Dim mFiles() As String = {fPCFICL, fPCFEIT}
        For k As Integer = 0 To 1
            XUSE(mFiles(k), "SHARE")
            sx_SetOrder(sx_TagArea(IIf(k = 0, "PCFICL8", "PCFEIT8")))
            ' Tag 8 of each file leads with the status, so seeking "A" plus the product lands on
            ' the product's open lines; the loop stops once the status or the product changes. k 0
            ' fills the client column (index 2), k 1 the supplier column (index 3), each adding
            ' quantity minus delivered.
            sx_Seek("A" & mProduct)
            Do While sx_Eof() = 0 AndAlso sx_GetString("I_STATUS") = "A" AndAlso Trim(sx_GetString("I_PRODUCT")) = mProduct
                xPack(mPacks, sx_GetString("I_PACK"))(2 + k) += sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE")
                sx_Skip(1)
            Loop
            sx_Close()
        Next
        ' The capacities table names each pack (by its description or its packaging).
        Dim mNames As New Dictionary(Of String, String)
        XUSE(fPCFTCA, "SHARE")
        sx_GoTop()
        ' Each row maps its description to its pack and its pack to its description; the first row
        ' to claim a key keeps it, so a pack key shows whichever of the two it matches.
        Do While sx_Eof() = 0
            Dim d As String = Trim(sx_GetString("T_DESCR")), p As String = Trim(sx_GetString("T_PACK"))
            If d <> "" AndAlso Not mNames.ContainsKey(d) Then mNames(d) = p
            If p <> "" AndAlso Not mNames.ContainsKey(p) Then mNames(p) = d
            sx_Skip(1)
        Loop
        sx_Close()
        Dim mTot(3) As Double
        For Each kv In mPacks
            Dim v() As Double = kv.Value
            For j As Integer = 0 To 3 : mTot(j) += v(j) : Next
            Grid1.AddItem(vbTab & kv.Key & vbTab & If(mNames.ContainsKey(kv.Key), mNames(kv.Key), "") & vbTab & xLine(v))
        Next
        Grid1.AddItem(vbTab & "Total" & vbTab & "" & vbTab & xLine(mTot))
    End Sub

    ''' <summary>
    ''' Trims the key so padded and unpadded packs share one bucket, creates a zeroed array on first
    ''' use and returns the stored array itself, so the caller's += updates the dictionary.
    ''' </summary>
    Private Function xPack(ByVal mPacks As SortedDictionary(Of String, Double()), ByVal mPack As String) As Double()
        mPack = Trim(mPack)
        If Not mPacks.ContainsKey(mPack) Then mPacks(mPack) = New Double(3) {}
        Return mPacks(mPack)
    End Function

    ''' <summary>
    ''' Columns are in, out, stock (in minus out), client orders, supplier orders and virtual stock
    ''' (stock minus client plus supplier). E.g. in 100, out 30, client 20, supplier 50 gives stock
    ''' 70 and virtual 100.
    ''' </summary>
    Private Function xLine(ByVal v() As Double) As String
        Return xFmtQ(v(0)) & vbTab & xFmtQ(v(1)) & vbTab & xFmtQ(v(0) - v(1)) & vbTab & xFmtQ(v(2)) & vbTab & xFmtQ(v(3)) & vbTab & xFmtQ(v(0) - v(1) - v(2) + v(3))
    End Function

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
