Imports Apollo.ApolloAPI

''' <summary>
''' Quick bill of materials: a new bill for a product made from an existing one, its lines copied
''' with their quantities times a factor and priced again by the company's rule (xDecidePreco), the
''' totals in the new header. The list refreshes when it gets focus back.
''' </summary>
Public Class PCFR55_Activity_Rapida

    Private Sub PCFR55_Activity_Rapida_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Each entry is the bill code, two spaces and its comment; btnSave takes the text
            ' before the first space as the code to copy.
            sFrom.Items.Add(Trim(sx_GetString("E_ESTRUCT")) & "  " & Trim(sx_GetString("E_COMM1")))
            sx_Skip(1)
        Loop
        sx_Close()
        If sFrom.Items.Count > 0 Then sFrom.SelectedIndex = 0
        sFactor.Text = "1"
    End Sub

    Private Sub sEstruct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sEstruct.Leave
        ' xProdName returns "" for an unknown code, so the label empties, and the save repeats
        ' this check and refuses the code.
        lEstrNm.Text = xProdName(UCase(Trim(sEstruct.Text)))
    End Sub

    Private Function xProdName(ByVal mCode As String) As String
        If mCode = "" Then Return ""
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mCode)
        ' The seek may stop on another record, so only an exact match of the trimmed code gives
        ' the name.
        Dim n As String = IIf(sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = mCode, Trim(sx_GetString("P_NAME")), "")
        sx_Close()
        Return n
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If sFrom.SelectedIndex < 0 Then Exit Sub
        Dim mOld As String = Trim(Split(sFrom.Text, " ")(0)), mNew As String = UCase(Trim(sEstruct.Text))
        Dim f As Double = xNumP(sFactor.Text)
        lEstrNm.Text = xProdName(mNew)
        If mNew = "" OrElse lEstrNm.Text = "" Then
            MsgBox(xLang("O código da estrutura tem de ser um produto", "The bill of materials code must be a product", "El código de la estructura tiene que ser un producto", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' A factor that is blank, not a number, zero or negative becomes 1, so the quantities are
        ' copied unchanged.
        If f <= 0 Then f = 1
        Dim aE = XUSE(fPCFEDP, "RW")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        sx_Seek(mNew)
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("E_ESTRUCT")) = mNew Then
            sx_Close()
            MsgBox(xLang("Estrutura já existe", "Bill of materials already exists", "Estructura ya existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The header of the bill being copied supplies the group and the type of the new one.
        sx_Seek(mOld)
        Dim mGrupo As String = sx_GetString("E_GRUPO"), mTipo As String = sx_GetString("E_TIPO")
        ' The lines of the old bill, read before any is added.
        Dim mLines As New List(Of Object())
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aI = XUSE(fPCFEDI, "RW")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(mOld)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ESTRUCT")) = mOld
            ' Quantities are scaled here: a line of 2.5 with factor 4 is stored as 10, while unit
            ' and cost are kept as fallbacks.
            mLines.Add(New Object() {sx_GetString("I_PROD1"), sx_GetString("I_MO"), sx_GetDouble("I_QUANT") * f, sx_GetDouble("I_UNIT"), sx_GetDouble("I_CUSTO")})
            sx_Skip(1)
        Loop
        ' A bill cannot contain the product it makes.
        If mLines.Exists(Function(x) Trim(x(0)) = mNew) Then
            sx_CloseAll()
            MsgBox(xLang("Uma estrutura não se pode conter a si própria", "A bill of materials cannot contain itself", "Una estructura no puede contenerse a sí misma", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim mSale, mCost As Double
        For Each l As Object() In mLines
            sx_Select(aP)
            ' A component found in PCFPRO gets its unit and cost from xDecidePreco, read back from
            ' mUnit and mCusto for the product record just reached; one not found keeps the old
            ' bill's values.
            sx_Seek(Trim(l(0)))
            If sx_Eof() = 0 Then xDecidePreco(mBaseSale, mBaseCusto) : l(3) = mUnit : l(4) = mCusto
            sx_Select(aI)
            sx_AppendBlank()
            ' I_MO is copied from the old line, not taken again from the product.
            sx_PutString("I_ESTRUCT", mNew) : sx_PutString("I_PROD1", l(0)) : sx_PutString("I_MO", l(1))
            sx_PutDouble("I_QUANT", l(2)) : sx_PutDouble("I_UNIT", l(3)) : sx_PutDouble("I_CUSTO", l(4))
            ' Totals use the new values: 10 units at unit 3 and cost 2 add 30 to the sale total
            ' and 20 to the cost total.
            mSale += l(2) * l(3) : mCost += l(2) * l(4)
        Next
        ' The lines are committed before the header is added to the bill table.
        sx_Commit()
        sx_Select(aE)
        sx_AppendBlank()
        sx_PutString("E_ESTRUCT", mNew) : sx_PutDateString("E_DATE", Today) : sx_PutString("E_GRUPO", mGrupo) : sx_PutString("E_TIPO", mTipo)
        ' When no comment is typed, the product's name from the check above is used.
        sx_PutString("E_COMM1", IIf(Trim(sComm.Text) = "", lEstrNm.Text, Trim(sComm.Text)))
        sx_PutDouble("E_TABELA", mSale) : sx_PutDouble("E_CUSTO", mCost)
        sx_Commit()
        ' The new header's record number is left in mPointerA1 for the caller.
        mPointerA1 = sx_RecNo()
        sx_CloseAll()
        MsgBox(xLang("Estrutura criada: ", "Bill of materials created: ", "Estructura creada: ", "???") & mNew & vbNewLine & _
               "Sale: " & Format(mSale, "###,##0.00") & "   Cost: " & Format(mCost, "###,##0.00"), MsgBoxStyle.Information)
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
