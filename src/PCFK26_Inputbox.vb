''' <summary>
''' Asks for the unit price of a line whose product has none. The callers (client document items,
''' supplier document items, client order items) open it when mUnit is 0 and then write the line
''' with mUnit, so OK leaves the price typed in mUnit and Cancel leaves mUnit as it was.
''' </summary>
Public Class PCFK26_Inputbox

    Private Sub PCFK26_Inputbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sUnit.Text = Format(mUnit, IIf(mDec = 5, "0.00000", "0.00"))
        sUnit.SelectAll()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim s As String = Trim(sUnit.Text)
        If Not IsNumeric(s) OrElse CDbl(s) < 0 Then
            MsgBox("Please enter a valid price", MsgBoxStyle.Exclamation, mSystemName)
            sUnit.Focus()
            Exit Sub
        End If
        mUnit = Math.Round(CDbl(s), IIf(mDec = 5, 5, 2))
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
