Imports Apollo.ApolloAPI

''' <summary>
''' New bill of materials ("activity"): the header in PCFEDP (code of the product it makes, date,
''' group, type " " or "X", comment, sale and cost totals E_TABELA/E_CUSTO) and its lines in PCFEDI
''' (component, quantity, unit, cost, I_MO "O" for labour products (P_MO "S"), "M" otherwise).
''' Each line takes its unit and cost from the component's prices by the company's rule
''' (xDecidePreco with mBaseSale and mBaseCusto). PCFR93_Activity_Mod shows and changes the bill at
''' record mPointerA1 with this same screen.
''' </summary>
Public Class PCFR92_Activity_New

    ' Lines: product, name, M/O, quantity, unit, cost.
    Protected mLines As New List(Of Object())
    ''' <summary>
    ''' Zero marks a new bill; otherwise it holds the header record being viewed or changed, taken
    ''' from mPointerA1 in Load, and btnSave writes back to that record.
    ''' </summary>
    Protected mRec As Integer = 0

    ''' <summary>"New" here; PCFR93 gives "View" or "Modify".</summary>
    Protected Overridable Function xMode() As String
        ' Load reads an existing bill only when the mode is not "New", and "View" also disables
        ' editing.
        Return "New"
    End Function

    Private Sub PCFR92_Activity_New_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        sTipo.Items.AddRange(New Object() {xLang("Normal", "Standard", "Normal", "???"), "X"})
        ' Index 0 is the standard type, saved as a space; index 1 is "X".
        sTipo.SelectedIndex = 0
        sDate.Value = Today
        If xMode() <> "New" Then
            mRec = mPointerA1
            XUSE(fPCFEDP, "SHARE")
            sx_Go(mRec)
            sEstruct.Text = Trim(sx_GetString("E_ESTRUCT"))
            Dim d As Date = xx_GetDateString("E_DATE")
            ' An empty or too early stored date would be refused by the date picker, which rejects
            ' values before MinDate, so the default of today is kept.
            If d > sDate.MinDate Then sDate.Value = d
            sGrupo.Text = Trim(sx_GetString("E_GRUPO"))
            sTipo.SelectedIndex = IIf(sx_GetString("E_TIPO") = "X", 1, 0)
            sComm.Text = Trim(sx_GetString("E_COMM1"))
            sx_Close()
            ' The code cannot change once the bill exists, because its lines are found and
            ' rewritten under that code.
            sEstruct.ReadOnly = True
            Dim aP = XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            Dim aI = XUSE(fPCFEDI, "SHARE")
            sx_SetOrder(sx_TagArea("PCFEDI1"))
            sx_Seek(sEstruct.Text)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ESTRUCT")) = sEstruct.Text
                Dim p As String = Trim(sx_GetString("I_PROD1"))
                ' The fields follow the mLines layout; the name stays "???" when the component is
                ' no longer in PCFPRO.
                Dim l() As Object = {p, "???", sx_GetString("I_MO"), sx_GetDouble("I_QUANT"), sx_GetDouble("I_UNIT"), sx_GetDouble("I_CUSTO")}
                sx_Select(aP)
                sx_Seek(p)
                If sx_Eof() = 0 Then l(1) = Trim(sx_GetString("P_NAME"))
                sx_Select(aI)
                mLines.Add(l)
                sx_Skip(1)
            Loop
            sx_CloseAll()
            xEstrName()
            If xMode() = "View" Then
                ' View mode disables every control that edits the header or the lines, and saving
                ' too.
                For Each c As Control In New Control() {sDate, sGrupo, sTipo, sComm, sLinProd, sLinQty, btnAddLine, btnDelLine, btnSave}
                    c.Enabled = False
                Next
            End If
        End If
        xShowLines()
    End Sub

    Private Sub xShowLines()
        ' Grid row 0 is the header, so grid row r shows mLines(r - 1), which btnDelLine relies on.
        Grid1.Rows.Count = 1
        Dim mSale, mCost As Double
        For Each l As Object() In mLines
            Dim q As Double = l(3), u As Double = l(4), c As Double = l(5)
            ' Each line's values are quantity times unit and quantity times cost: 2 at 5.00 and
            ' 3.00 gives 10.00 and 6.00, summed into the totals.
            mSale += q * u : mCost += q * c
            Grid1.AddItem(vbTab & l(0) & vbTab & l(1) & vbTab & l(2) & vbTab & xFmtQ(q) & vbTab & xFmtP(u) & vbTab & xFmtP(c) & vbTab & _
                          Format(q * u, "###,##0.00") & vbTab & Format(q * c, "###,##0.00"))
        Next
        lTotals.Text = xLang("Total venda: ", "Sale total: ", "Total venta: ", "???") & Format(mSale, "###,###,##0.00") & "     " & _
                       xLang("Total custo: ", "Cost total: ", "Total coste: ", "???") & Format(mCost, "###,###,##0.00") & "     " & _
                       xLang("Linhas: ", "Lines: ", "Líneas: ", "???") & mLines.Count
    End Sub

    ''' <summary>Name of the product the bill makes, beside its code; "" when there is no such product.</summary>
    Private Function xEstrName() As String
        Dim mCode As String = UCase(Trim(sEstruct.Text)), mName As String = ""
        If mCode <> "" Then
            XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            sx_Seek(mCode)
            If sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = mCode Then mName = Trim(sx_GetString("P_NAME"))
            sx_Close()
        End If
        ' An unknown code shows "???" beside it but returns "", which the save check treats as no
        ' product.
        lEstrNm.Text = IIf(mName = "" And mCode <> "", "???", mName)
        Return mName
    End Function

    Private Sub sEstruct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sEstruct.Leave
        xEstrName()
    End Sub

    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
        Dim p As String = UCase(Trim(sLinProd.Text)), q As Double = xNumP(sLinQty.Text)
        If p = "" Then Exit Sub
        ' Only a direct self-reference is refused here, and both codes are compared in capitals.
        If p = UCase(Trim(sEstruct.Text)) Then
            MsgBox(xLang("Uma estrutura não se pode conter a si própria", "A bill of materials cannot contain itself", "Una estructura no puede contenerse a sí misma", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' xNumP gives 0 for text that is not a number, so such input is refused like a zero or
        ' negative quantity.
        If q <= 0 Then
            MsgBox(xLang("Indique a quantidade", "Quantity must be entered", "Indique la cantidad", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(p)
        ' The seek may stop on a neighbouring record, so the exact trimmed code must match.
        If sx_Eof() <> 0 OrElse Trim(sx_GetString("P_PRODUCT")) <> p Then
            sx_Close()
            MsgBox(xLang("Produto não existe", "Product does not exist", "Producto no existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The price rule reads the product record that is current.
        xDecidePreco(mBaseSale, mBaseCusto)
        ' P_MO "S" marks labour and becomes I_MO "O"; anything else is material, "M". Adding the
        ' same component twice gives two lines.
        mLines.Add(New Object() {p, Trim(sx_GetString("P_NAME")), IIf(sx_GetString("P_MO") = "S", "O", "M"), q, CDbl(mUnit), CDbl(mCusto)})
        ' The table is closed only after the name and P_MO have been read from the current record.
        sx_Close()
        xShowLines()
        sLinProd.Text = "" : sLinQty.Text = ""
        sLinProd.Focus()
    End Sub

    Private Sub btnDelLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelLine.Click
        ' Rows outside the range of lines, including the header row, do nothing.
        If Grid1.Row < 1 OrElse Grid1.Row > mLines.Count Then Exit Sub
        mLines.RemoveAt(Grid1.Row - 1)
        xShowLines()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim mCode As String = UCase(Trim(sEstruct.Text))
        If mCode = "" OrElse xEstrName() = "" Then
            MsgBox(xLang("O código da estrutura tem de ser um produto", "The bill of materials code must be a product", "El código de la estructura tiene que ser un producto", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If mLines.Count = 0 Then
            MsgBox(xLang("A estrutura não tem linhas", "The bill of materials has no lines", "La estructura no tiene líneas", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim mSale, mCost As Double
        ' Totals are recomputed from mLines, not taken from the label: lines of 2 × 5.00/3.00 and
        ' 1 × 10.00/4.00 give a sale of 20.00 and a cost of 10.00.
        For Each l As Object() In mLines
            mSale += l(3) * l(4) : mCost += l(3) * l(5)
        Next
        XUSE(fPCFEDP, "RW")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        ' A new bill must not reuse an existing header code; a modified bill goes back to its own
        ' record.
        If mRec = 0 Then
            sx_Seek(mCode)
            If sx_Eof() = 0 AndAlso Trim(sx_GetString("E_ESTRUCT")) = mCode Then
                sx_Close()
                MsgBox(xLang("Estrutura já existe", "Bill of materials already exists", "Estructura ya existe", "???"), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            sx_AppendBlank()
        Else
            sx_Go(mRec)
        End If
        sx_Rlock(sx_RecNo())
        sx_PutString("E_ESTRUCT", mCode)
        sx_PutDateString("E_DATE", sDate.Value)
        sx_PutString("E_GRUPO", Trim(sGrupo.Text))
        sx_PutString("E_TIPO", IIf(sTipo.SelectedIndex = 1, "X", " "))
        sx_PutString("E_COMM1", Trim(sComm.Text))
        sx_PutDouble("E_TABELA", mSale)
        sx_PutDouble("E_CUSTO", mCost)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        ' mPointerA1 is left on the saved header for the list.
        mPointerA1 = sx_RecNo()
        sx_Close()
        ' The lines are written again whole: the old ones go, the screen's are appended.
        XUSE(fPCFEDI, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(mCode)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ESTRUCT")) = mCode
            ' Each matching line is marked deleted, and the walk moves on while the code still
            ' matches.
            sx_Delete()
            sx_Skip(1)
        Loop
        ' Packing after the deletes and before the appends leaves only the screen's lines under
        ' this code.
        sx_Pack()
        For Each l As Object() In mLines
            sx_AppendBlank()
            sx_PutString("I_ESTRUCT", mCode) : sx_PutString("I_PROD1", l(0)) : sx_PutString("I_MO", l(2))
            sx_PutDouble("I_QUANT", l(3)) : sx_PutDouble("I_UNIT", l(4)) : sx_PutDouble("I_CUSTO", l(5))
        Next
        sx_Commit()
        sx_Close()
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
