''' <summary>
''' Documents of the client at record mPointerP2 (PCFFCT, PCFFCT2), by type, with the lines of the
''' selected one (PCFMOV type "2"). Prev/Next step through the clients in the list's order;
''' Print document prints the selected one, Print list the list.
''' </summary>
Public Class PCFFCT_Invoices_de_Cliente

    ''' <summary>
    ''' Holds the documents last shown, so Print list prints the same rows as Grid1.
    ''' </summary>
    Private dt As DataTable

    Private Sub PCFFCT_Invoices_de_Cliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sTypes.Items.AddRange(New Object() {"All", "F - Invoices", "C - Credit notes", "D - Debit notes", "G - Shipping documents", "$ - Cash sales", "P - Proforma invoices"})
        ' Setting SelectedIndex raises SelectedIndexChanged, which runs the first xShow.
        sTypes.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The client is reloaded from mPointerP2 on every call, so Prev/Next only change the pointer.
    ''' Index 0 ("All") passes an empty type code, and any other index passes its code.
    ''' </summary>
    Private Sub xShow()
        xcCliFromPointer()
        lHeader.Text = "Documents of client " & Trim(zCliCode) & " - " & Trim(zCliName)
        dt = xcDocs(fPCFFCT, "PCFFCT2", zCliCode, IIf(sTypes.SelectedIndex > 0, xcCode(sTypes), ""))
        xcShow(Grid1, dt)
        ' With no documents, Grid2 is refilled here so the previous lines don't linger. Otherwise
        ' the selection change in Grid1 fills it.
        If dt.Rows.Count = 0 Then xcShow(Grid2, xcLines("2", ""))
    End Sub

    Private Sub sTypes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sTypes.SelectedIndexChanged
        xShow()
    End Sub

    Private Sub Grid1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SelectionChanged
        ' The & "" turns a Nothing cell into a string.
        If Grid1.CurrentRow IsNot Nothing Then xcShow(Grid2, xcLines("2", Grid1.CurrentRow.Cells("NUMBER").Value & ""))
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim r As Integer = xcStep(fPCFCLI, "PCFCLI", mPointerP2, -1)
        ' A result of 0 or less leaves the pointer and the display unchanged.
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim r As Integer = xcStep(fPCFCLI, "PCFCLI", mPointerP2, 1)
        If r > 0 Then mPointerP2 = r : xShow()
    End Sub

    Private Sub btnDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoc.Click
        If Grid1.CurrentRow Is Nothing Then Exit Sub
        Dim xNum As String = Grid1.CurrentRow.Cells("NUMBER").Value & ""
        ' xPrintDoc reads mNumber and mDocTp, so both are set before the call.
        mNumber = xNum : mDocTp = Grid1.CurrentRow.Cells("TYPE").Value & "" : xPrintDoc(mFormatoInvoice, 1)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        xcPrint(dt, mTempFolder & "T0000DOC", "CR_PCFFCT_CLI.rpt", lHeader.Text)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
End Class
