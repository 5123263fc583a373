''' <summary>Deletes the payment at record mPointer1 of PCFPAG: the PCF782_Mod_Pagamento screen in "Delete" mode.</summary>
Public Class PCF783_Delete_Pagamento
    Inherits PCF782_Mod_Pagamento

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "Delete"
        End Get
    End Property

End Class
