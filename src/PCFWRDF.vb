''' <summary>
''' Find (and replace) for the text editor PCFWRD, which creates it and shares its editor in
''' PCFWRD.txtBox. Find Next selects the next occurrence after the caret (wrapping to the start
''' once); Replace changes the selected occurrence and finds the next; Replace All changes every one.
''' </summary>
Public Class PCFWRDF

    Private Function xFindNext() As Boolean
        Dim t As TextBox = PCFWRD.txtBox
        If t Is Nothing Or sFind.Text = "" Then Return False
        Dim mHow As StringComparison = IIf(chkCase.Checked, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
        Dim p As Integer = t.Text.IndexOf(sFind.Text, Math.Min(t.Text.Length, t.SelectionStart + t.SelectionLength), mHow)
        If p < 0 Then p = t.Text.IndexOf(sFind.Text, 0, mHow)
        If p < 0 Then
            MsgBox("""" & sFind.Text & """ not found", MsgBoxStyle.Information, "RobotNet")
            Return False
        End If
        t.Select(p, sFind.Text.Length)
        t.ScrollToCaret()
        Return True
    End Function

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFind.Click
        xFindNext()
    End Sub

    Private Sub btnReplace_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReplace.Click
        Dim t As TextBox = PCFWRD.txtBox
        If t Is Nothing Then Exit Sub
        If String.Compare(t.SelectedText, sFind.Text, Not chkCase.Checked) = 0 And sFind.Text <> "" Then
            t.SelectedText = sReplace.Text
            t.Modified = True
        End If
        xFindNext()
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReplaceAll.Click
        Dim t As TextBox = PCFWRD.txtBox
        If t Is Nothing Or sFind.Text = "" Then Exit Sub
        Dim n As Integer = 0
        t.Select(0, 0)
        Do While t.Text.IndexOf(sFind.Text, t.SelectionStart + t.SelectionLength, IIf(chkCase.Checked, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)) >= 0
            xFindNext()
            t.SelectedText = sReplace.Text
            n = n + 1
        Loop
        If n > 0 Then t.Modified = True
        MsgBox(n & " replaced", MsgBoxStyle.Information, "RobotNet")
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub

    Private Sub PCFWRDF_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' PCFWRD keeps this form for its whole life: closing only hides it.
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True : Me.Hide()
    End Sub
End Class
