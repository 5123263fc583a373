''' <summary>
''' Substring search of the product list: builds in mFilterPro the query of the products whose
''' description, references or code contain the text (any case); the list reloads with it when the
''' dialog leaves it set, and "Filter off" clears it.
''' </summary>
Public Class PCFPRO_Descobre

    Private Sub PCFPRO_Descobre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cbName.Checked = True
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Quotes would end the literal in the query, so they are dropped.
        Dim mText As String = UCase(Trim(Replace(Replace(sText.Text, "'", ""), """", "")))
        If mText = "" Then Exit Sub
        Dim mParts As New List(Of String)
        If cbName.Checked Then mParts.Add("'" & mText & "' $ UPPER(P_NAME)") : mParts.Add("'" & mText & "' $ UPPER(P_NAME_ENG)")
        If cbRef.Checked Then mParts.Add("'" & mText & "' $ UPPER(P_REF)") : mParts.Add("'" & mText & "' $ UPPER(P_REF_GEN)")
        If cbCode.Checked Then mParts.Add("'" & mText & "' $ UPPER(P_PRODUCT)")
        If mParts.Count = 0 Then Exit Sub
        mFilterPro = "(" & String.Join(" .OR. ", mParts.ToArray()) & ")"
        mPointerP1 = 0
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
