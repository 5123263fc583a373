''' <summary>
''' Test 10, memos: reads and writes the notes memo of any record (PCFMEM, by type and key) with
''' xGetNotes and xSaveNotes, as the clients, products and documents keep their notes.
''' </summary>
Public Class Teste_10_Memos
    Private Sub Teste_10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 10 - Memos" : Label1.Text = "Type (C, P, F, E...)" : Label2.Text = "Key"
        sText1.MaxLength = 1 : sText1.CharacterCasing = CharacterCasing.Upper : sText1.Text = "C"
        btnGo.Text = "Read memo" : btnGo2.Text = "Save memo"
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        xGetNotes(sText1.Text, sText2.Text)
        sOut.Text = mNotesText
        If mNotesRecord = 0 Then MsgBox("No memo for " & sText1.Text & " " & sText2.Text, MsgBoxStyle.Information)
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        If Trim(sText1.Text) = "" Or Trim(sText2.Text) = "" Then MsgBox("Type and key are needed", MsgBoxStyle.Exclamation) : Exit Sub
        xSaveNotes(sText1.Text, sText2.Text, sOut.Text)
        MsgBox("Memo saved", MsgBoxStyle.Information)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
