''' <summary>
''' List of weights (toolbar of PCF180): the lines of the documents of the period, shipping and
''' transport documents included, with the product's unit weight (A_PESO) and the line weight, by
''' document (report CR_PCF152).
''' </summary>
Public Class PCFMAP_152_Lista_de_Pesos
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF152.rpt" : xTmp = "T0000152" : xTipos = "FCD$GT"
        xSpec = "NUMBER,C,8;DOC_TP,C,1;DATA,D,8;CLIENT,C,8;PRODUCT,C,12;DESC_1,C,40;QUANT,N,12,3;PESO_UN,N,12,3;PESO,N,14,3"
    End Sub

    Protected Overrides Sub xLinha()
        Dim v() As String = {sx_GetString("A_NUMBER"), sx_GetString("A_DOC_TP"), sx_GetString("A_CLIENT"), sx_GetString("A_PRODUCT"), sx_GetString("A_DESC_1")}
        Dim d As Date = xx_GetDateString("A_DATE"), p As Double = Val(sx_GetString("A_PESO"))
        sx_Select(aTmp)
        sx_AppendBlank()
        sx_PutString("NUMBER", v(0)) : sx_PutString("DOC_TP", v(1)) : sx_PutString("CLIENT", v(2))
        sx_PutString("PRODUCT", v(3)) : sx_PutString("DESC_1", v(4)) : sx_PutDateString("DATA", d)
        sx_PutDouble("QUANT", xQty) : sx_PutDouble("PESO_UN", p) : sx_PutDouble("PESO", Math.Round(xQty * p, 3))
    End Sub
End Class
