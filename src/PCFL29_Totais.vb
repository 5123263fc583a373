''' <summary>
''' Totals of the document being edited (mNumber): the items screens of client documents (PCF120,
''' list PCF180) and of client orders (PCFL23, list PCFL80, told apart by mModulo) open it with
''' "T" or the Totals menu. The document is summed again, so the figures match its lines.
''' Cost, profit and margin are shown only to operators allowed to see profitability.
''' </summary>
Public Class PCFL29_Totais

    Private Sub PCFL29_Totais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xOrder As Boolean = (mModulo = "PCFL80")
        If xOrder Then
            xCalcEncCli(mNumber)
            lblDoc.Text = "Order " & Trim(mNumber)
        Else
            xCalcDocCli(mNumber)
            xDefineDocName(mDocTp)
            lblDoc.Text = mDocName & " " & Trim(mNumber)
        End If
        xRow("Gross", mTotGross)
        xRow("Discount", mTotDesct)
        xRow("Net", mTotLiq)
        xRow("VAT", mTotIva)
        xRow("Total", mTotComIva)
        If mAutorizaRentabilidades = "S" Then
            xRow("Cost", mTotCusto)
            xRow("Profit", mTotLucro)
            xRow("Margin %", mMargem)
        End If
    End Sub

    Private Sub xRow(ByVal mCaption As String, ByVal mValue As Double)
        Dim n As Integer = tblTot.RowCount
        tblTot.RowCount = n + 1
        tblTot.RowStyles.Add(New RowStyle(SizeType.Absolute, 24))
        tblTot.Controls.Add(New Label With {.Text = mCaption, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, 0, n)
        tblTot.Controls.Add(New Label With {.Text = Format(mValue, "##,###,##0.00"), .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleRight}, 1, n)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub
End Class
