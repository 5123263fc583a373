''' <summary>Shows the payable at record mPointer1 of PCFPAY: the PCF720_Add_Item screen in "View" mode.</summary>
Public Class PCF721_View_Item
    Inherits PCF720_Add_Item

    Protected Overrides ReadOnly Property Modo As String
        Get
            Return "View"
        End Get
    End Property

End Class
