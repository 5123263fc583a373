''' <summary>
''' Form class whose only code is an empty click handler for Label1.
''' </summary>
Public Class PCF126_Bobine

    Private Sub Label1_Click(sender As Object, e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
