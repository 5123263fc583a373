''' <summary>Deletes the payable at record mPointer1 of PCFPAY: the PCF720_Add_Item screen in "Delete" mode.</summary>
Public Class PCF723_Del_Item
    Inherits PCF720_Add_Item

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "Delete"
        End Get
    End Property

End Class
