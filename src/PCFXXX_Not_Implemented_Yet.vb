''' <summary>
''' Placeholder form whose return button simply disposes it, closing it.
''' </summary>
Public Class PCFXXX_Not_Implemented_Yet

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub
End Class
