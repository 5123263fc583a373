Imports Apollo.ApolloAPI

''' <summary>
''' Test 9, xHarbour: reads a dBase table as an xHarbour program would (USE, LOCATE FOR, LIST),
''' through the same table engine: the table, an optional FOR condition in xBase, the first 200
''' records that satisfy it.
''' </summary>
Public Class Teste_09_xHarbour
    Private Sub Teste_09_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 9 - xHarbour" : Label1.Text = "USE" : Label2.Text = "FOR"
        sText1.Text = fPCFCLI : btnGo.Text = "LIST" : btnGo2.Visible = False
        sOut.ReadOnly = True : sOut.WordWrap = False
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim mFile As String = Trim(sText1.Text)
        If sx_Use(mFile, "XHB", OPEN_READONLY, SDEFOX) = 0 Then MsgBox("Cannot open " & mFile, MsgBoxStyle.Exclamation) : Exit Sub
        If Trim(sText2.Text) <> "" AndAlso sx_SetFilter(Trim(sText2.Text)) = 0 Then sx_Close() : MsgBox("Invalid condition", MsgBoxStyle.Exclamation) : Exit Sub
        Dim b As New System.Text.StringBuilder, n As Integer = 0, mFields As New List(Of String)
        Do While sx_FieldName(mFields.Count + 1) <> "" AndAlso mFields.Count < 8
            mFields.Add(sx_FieldName(mFields.Count + 1))
        Loop
        b.AppendLine("Record#  " & Join(mFields.ToArray(), "  "))
        sx_GoTop()
        Do While sx_Eof() = 0 AndAlso n < 200
            b.Append(Format(sx_RecNo(), "0000000") & "  ")
            For Each f As String In mFields : b.Append(sx_GetString(f) & "  ") : Next
            b.AppendLine() : n += 1 : sx_Skip(1)
        Loop
        sx_Close()
        sOut.Text = b.ToString() & vbLf & n & " records"
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
