' Builds the stock-by-warehouse report table. On load, up to ten warehouses are read from PCFARM
' into mArm and the combo. Print walks PCFPRO by code from sFrom to sTo and writes one T0000ARM
' row for each product and each chosen warehouse that passes the zero filter, then prints the
' report. Position k in mArm picks the product's columns by letter, so mArm keeps PCFARM's file
' order.
Imports Apollo.ApolloAPI

''' <summary>
''' Stocks by warehouse report: for each warehouse of PCFARM (all or the one chosen) the products of
''' a code range with their stock there, initial P_INIT_x plus movements P_QUAN_x (the warehouse's
''' column in file order, as xUpdatePro keeps it). Written to T0000ARM for CR_PCFPROARM.rpt.
''' </summary>
Public Class PCFMAP_PRO_Stocks_Armazem

    ''' <summary>
    ''' Code and name of each warehouse, in PCFARM order; index k selects columns ending in Chr(65 +
    ''' k), so k = 2 uses the "C" columns.
    ''' </summary>
    Private mArm As New List(Of String())

    Private Sub PCFMAP_PRO_Stocks_Armazem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sMapName.Text = xLang("Stocks por Armazém", "Stocks by Warehouse", "Stocks por Almacén", "???")
        sTo.Text = "ZZZZZZZZZZZZ"
        ' Item 0 is "All", so combo item i stands for mArm(i - 1).
        sArm.Items.Add(xLang("Todos", "All", "Todos", "???"))
        XUSE(fPCFARM, "SHARE")
        sx_GoTop()
        ' Reading stops after ten warehouses; any later PCFARM records are neither offered nor
        ' reported.
        Do While sx_Eof() = 0 AndAlso mArm.Count < 10
            mArm.Add(New String() {Trim(sx_GetString("A_CODE")), Trim(sx_GetString("A_NAME"))})
            sArm.Items.Add(mArm(mArm.Count - 1)(0) & " " & mArm(mArm.Count - 1)(1))
            sx_Skip(1)
        Loop
        sx_Close()
        sArm.SelectedIndex = 0
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim w_file As String = mTempFolder & "T0000ARM"
        xCreateTable(w_file, "ARMAZEM,C,2,0;ARM_NOME,C,30,0;PRODUCT,C,12,0;NAME,C,35,0;UN,C,3,0;INICIAL,N,14,3;MOVIM,N,14,3;STOCK,N,14,3", _
                     "T0000ARM=ARMAZEM+PRODUCT")
        Dim aT = sx_Use(w_file & ".DBF", "T0000ARM", OPEN_EXCLUSIVE, SDEFOX)
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_SetSoftSeek(True)
        sx_Seek(Trim(sFrom.Text))
        sx_SetSoftSeek(False)
        Dim n As Integer = 0
        ' Appending Chr(255) to the upper bound keeps codes that begin with it: with sTo "AB", the
        ' code "AB12" still compares at or below the bound.
        Do While sx_Eof() = 0 AndAlso String.CompareOrdinal(Trim(sx_GetString("P_PRODUCT")), Trim(sTo.Text) & Chr(255)) <= 0
            For k As Integer = 0 To mArm.Count - 1
                If sArm.SelectedIndex > 0 AndAlso sArm.SelectedIndex - 1 <> k Then Continue For
                ' From the ninth warehouse on (k >= 8), no initial column is read and the initial
                ' stock counts as 0.
                Dim mIni As Double = IIf(k < 8, sx_GetDouble("P_INIT_" & Chr(65 + k)), 0), mMov As Double = sx_GetDouble("P_QUAN_" & Chr(65 + k))
                ' The zero test uses the sum, so an initial 5 with movements -5 also gives no row
                ' unless cbZero is checked.
                If mIni + mMov = 0 AndAlso Not cbZero.Checked Then Continue For
                Dim p As String = sx_GetString("P_PRODUCT"), nm As String = sx_GetString("P_NAME"), un As String = sx_GetString("P_UN")
                sx_Select(aT)
                sx_AppendBlank()
                sx_PutString("ARMAZEM", mArm(k)(0)) : sx_PutString("ARM_NOME", mArm(k)(1)) : sx_PutString("PRODUCT", p)
                sx_PutString("NAME", nm) : sx_PutString("UN", un)
                sx_PutDouble("INICIAL", mIni) : sx_PutDouble("MOVIM", mMov) : sx_PutDouble("STOCK", mIni + mMov)
                ' Back to the products area so that Skip moves PCFPRO rather than the table just
                ' appended to.
                sx_Select(aP)
                n += 1
            Next
            sx_Skip(1)
        Loop
        sx_Close()
        sx_Select(aT)
        sx_Commit()
        sx_Close()
        lInfo.Text = n & xLang(" linhas", " lines", " líneas", "???")
        Me.Cursor = Cursors.Default
        xPrintMap("CR_PCFPROARM.rpt", Trim(sMapName.Text))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
