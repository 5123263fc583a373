''' <summary>
''' Report of client order lines (CR_PCFL33S: PCFICL with their order's header), selected as PCFL32S
''' selects the orders: by mFunction, dates and client.
''' </summary>
Public Class PCFMAP_L33_Itens_Encomendas_Sel
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        mItems = True
    End Sub
End Class
