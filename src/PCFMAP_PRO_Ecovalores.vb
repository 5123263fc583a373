' The temporary table is created first, then PCFECO and the products are opened, each with its tag
' set just after opening, since the order applies to the area selected then. The product pass
' appends one T0000ECO row per product that keeps an eco-value, and the table is committed and
' closed before the report is printed.
Imports Apollo.ApolloAPI

''' <summary>
''' Eco-values report: the eco-value of each product of a code range in force at the date chosen,
''' the PCFECO entry with the latest start date not after it, or the product's own P_ECOVALOR when
''' it has none. Products without an eco-value are left out. Written to T0000ECO for CR_PCFECO.rpt.
''' </summary>
Public Class PCFMAP_PRO_Ecovalores

    Private Sub PCFMAP_PRO_Ecovalores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sMapName.Text = xLang("Lista de Ecovalores", "List of Eco-values", "Lista de Ecovalores", "???")
        sTo.Text = "ZZZZZZZZZZZZ"
        sDate.Value = Today
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Dim w_file As String = mTempFolder & "T0000ECO"
        xCreateTable(w_file, "PRODUCT,C,12,0;NAME,C,35,0;UN,C,3,0;DESDE,D,8,0;ECOVALOR,N,15,5", "T0000ECO=PRODUCT")
        ' DTOS gives the date as YYYYMMDD text, which is how it is compared with E_FROM below.
        Dim mDt As String = DTOS(sDate.Value)
        Dim aT = sx_Use(w_file & ".DBF", "T0000ECO", OPEN_EXCLUSIVE, SDEFOX)
        Dim aE = XUSE(fPCFECO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECO1"))
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_SetSoftSeek(True)
        sx_Seek(Trim(sFrom.Text))
        sx_SetSoftSeek(False)
        Dim n As Integer = 0
        ' Chr(255) after the upper code keeps codes that start with it: with sTo "AB", "ABX" still
        ' passes.
        Do While sx_Eof() = 0 AndAlso String.CompareOrdinal(Trim(sx_GetString("P_PRODUCT")), Trim(sTo.Text) & Chr(255)) <= 0
            Dim p As String = sx_GetString("P_PRODUCT"), nm As String = sx_GetString("P_NAME"), un As String = sx_GetString("P_UN")
            Dim v As Double = sx_GetDouble("P_ECOVALOR"), mFrom As String = ""
            sx_Select(aE)
            sx_Seek(p)
            ' Entries are read while they start on or before the date, each overwriting v and
            ' mFrom, so the last one passed wins; with none, v keeps P_ECOVALOR and DESDE is left
            ' empty.
            Do While sx_Eof() = 0 AndAlso sx_GetString("E_PRODUCT") = p AndAlso sx_GetString("E_FROM") <= mDt
                v = sx_GetDouble("E_ECOVALOR") : mFrom = sx_GetString("E_FROM")
                sx_Skip(1)
            Loop
            If v <> 0 Then
                sx_Select(aT)
                sx_AppendBlank()
                sx_PutString("PRODUCT", p) : sx_PutString("NAME", nm) : sx_PutString("UN", un)
                sx_PutDateString("DESDE", mFrom) : sx_PutDouble("ECOVALOR", v)
                n += 1
            End If
            ' The product area must be selected again, or the skip would move the temporary table.
            sx_Select(aP)
            sx_Skip(1)
        Loop
        sx_Select(aT)
        sx_Commit()
        sx_CloseAll()
        lInfo.Text = n & xLang(" produtos", " products", " productos", "???")
        Me.Cursor = Cursors.Default
        xPrintMap("CR_PCFECO.rpt", Trim(sMapName.Text) & " " & Format(sDate.Value, "d"))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
