''' <summary>Changes the payable at record mPointer1 of PCFPAY: the PCF720_Add_Item screen in "Modify" mode.</summary>
Public Class PCF722_Mod_Item
    Inherits PCF720_Add_Item

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "Modify"
        End Get
    End Property

End Class
