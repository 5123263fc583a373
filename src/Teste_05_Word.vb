''' <summary>
''' Test 5, Word document: the text typed is saved as a document Word opens (rich text, .rtf) in the
''' temporary folder, and a saved document is read back.
''' </summary>
Public Class Teste_05_Word
    Private Sub Teste_05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 5 - Word" : Label1.Text = "Document" : Label2.Text = "Title"
        sText1.Text = mTempFolder & "Teste5.rtf" : sText2.Text = mCompany
        btnGo.Text = "Save document" : btnGo2.Text = "Open document"
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim r As New RichTextBox
        r.SelectionFont = New Font("Arial", 16, FontStyle.Bold) : r.AppendText(sText2.Text & vbLf)
        r.SelectionFont = New Font("Arial", 10) : r.AppendText(sOut.Text)
        r.SaveFile(sText1.Text, RichTextBoxStreamType.RichText)
        MsgBox("Saved " & sText1.Text, MsgBoxStyle.Information)
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        If Not IO.File.Exists(sText1.Text) Then MsgBox("File not found", MsgBoxStyle.Exclamation) : Exit Sub
        sOut.LoadFile(sText1.Text, RichTextBoxStreamType.RichText)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
