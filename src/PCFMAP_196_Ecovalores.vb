''' <summary>
''' List of ecotaxes (toolbar of PCF180): the eco value (A_ECOVALOR, per unit) charged on the
''' lines of the period, quantity and total per product (report CR_PCF196).
''' </summary>
Public Class PCFMAP_196_Ecovalores
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        xRpt = "CR_PCF196.rpt" : xTmp = "T0000196" : xTag = "PRODUCT"
        xSpec = "PRODUCT,C,12;NAME,C,40;QUANT,N,14,3;ECOVALOR,N,15,5;TOTAL,N,14,2"
    End Sub

    Protected Overrides Sub xLinha()
        Dim e As Double = sx_GetDouble("A_ECOVALOR")
        If e = 0 Then Exit Sub
        Dim p As String = sx_GetString("A_PRODUCT"), n As String = sx_GetString("A_DESC_1")
        xAcha(p, "PRODUCT", p, "NAME", n)
        sx_PutDouble("ECOVALOR", e)
        xSoma("QUANT", xQty)
        xSoma("TOTAL", Math.Round(xQty * e, 2))
    End Sub
End Class
