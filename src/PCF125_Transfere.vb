''' <summary>
''' Transfers pending client order lines into the client document being edited (mNumber, client
''' mCliCode, items screen PCF120). Every open order line of the client with a quantity still to
''' deliver is listed with that quantity in "To transfer", which can be lowered; the ticked lines
''' become lines of the document and are delivered on their order (PCF128_Copy_Itens procedures).
''' </summary>
Public Class PCF125_Transfere
    Private xLinhas As New List(Of Dictionary(Of String, Object))
    Private xRecs As New List(Of Integer)

    Private Sub PCF125_Transfere_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xDefineDocName(mDocTp)
        PCF128_Copy_Itens.xColunas(Grid1)
        Grid1.Columns.Add("Order", "Order")
        Grid1.Columns("Order").ReadOnly = True
        Grid1.Columns.Add("Transfer", "To transfer")
        PCF128_Copy_Itens.xLeEncomenda("", mCliCode, xLinhas, xRecs)
        For Each d In xLinhas
            PCF128_Copy_Itens.xMostra(Grid1, d)
            Dim r As DataGridViewRow = Grid1.Rows(Grid1.Rows.Count - 1)
            r.Cells("Order").Value = Trim(d("A_ENCNUM")) & "/" & d("A_ENCLIN")
            r.Cells("Transfer").Value = d("A_QUANT")
            r.Cells("Sel").Value = False
        Next
        Label1.Text = "Pending orders of client " & Trim(mCliCode) & " " & Trim(mCliName) & "  ->  " & mDocName & " " & Trim(mNumber)
        If xLinhas.Count = 0 Then Label1.Text &= "   (no pending items)"
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Grid1.EndEdit()
        For i = 0 To xLinhas.Count - 1
            Dim q As Object = Grid1.Rows(i).Cells("Transfer").Value
            If Grid1.Rows(i).Cells("Sel").Value = True AndAlso (Not IsNumeric(q) OrElse CDbl(q) <= 0 OrElse CDbl(q) > xLinhas(i)("A_QUANT")) Then
                MsgBox("Line " & (i + 1) & ": the quantity to transfer must be above 0 and at most the pending quantity", MsgBoxStyle.Exclamation, mSystemName)
                Exit Sub
            End If
        Next
        Dim n As Integer = 0
        For i = 0 To xLinhas.Count - 1
            If Grid1.Rows(i).Cells("Sel").Value = True Then
                xLinhas(i)("A_QUANT") = CDbl(Grid1.Rows(i).Cells("Transfer").Value)
                If Not PCF128_Copy_Itens.xAddLine(mNumber, xLinhas(i)) Then MsgBox("Document " & mNumber & " not found", MsgBoxStyle.Critical) : Exit Sub
                PCF128_Copy_Itens.xEntrega(xRecs(i), xLinhas(i)("A_QUANT"), mNumber)
                n += 1
            End If
        Next
        If n = 0 Then Exit Sub
        xCalcDocCli(mNumber)
        MsgBox(n & " items transferred to " & mDocName & " " & Trim(mNumber), MsgBoxStyle.Information, mSystemName)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
