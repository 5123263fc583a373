''' <summary>Header of the supplier document at record mPointer1 of PCFENT: the PCF211 screen in edit mode.</summary>
Public Class PCF212_FctHdr_Mod
    Inherits PCF211_Novo_Documento

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "Modify"
        End Get
    End Property

End Class
