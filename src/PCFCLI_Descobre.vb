''' <summary>
''' Finds clients (mCallFrom "C") or suppliers ("F") whose name contains a piece of text: sets
''' mFilter to the query the list then runs under name order; Cancel leaves mFilter blank.
''' </summary>
Public Class PCFCLI_Descobre

    Private Sub PCFCLI_Descobre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mFilter = ""
        Me.Text = IIf(mCallFrom = "F", "Find text in the supplier name", "Find text in the client name")
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Quotes are dropped so the text cannot end the literal; the search ignores case.
        Dim x As String = UCase(Trim(Replace(Replace(sText.Text, "'", ""), """", "")))
        If x = "" Then MsgBox("Text to find must be entered", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        mFilter = "'" & x & "' $ UPPER(" & IIf(mCallFrom = "F", "F_NAME", "C_NAME") & ")"
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        mFilter = "" : Me.Dispose()
    End Sub

    Private Sub PCFCLI_Descobre_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then btnOk.PerformClick()
        If e.KeyCode = Keys.Escape Then mFilter = "" : Me.Dispose()
    End Sub
End Class
