''' <summary>
''' Notes of the document selected in the list that opened it (mNumber): kept in PCFMEM under type
''' "F" for invoices (PCF180, as the invoice screens keep them), "O" for quotations (PCFK80) and
''' "E" for client orders (PCFL80).
''' </summary>
Public Class PCFL27_Notas
    Private mTipo As String

    Private Sub PCFL27_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mModulo
            Case "PCF180" : mTipo = "F" : lblTitle.Text = "Notes of document " & Trim(mNumber)
            Case "PCFK80" : mTipo = "O" : lblTitle.Text = "Notes of quotation " & Trim(mNumber)
            Case Else : mTipo = "E" : lblTitle.Text = "Notes of order " & Trim(mNumber)
        End Select
        If Trim(mCliCode) <> "" Then lblTitle.Text = lblTitle.Text & " - " & Trim(mCliCode)
        xGetNotes(mTipo, mNumber)
        mOrigNotes = Trim(mNotesText)
        sNotes.Text = mOrigNotes
        sNotes.SelectionStart = sNotes.Text.Length
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Trim(sNotes.Text) <> mOrigNotes Then xSaveNotes(mTipo, mNumber, Trim(sNotes.Text))
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
