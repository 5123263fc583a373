Imports Apollo.ApolloAPI

''' <summary>
''' List of bills of material: each bill of PCFEDP in a code range and of the type chosen, with its
''' lines (PCFEDI1) and their totals; with Current prices the unit and cost come from the products'
''' prices now (xDecidePreco with the company's bases) instead of those stored in the lines.
''' Written to T0000EST for CR_PCFEST.rpt, grouped by bill.
''' </summary>
Public Class PCFMAP_Lista_de_Estruturas

    ''' <summary>
    ''' Lists bills of material with their lines. Loading the form sets the title, sets the end of
    ''' the code range to twelve Z's and offers the types All, Standard and X. Printing creates the
    ''' work table and opens products, bill lines and bill headers. It soft-seeks the headers from
    ''' the start code, and for each header in range and of the chosen type writes one row per line,
    ''' repriced from the products when Current prices is ticked. The rows are committed, the line
    ''' count is shown and xPrintMap prints the map.
    ''' </summary>
    Private Sub PCFMAP_Lista_de_Estruturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sMapName.Text = xLang("Lista de Estruturas", "List of Bill of Materials", "Lista de Estructuras", "???")
        ' Twelve Z's fill the 12-character code width as the default top of the range.
        sTo.Text = "ZZZZZZZZZZZZ"
        sTipo.Items.AddRange(New Object() {xLang("Todas", "All", "Todas", "???"), xLang("Normais", "Standard", "Normales", "???"), "X"})
        sTipo.SelectedIndex = 0
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim w_file As String = mTempFolder & "T0000EST"
        xCreateTable(w_file, "ESTRUCT,C,12,0;EST_NAME,C,35,0;DATA,D,8,0;TIPO,C,1,0;GRUPO,C,3,0;COMM1,C,60,0;PRODUCT,C,12,0;" & _
                     "NAME,C,35,0;MO,C,1,0;QUANT,N,12,3;UNIT,N,15,5;CUSTO,N,15,5;TOTAL,N,14,2;TOTCUSTO,N,14,2", "T0000EST=ESTRUCT+PRODUCT")
        Dim aT = sx_Use(w_file & ".DBF", "T0000EST", OPEN_EXCLUSIVE, SDEFOX)
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aI = XUSE(fPCFEDI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        Dim aE = XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        ' Soft seek starts at the first bill at or after the start code even when that code does
        ' not exist.
        sx_SetSoftSeek(True)
        sx_Seek(Trim(sFrom.Text))
        sx_SetSoftSeek(False)
        Dim n As Integer = 0
        ' Comparing against sTo plus Chr(255) keeps codes that begin with sTo: with sTo "AB",
        ' "AB9" passes but "AC" does not.
        Do While sx_Eof() = 0 AndAlso String.CompareOrdinal(Trim(sx_GetString("E_ESTRUCT")), Trim(sTo.Text) & Chr(255)) <= 0
            Dim t As String = sx_GetString("E_TIPO")
            ' Index 1 keeps bills with a blank E_TIPO and index 2 only those of type "X".
            If sTipo.SelectedIndex = 0 OrElse (sTipo.SelectedIndex = 1 And Trim(t) = "") OrElse (sTipo.SelectedIndex = 2 And t = "X") Then
                Dim h() As String = {sx_GetString("E_ESTRUCT"), sx_GetString("E_DATE"), t, sx_GetString("E_GRUPO"), sx_GetString("E_COMM1")}
                ' The bill's name is looked up in the products under the bill's own code, giving
                ' "???" when no product has it.
                Dim hName As String = xName(aP, h(0))
                sx_Select(aI)
                sx_Seek(h(0))
                ' The untrimmed I_ESTRUCT is compared with the untrimmed E_ESTRUCT, both
                ' full-width field values.
                Do While sx_Eof() = 0 AndAlso sx_GetString("I_ESTRUCT") = h(0)
                    Dim p As String = sx_GetString("I_PROD1"), q As Double = sx_GetDouble("I_QUANT")
                    Dim u As Double = sx_GetDouble("I_UNIT"), c As Double = sx_GetDouble("I_CUSTO"), mo As String = sx_GetString("I_MO")
                    Dim nm As String = xName(aP, p)
                    ' xName has left the product area on p, so xDecidePreco prices that record and
                    ' mUnit and mCusto replace the stored values; a missing product keeps the
                    ' line's own prices.
                    If cbPrecos.Checked AndAlso nm <> "???" Then sx_Select(aP) : xDecidePreco(mBaseSale, mBaseCusto) : u = mUnit : c = mCusto
                    sx_Select(aT)
                    sx_AppendBlank()
                    sx_PutString("ESTRUCT", h(0)) : sx_PutString("EST_NAME", hName) : sx_PutDateString("DATA", h(1))
                    sx_PutString("TIPO", h(2)) : sx_PutString("GRUPO", h(3)) : sx_PutString("COMM1", h(4))
                    sx_PutString("PRODUCT", p) : sx_PutString("NAME", nm) : sx_PutString("MO", mo)
                    sx_PutDouble("QUANT", q) : sx_PutDouble("UNIT", u) : sx_PutDouble("CUSTO", c)
                    ' Totals are rounded to cents: quantity 3 at unit 1.23456 gives 3.70.
                    sx_PutDouble("TOTAL", Math.Round(q * u, 2)) : sx_PutDouble("TOTCUSTO", Math.Round(q * c, 2))
                    n += 1
                    ' Rows are not committed one by one; the single commit after the loop, with
                    ' the work area selected, saves them.
                    sx_Select(aI)
                    sx_Skip(1)
                Loop
                sx_Select(aE)
            End If
            sx_Skip(1)
        Loop
        sx_Select(aT)
        sx_Commit()
        sx_CloseAll()
        ' The count shown covers every line written, across all bills.
        lInfo.Text = n & xLang(" linhas", " lines", " líneas", "???")
        Me.Cursor = Cursors.Default
        xPrintMap("CR_PCFEST.rpt", Trim(sMapName.Text))
    End Sub

    ''' <summary>Name of product p, leaving the product area on it; "???" when it is missing.</summary>
    Private Function xName(ByVal aP As Integer, ByVal p As String) As String
        ' sx_Select returns the previous area, which is restored below, so the caller's area is
        ' unchanged while the product area stays where the seek left it.
        Dim mPrev As Integer = sx_Select(aP)
        sx_Seek(Trim(p))
        ' The found code is checked against p, so a seek that ends elsewhere or at end of file
        ' gives "???".
        Dim nm As String = IIf(sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = Trim(p), sx_GetString("P_NAME"), "???")
        sx_Select(mPrev)
        Return nm
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
