''' <summary>Header of the supplier order at record mPointer1 of PCFENC: the PCFF11 screen in edit mode.</summary>
Public Class PCFF22_EncHdr_Mod
    Inherits PCFF11_Nova_Encomenda

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "Modify"
        End Get
    End Property

End Class
