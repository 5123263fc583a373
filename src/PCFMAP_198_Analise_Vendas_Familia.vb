Imports Apollo.ApolloAPI

''' <summary>
''' Sales analysis by family (toolbar of PCF180, print of PCFGRA_161): quantity, net sales, cost,
''' profit, margin and share of the total per product family of the period. A product belongs to
''' the family (PCFFAM) whose code is the longest start of its code (report CR_PCF198).
''' </summary>
Public Class PCFMAP_198_Analise_Vendas_Familia
    Private xFam As New List(Of String())

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF198.rpt" : xTmp = "T0000198" : xTag = "FAMILIA"
        xSpec = "FAMILIA,C,6;NAME,C,35;QUANT,N,14,3;VALOR,N,14,2;CUSTO,N,14,2;LUCRO,N,14,2;MARGEM,N,8,2;PERC,N,8,2"
    End Sub

    Protected Overrides Sub xLinha()
        If xFam.Count = 0 Then
            Dim a As Integer = XUSE(fPCFFAM, "SHARE")
            sx_GoTop()
            Do While Not sx_Eof()
                xFam.Add(New String() {Trim(sx_GetString("F_CODE")), Trim(sx_GetString("F_NAME"))}) : sx_Skip(1)
            Loop
            sx_Close()
            xFam.Add(New String() {"", "Other"})
            sx_Select(aMov)
        End If
        Dim p As String = Trim(sx_GetString("A_PRODUCT")), c As Double = Math.Round(xQty * sx_GetDouble("A_CUSTOS"), 2)
        Dim f() As String = xFam(xFam.Count - 1)
        For Each x In xFam
            If x(0) <> "" AndAlso p.StartsWith(x(0)) AndAlso x(0).Length > f(0).Length Then f = x
        Next
        xAcha(Mid(f(0) & Space(6), 1, 6), "FAMILIA", f(0), "NAME", f(1))
        xSoma("QUANT", xQty) : xSoma("VALOR", xNet) : xSoma("CUSTO", c) : xSoma("LUCRO", xNet - c)
    End Sub

    ''' <summary>Margin and share of each family, once the lines are summed.</summary>
    Protected Overrides Sub xFim()
        Dim xTot As Double = 0
        sx_GoTop()
        Do While Not sx_Eof() : xTot += sx_GetDouble("VALOR") : sx_Skip(1) : Loop
        sx_GoTop()
        Do While Not sx_Eof()
            Dim v As Double = sx_GetDouble("VALOR")
            If v <> 0 Then sx_PutDouble("MARGEM", Math.Round(sx_GetDouble("LUCRO") / v * 100, 2))
            If xTot <> 0 Then sx_PutDouble("PERC", Math.Round(v / xTot * 100, 2))
            sx_Commit()
            sx_Skip(1)
        Loop
    End Sub
End Class
