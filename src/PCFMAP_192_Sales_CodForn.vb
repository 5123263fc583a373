''' <summary>
''' Sales by supplier code (toolbar of PCF180): quantity and net value sold in the period per
''' product, grouped by the supplier's reference of the product (P_REF), report CR_PCF192.
''' </summary>
Public Class PCFMAP_192_Sales_CodForn
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF192.rpt" : xTmp = "T0000192" : xTag = "CODFORN+PRODUCT"
        xSpec = "CODFORN,C,15;PRODUCT,C,12;NAME,C,40;QUANT,N,14,3;VALOR,N,14,2"
    End Sub

    Protected Overrides Sub xLinha()
        Dim xRef As String = Mid(xPro("P_REF") & Space(15), 1, 15), p As String = sx_GetString("A_PRODUCT"), n As String = sx_GetString("A_DESC_1")
        xAcha(xRef & p, "CODFORN", xRef, "PRODUCT", p, "NAME", n)
        xSoma("QUANT", xQty)
        xSoma("VALOR", xNet)
    End Sub
End Class
