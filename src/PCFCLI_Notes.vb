''' <summary>
''' Notes of the client at record mPointerP2, kept in PCFMEM under type "C" and the client code
''' (the same notes the client card shows).
''' </summary>
Public Class PCFCLI_Notes

    Private Sub PCFCLI_Notes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCliFromPointer()
        lHeader.Text = "Notes of client " & Trim(zCliCode) & " - " & Trim(zCliName)
        xGetNotes("C", zCliCode)
        sNotes.Text = mNotesText
        mOrigNotes = Trim(mNotesText)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Trim(sNotes.Text) <> mOrigNotes Then xSaveNotes("C", zCliCode, Trim(sNotes.Text))
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
