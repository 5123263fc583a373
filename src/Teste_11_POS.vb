Imports Apollo.ApolloAPI

''' <summary>
''' Test 11, point of sale: products (code and quantity) are added to a ticket at their price 1
''' with VAT; Print sends the ticket to the receipt printer, here its stand-in (stubs/Hosts),
''' which prints it and answers with the lines and the total it took.
''' </summary>
Public Class Teste_11_POS
    Private mTicket As New List(Of String), mTotal As Double

    Private Sub Teste_11_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Test 11 - POS" : Label1.Text = "Product" : Label2.Text = "Quantity"
        sText2.Text = "1" : btnGo.Text = "Add" : btnGo2.Text = "Print ticket" : sOut.ReadOnly = True
        Me.AcceptButton = btnGo
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim q As Double = Val(sText2.Text)
        If q <= 0 Then q = 1
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(Trim(sText1.Text))
        If sx_Eof() <> 0 OrElse Trim(sx_GetString("P_PRODUCT")) <> Trim(sText1.Text) Then
            sx_Close() : MsgBox("Product does not exist", MsgBoxStyle.Exclamation) : sText1.Focus() : Exit Sub
        End If
        Dim v As Double = Math.Round(q * sx_GetDouble("P_VEN1E") * (1 + sx_GetDouble("P_IVA") / 100), 2)
        mTicket.Add(Strings.Left(Trim(sx_GetString("P_NAME")), 20).PadRight(20) & Format(q, "0.###").PadLeft(6) & Format(v, "0.00").PadLeft(10))
        sx_Close()
        mTotal += v
        sOut.Text = Join(mTicket.ToArray(), vbLf) & vbLf & StrDup(36, "-"c) & vbLf & "TOTAL".PadRight(26) & Format(mTotal, "0.00").PadLeft(10)
        sText1.Text = "" : sText2.Text = "1" : sText1.Focus()
    End Sub

    Private Sub btnGo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo2.Click
        If mTicket.Count = 0 Then Exit Sub
        MsgBox(Hosts.ReceiptPrinter.Exchange(Format(mTotal, "0.00") & "|" & Join(mTicket.ToArray(), "|")), MsgBoxStyle.Information)
        mTicket.Clear() : mTotal = 0 : sOut.Text = ""
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
