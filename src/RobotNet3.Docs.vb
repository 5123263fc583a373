Imports System.IO
Imports Apollo.ApolloAPI

''' <summary>
''' Bill-of-material recalculation for one list and the temporary Jet database the quotation
''' catalogue prints from.
''' </summary>
Partial Module RobotNet3

    ''' <summary>
    ''' Recalculates the bill of material at record mPointerA1 of PCFEDP the way "Recalc All" does
    ''' for every list: each line (PCFEDI1) takes unit and cost from its product's current prices
    ''' (xDecidePreco with mBaseSale/mBaseCusto) and its I_MO flag from P_MO; the list gets the sums
    ''' in E_TABELA (sale) and E_CUSTO (cost), and the product with the list's code gets them in
    ''' P_VEN6E and P_VEN3E. Returns the sale total (also in mTotSale, cost in mTotCusto).
    ''' </summary>
    Public Function xRecalcOne()
        Dim aE = XUSE(fPCFEDP, "RW")
        sx_Go(CInt(Val(mPointerA1)))
        If sx_Eof() <> 0 Then sx_Close() : Return 0
        Dim mEstr As String = sx_GetString("E_ESTRUCT")
        Dim aP = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aI = XUSE(fPCFEDI, "RW")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(mEstr)
        mTotSale = 0.0
        mTotCusto = 0.0
        Dim mFalta As String = ""
        Do While sx_Eof() = 0 AndAlso sx_GetString("I_ESTRUCT") = mEstr
            Dim mProd As String = sx_GetString("I_PROD1")
            Dim mQtd As Double = sx_GetDouble("I_QUANT")
            Dim mMo As String = ""
            mUnit = 0
            mCusto = 0
            sx_Select(aP)
            sx_Seek(Trim(mProd))
            If sx_Eof() = 0 Then
                mMo = sx_GetString("P_MO")
                xDecidePreco(mBaseSale, mBaseCusto)
            Else
                mFalta = mFalta & Trim(mProd) & " "
            End If
            sx_Select(aI)
            sx_Rlock(sx_RecNo())
            sx_PutString("I_MO", IIf(mMo = "S", "O", "M"))
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            mTotSale = mTotSale + (mUnit * mQtd)
            mTotCusto = mTotCusto + (mCusto * mQtd)
            sx_Skip(1)
        Loop
        sx_Select(aE)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("E_TABELA", mTotSale)
        sx_PutDouble("E_CUSTO", mTotCusto)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Select(aP)
        sx_Seek(Trim(mEstr))
        If sx_Eof() = 0 Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("P_VEN6E", mTotSale)
            sx_PutDouble("P_VEN3E", mTotCusto)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        sx_Select(aI) : sx_Close()
        sx_Select(aP) : sx_Close()
        sx_Select(aE) : sx_Close()
        If mFalta <> "" Then MsgBox("Missing product(s): " & mFalta, MsgBoxStyle.Information)
        MsgBox("Updated the Selling Price and the Cost Price of BOM " & Trim(mEstr) & vbNewLine &
               "Sale: " & Format(mTotSale, "###,##0.00") & "   Cost: " & Format(mTotCusto, "###,##0.00"), MsgBoxStyle.Information)
        Return mTotSale
    End Function

    ''' <summary>
    ''' Creates the temporary database mFich (deleting an older one) with the product table the
    ''' quotation catalogue fills: "Produtos", which PCFK80's extraction selects from, and
    ''' "Products", the table the reports open (CRPrint points it at T0000PR4.mdb). Columns Codigo
    ''' (primary key), Name, Descr, Price1..6 and Foto.
    ''' </summary>
    Public Function xCriaMDB(ByRef mFich As String)
        If File.Exists(mFich) Then File.Delete(mFich)
        Dim scn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mFich
        Dim cat As New ADOX.Catalog
        cat.Create(scn)
        cat.ActiveConnection.Close()
        GC.Collect()
        GC.WaitForPendingFinalizers()

        Dim curCn As Object = New ADODB.Connection
        curCn.Open(scn)
        Dim curCat As Object = New ADOX.Catalog
        curCat.ActiveConnection = curCn
        For Each mTable As String In New String() {"Produtos", "Products"}
            Dim curTable As Object = New ADOX.Table
            curTable.Name = mTable
            curTable.Columns.Append("Codigo", ADOX.DataTypeEnum.adWChar, 16)
            curTable.Columns.Append("Name", ADOX.DataTypeEnum.adWChar, 50)
            curTable.Columns.Append("Descr", ADOX.DataTypeEnum.adLongVarWChar)
            For i = 1 To 6
                curTable.Columns.Append("Price" & i, ADOX.DataTypeEnum.adDouble)
            Next
            curTable.Columns.Append("Foto", ADOX.DataTypeEnum.adLongVarBinary)
            curTable.Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "Codigo")
            curCat.Tables.Append(curTable)
        Next
        curCat = Nothing
        curCn.Close()
        curCn = Nothing
        Return True
    End Function

End Module
