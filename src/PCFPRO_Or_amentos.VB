Imports Apollo.ApolloAPI

Public Class PCFPRO_Orçamentos
    Private dataTable2 As New DataTable("OrcProduto")
    Private mProduct As String
    Private mProdname As String
    Private Sub PCFPRO_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dataTable2.Columns.Add("Quotation")
        dataTable2.Columns.Add("Client")
        dataTable2.Columns.Add("Name")
        dataTable2.Columns.Add("Date")
        dataTable2.Columns.Add("Stat")
        dataTable2.Columns.Add("Quantity")
        dataTable2.Columns.Add("Price")
        dataTable2.Columns.Add("Cost")
        dataTable2.Columns.Add("Source")
        dataTable2.Columns.Add("Discount")
        RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        sx_Go(RobotNet.mPointerP2)
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        sx_Close()
        If RobotNet.mSmallScreen Then
            WindowState = FormWindowState.Maximized
        End If
        Call xLoadOrcProd()
    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click
        Dispose()
        Dim fPCFPRO_Ficha_Produto As New PCFPRO_Ficha_Produto
        fPCFPRO_Ficha_Produto.ShowDialog()
    End Sub

    Private Sub btnTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrans.Click
        Dispose()
        Dim fPCFPRO_Transacções As New PCFPRO_Transacções
        fPCFPRO_Transacções.ShowDialog()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        Select Case RobotNet.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(RobotNet.mPointerP2)
        sx_Skip(1)
        If sx_EOF() Then
            sx_Close()
            MsgBox(RobotNet.xLang("End of File", "End of File", "Fin del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        RobotNet.mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadOrcProd()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        Select Case RobotNet.mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select
        sx_Go(RobotNet.mPointerP2)
        sx_Skip(-1)
        If sx_BOF() Then
            sx_Close()
            MsgBox(RobotNet.xLang("Beginning of File", "Beginning of File", "Inicio del Fichero", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mProduct = sx_GetString("P_PRODUCT")
        mProdname = sx_GetString("P_NAME")
        RobotNet.mPointerP2 = sx_RecNo()
        sx_Close()
        Call xLoadOrcProd()
    End Sub
    Function xLoadOrcProd()
        '------------------
        Dim mClient As String
        '------------------
        dataTable2.Clear()
        '------------------------------------------------------------------
        Dim aPCFITE As Object = RobotNetX.XUSE(RobotNet.fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE2"))
        '------------------------------------------------------------------
        Dim aPCFCLI As Object = RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        '------------------------------------------------------------------
        sx_Select(aPCFITE)
        sx_setDeleted(-1)
        sx_Seek(mProduct)
        While sx_EOF() = 0 And sx_GetString("I_PRODUCT") = mProduct
            Dim mIDESCT As Object = sx_GetDouble("I_DESCT")
            Dim mIDESCT2 As Object = sx_GetDouble("I_DESCT2")
            Dim mIDESCT3 As Object = sx_GetDouble("I_DESCT3")
            Dim mIDESCT4 As Object = sx_GetDouble("I_DESCT4")
            Dim fDiscount As Object = ""
            If mIDESCT <> 0 Then fDiscount = Trim(Format(mIDESCT, "#0.0"))
            If mIDESCT2 <> 0 Then fDiscount = fDiscount & IIf(fDiscount = "", "", "+") & Trim(Format(mIDESCT2, "#0.0"))
            If mIDESCT3 <> 0 Then fDiscount = fDiscount & IIf(fDiscount = "", "", "+") & Trim(Format(mIDESCT3, "#0.0"))
            If mIDESCT4 <> 0 Then fDiscount = fDiscount & IIf(fDiscount = "", "", "+") & Trim(Format(mIDESCT4, "#0.0"))
            Dim dataRow2 As DataRow = dataTable2.NewRow()
            dataRow2("Quotation") = sx_GetString("I_ORCAM")
            dataRow2("Client") = sx_GetString("I_CLIENT")
            mClient = sx_GetString("I_CLIENT")
            sx_Select(aPCFCLI)
            sx_Seek(mClient)
            If sx_EOF() Then
                dataRow2("Name") = "???"
            Else
                dataRow2("Name") = sx_GetString("C_NAME")
            End If
            sx_Select(aPCFITE)
            dataRow2("Date") = RobotNetX.xx_GetDateString("I_DATE")
            dataRow2("Stat") = sx_GetString("I_STATUS")
            dataRow2("Quantity") = Format(sx_GetDouble("I_QUANT"), "###,###,###")
            dataRow2("Price") = Format(sx_GetDouble("I_UNIT"), "###,###,##0.00")
            dataRow2("Cost") = Format(sx_GetDouble("I_CUSTO"), "###,###,##0.00")
            dataRow2("Source") = sx_GetString("I_OBS")
            dataRow2("Discount") = fDiscount
            dataTable2.Rows.Add(dataRow2)
            sx_Skip(1)
        End While
        sx_CloseAll()
        GridEncCli.DataSource = dataTable2
        NicePanel1.HeaderText = Trim(mProduct) & " - " & Trim(mProdname)
    End Function
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub
End Class
