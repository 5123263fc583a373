''' <summary>Shows the payment at record mPointer1 of PCFPAG: the PCF782_Mod_Pagamento screen in "View" mode.</summary>
Public Class PCF781_View_Pagamento
    Inherits PCF782_Mod_Pagamento

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "View"
        End Get
    End Property

End Class
