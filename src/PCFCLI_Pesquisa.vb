Imports Apollo.ApolloAPI

''' <summary>
''' Search of the client (mCallFrom "C") or supplier ("F") list by code, name or VAT number
''' (mFindInd "Cod", "Nom", "Sin"/"Vat"/"Ref"): the list then shows its page from the record found
''' (mPointerP1) in that order (mSeqP 1, 2 or 3), with no filter.
''' </summary>
Public Class PCFCLI_Pesquisa

    Private mSeqFind As Integer

    Private Sub PCFCLI_Pesquisa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mFindInd
            Case "Cod" : mSeqFind = 1 : lText.Text = "Code"
            Case "Nom" : mSeqFind = 2 : lText.Text = "Name"
            Case Else : mSeqFind = 3 : lText.Text = "VAT number"
        End Select
        Me.Text = IIf(mCallFrom = "F", "Search suppliers", "Search clients") & " by " & LCase(lText.Text)
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim x As String = Trim(sText.Text)
        If x = "" Then MsgBox(lText.Text & " must be entered", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        Dim xFile As String = IIf(mCallFrom = "F", fPCFFOR, fPCFCLI)
        XUSE(xFile, "SHARE")
        sx_SetOrder(sx_TagArea(IIf(mCallFrom = "F", "PCFFOR", "PCFCLI") & mSeqFind))
        ' Soft seek: the first record at or after the text; codes are kept in capitals.
        sx_SetSoftSeek(True)
        sx_Seek(IIf(mSeqFind = 2, x, UCase(x)))
        sx_SetSoftSeek(False)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Not found", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        End If
        mPointerP1 = sx_RecNo()
        sx_Close()
        mSeqP = mSeqFind
        mFilter = ""
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCFCLI_Pesquisa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then btnOk.PerformClick()
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
