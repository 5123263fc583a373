Imports Apollo.ApolloAPI

''' <summary>
''' Pending lines of client orders (PCFICL, I_STATUS "A" with quantity still to deliver), with the
''' product's stock and the client's name, for the screens of orders waiting (PCFL34) and orders
''' that can be delivered (PCFL81). mPack, when given, keeps only the lines of that packing.
''' </summary>
Friend NotInheritable Class PCFL_Pendentes
    ''' <summary>
    ''' A line is kept when I_STATUS is "A", something is still missing and the packing matches (any
    ''' packing when mPack is ""). With mOnlyInStock it must also have stock at least equal to what
    ''' is missing.
    ''' </summary>
    Friend Shared Function xLoad(Optional ByVal mPack As String = "", Optional ByVal mOnlyInStock As Boolean = False) As DataTable
        Dim t As New DataTable("Pending")
        For Each c As String In New String() {"Order", "Line", "Client", "Name", "Product", "Description", "Pack", "Local", "ClientRef"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("Expected", GetType(Date))
        For Each c As String In New String() {"Quant", "Delivered", "Missing", "Stock"}
            t.Columns.Add(c, GetType(Double))
        Next
        t.Columns.Add("Recno", GetType(Integer))
        ' Three work areas are opened, each with its own index order. The loop walks the order
        ' lines and seeks in the other two, so it must select aI again before each sx_Skip, or the
        ' skip would move the wrong table.
        Dim aI = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL1"))
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aE = XUSE(fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL1"))
        sx_Select(aI)
        sx_GoTop()
        Do While sx_Eof() = 0
            ' For example, 100 ordered and 60 delivered leaves 40 missing; lines with nothing or
            ' less than nothing missing are skipped.
            Dim mMissing As Double = sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE")
            If sx_GetString("I_STATUS") = "A" AndAlso mMissing > 0 AndAlso (mPack = "" OrElse Trim(sx_GetString("I_PACK")) = mPack) Then
                Dim r As DataRow = t.NewRow
                r("Order") = Trim(sx_GetString("I_NUMBER")) : r("Line") = sx_GetString("I_LINHA")
                r("Client") = Trim(sx_GetString("I_CLIENT")) : r("Product") = Trim(sx_GetString("I_PRODUCT"))
                r("Description") = Trim(sx_GetString("I_DESC_1")) : r("Pack") = Trim(sx_GetString("I_PACK"))
                r("Expected") = xx_GetDateString("I_PREVISTA") : r("Local") = sx_GetString("I_LOCAL")
                r("ClientRef") = Trim(sx_GetString("I_ENCCLI"))
                r("Quant") = sx_GetDouble("I_QUANT") : r("Delivered") = sx_GetDouble("I_DELIVERE") : r("Missing") = mMissing
                r("Recno") = sx_RecNo()
                ' The product and order number are read before the areas are switched, because
                ' sx_GetString reads the selected area.
                Dim mProd As String = sx_GetString("I_PRODUCT"), mNum As String = sx_GetString("I_NUMBER")
                sx_Select(aP)
                sx_Seek(mProd)
                ' Stock is P_STK_INI plus P_STK_QUA, e.g. 50 + (-20) = 30; it is 0 when the
                ' product is blank or not found.
                r("Stock") = IIf(sx_Eof() = 0 AndAlso Trim(mProd) <> "", sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA"), 0)
                sx_Select(aE)
                sx_Seek(mNum)
                ' The name comes from the order header in PCFECL, and is "" when there is no
                ' header.
                r("Name") = IIf(sx_Eof() = 0, Trim(sx_GetString("E_NAME")), "")
                ' With 30 in stock and 40 missing, the line is dropped when only lines in stock
                ' are asked for.
                If Not mOnlyInStock OrElse r("Stock") >= mMissing Then t.Rows.Add(r)
                sx_Select(aI)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Return t
    End Function

    ''' <summary>Writes the rows to temporary table mFile (path without extension) for a report.</summary>
    Friend Shared Sub xWriteTemp(ByVal t As DataTable, ByVal mFile As String)
        ' Each field is given as name, type, width and decimals; the field names are the ones the
        ' report reads.
        xCreateTable(mFile, "NUMERO,C,8,0;LINHA,C,3,0;CLIENTE,C,8,0;CLINAME,C,35,0;PRODUTO,C,12,0;DESC,C,40,0;" & _
            "EMBALA,C,3,0;PREVISTA,D,8,0;LOCAL,C,2,0;ENCCLI,C,20,0;QUANT,N,12,3;ENTREGUE,N,12,3;FALTA,N,12,3;STOCK,N,12,3")
        ' The newly created table is opened exclusively under the alias TMPL34.
        sx_Use(mFile & ".DBF", "TMPL34", OPEN_EXCLUSIVE, SDEFOX)
        For Each r As DataRow In t.Rows
            sx_AppendBlank()
            sx_PutString("NUMERO", r("Order")) : sx_PutString("LINHA", r("Line")) : sx_PutString("CLIENTE", r("Client"))
            sx_PutString("CLINAME", r("Name")) : sx_PutString("PRODUTO", r("Product")) : sx_PutString("DESC", r("Description"))
            sx_PutString("EMBALA", r("Pack")) : sx_PutDateString("PREVISTA", r("Expected")) : sx_PutString("LOCAL", r("Local"))
            sx_PutString("ENCCLI", r("ClientRef")) : sx_PutDouble("QUANT", r("Quant")) : sx_PutDouble("ENTREGUE", r("Delivered"))
            sx_PutDouble("FALTA", r("Missing")) : sx_PutDouble("STOCK", r("Stock"))
        Next
        ' The appended rows are committed once, after the last of them.
        sx_Commit()
        sx_Close()
    End Sub

    ''' <summary>A plain read-only grid that fills its parent.</summary>
    Friend Shared Sub xGrid(ByVal g As DataGridView)
        ' Users cannot add or delete rows, and selection covers whole rows.
        g.Dock = DockStyle.Fill : g.AllowUserToAddRows = False : g.AllowUserToDeleteRows = False
        g.RowHeadersVisible = False : g.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        g.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
    End Sub
End Class
