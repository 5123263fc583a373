''' <summary>
''' List of discounts (toolbar of PCF180): the lines of the period sold with a discount, with the
''' four cascade discounts, gross value, discount and net value, by client (report CR_PCF199).
''' </summary>
Public Class PCFMAP_199_Analise_Descontos
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF199.rpt" : xTmp = "T0000199"
        xSpec = "CLIENT,C,8;NUMBER,C,8;DOC_TP,C,1;DATA,D,8;PRODUCT,C,12;DESC_1,C,40;QUANT,N,12,3;UNIT,N,15,5;" &
                "DESCT,N,6,2;DESCT2,N,6,2;DESCT3,N,6,2;DESCT4,N,6,2;BRUTO,N,14,2;DESCONTO,N,14,2;VALOR,N,14,2"
    End Sub

    Protected Overrides Sub xLinha()
        Dim ds() As Double = {sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4")}
        If ds(0) = 0 And ds(1) = 0 And ds(2) = 0 And ds(3) = 0 Then Exit Sub
        Dim v() As String = {sx_GetString("A_CLIENT"), sx_GetString("A_NUMBER"), sx_GetString("A_DOC_TP"), sx_GetString("A_PRODUCT"), sx_GetString("A_DESC_1")}
        Dim d As Date = xx_GetDateString("A_DATE"), u As Double = sx_GetDouble("A_UNIT")
        Dim xBruto As Double = Math.Round(xNet * IIf(mLiq = 0, 1, mGross / mLiq), 2)
        sx_Select(aTmp)
        sx_AppendBlank()
        sx_PutString("CLIENT", v(0)) : sx_PutString("NUMBER", v(1)) : sx_PutString("DOC_TP", v(2))
        sx_PutString("PRODUCT", v(3)) : sx_PutString("DESC_1", v(4)) : sx_PutDateString("DATA", d)
        sx_PutDouble("QUANT", xQty) : sx_PutDouble("UNIT", u)
        For i = 0 To 3 : sx_PutDouble(IIf(i = 0, "DESCT", "DESCT" & (i + 1)), ds(i)) : Next
        sx_PutDouble("BRUTO", xBruto) : sx_PutDouble("DESCONTO", xBruto - xNet) : sx_PutDouble("VALOR", xNet)
    End Sub
End Class
