Imports Apollo.ApolloAPI

''' <summary>
''' Last prices of the product at mPointerP2: its latest sale (A_TYPE "2") and purchase ("1")
''' lines in PCFMOV, newest first, with the client or supplier, the unit price, the first discount
''' and the net unit after all discounts (xCalcItem).
''' </summary>
Public Class PCFPRO_Ultimos_Preços

    ''' <summary>
    ''' Caps the number of rows shown; only lines of the chosen kind count towards it.
    ''' </summary>
    Private Const mMax As Integer = 100

    Private Sub PCFPRO_Ultimos_Preços_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        sKind.Items.AddRange(New Object() {xLang("Vendas", "Sales", "Ventas", "???"), xLang("Compras", "Purchases", "Compras", "???"), xLang("Vendas e compras", "Sales and purchases", "Ventas y compras", "???")})
        ' Setting the index raises SelectedIndexChanged, which draws the first list.
        sKind.SelectedIndex = 0
    End Sub

    Private Sub sKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sKind.SelectedIndexChanged
        Show_Data()
    End Sub

    Private Sub Show_Data()
        Grid1.Rows.Count = 1
        If Not xProLoad() Then Exit Sub
        lHeader.Text = xLang("Produto ", "Product ", "Producto ", "???") & mProduct & " - " & mProdName
        ' Choose is 1-based: Sales gives "2", Purchases "1" and both "12"; a line is kept when its
        ' type occurs in this string.
        Dim mTypes As String = Choose(sKind.SelectedIndex + 1, "2", "1", "12")
        Dim aC = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        Dim aF = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        Dim aM = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        ' The product's lines are in date order: start after its last one and walk back.
        sx_SetSoftSeek(True)
        ' A soft seek on the code padded to 12 followed by "99999999" lands on the first record
        ' past this product's lines, or at end of file.
        sx_Seek(mProduct.PadRight(12) & "99999999")
        sx_SetSoftSeek(False)
        ' At end of file, the product's lines, if it has any, end at the last record; otherwise
        ' one step back reaches its newest line.
        If sx_Eof() Then sx_GoBottom() Else sx_Skip(-1)
        Dim n As Integer = 0
        Do While Not sx_Bof() AndAlso sx_Eof() = 0 AndAlso Trim(sx_GetString("A_PRODUCT")) = mProduct AndAlso n < mMax
            Dim t As String = sx_GetString("A_TYPE")
            ' The blank test is needed because InStr finds an empty string in any text and would
            ' let typeless lines through.
            If Trim(t) <> "" AndAlso InStr(mTypes, t) > 0 Then
                Dim q As Double = sx_GetDouble("A_QUANT"), u As Double = sx_GetDouble("A_UNIT")
                xCalcItem(q, u, sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), _
                          sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), "", 1)
                Dim mLine As String = vbTab & Format(xx_GetDateString("A_DATE"), "d") & vbTab & IIf(t = "1", "C", "V") & sx_GetString("A_DOC_TP") & vbTab & _
                    sx_GetString("A_NUMBER") & vbTab & sx_GetString("A_CLIENT") & vbTab
                Dim mCode As String = sx_GetString("A_CLIENT")
                ' Purchases look up A_CLIENT in the supplier table and sales look it up in the
                ' client table; a missing code shows "???".
                sx_Select(IIf(t = "1", aF, aC))
                sx_Seek(mCode)
                mLine = mLine & IIf(sx_Eof(), "???", sx_GetString(IIf(t = "1", "F_NAME", "C_NAME"))) & vbTab
                ' The movement area must be current again before A_DESCT is read and before the
                ' backward skip.
                sx_Select(aM)
                Grid1.AddItem(mLine & xFmtQ(q) & vbTab & xFmtP(u) & vbTab & Format(sx_GetDouble("A_DESCT"), "0.##") & vbTab & xFmtP(mUnitAfterDiscount))
                n += 1
            End If
            sx_Skip(-1)
        Loop
        ' Closes the client, supplier and movement areas that were opened together above.
        sx_CloseAll()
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
