' Form that builds its designer controls when constructed and frees the designer's component
' container when disposed.
Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    Private xTable2 As New Data.DataTable("Items")

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
