Imports System.Windows.Forms

''' <summary>
''' Pairs with the designer half and adds no members or event handlers.
''' </summary>
Public Class PCFEMP_Lista_Empregados

End Class
