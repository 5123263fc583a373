Imports Apollo.ApolloAPI

''' <summary>
''' Control of supplier orders: the pending lines (PCFEIT status "A") of one supplier or all, with
''' ordered, delivered and missing quantity, expected date and days late; a line can be closed
''' (nothing more is expected), which closes its order when it was the last one open.
''' </summary>
Public Class PCFF79_Controlo_de_Encomendas

    Private Sub PCFF79_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        ' The blank first entry is the all-suppliers choice; xShow lists every supplier when the
        ' code it gets is empty.
        cboSupplier.Items.Insert(0, "")
        pcCols(gridLines, "cNum|Order|60", "cFor|Supplier|70", "cPro|Product|100", "cDes|Description|180", "nQty|Ordered|70",
               "nDel|Delivered|70", "nPen|Missing|70", "cPrev|Expected|80", "nAtr|Days late|60", "nRec|Rec|10")
        ' The hidden nRec column keeps each line's record number, which Close line uses to reach
        ' the record.
        gridLines.Columns("nRec").Visible = False
        xShow()
    End Sub

    ''' <summary>
    ''' The same handler runs on the check box, so ticking or clearing it reloads the list at once.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click, chkLate.CheckedChanged
        xShow()
    End Sub

    Private Sub xShow()
        gridLines.Rows.Clear()
        Dim mCod As String = pcCode(cboSupplier.Text)
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT7"))
        ' The seek key is "A" followed by the supplier code under PCFEIT7. The loop ends at the
        ' first line that is not status A or, for one supplier, belongs to another, so those lines
        ' must sit together in that order.
        sx_Seek("A" & mCod)
        Do While sx_Eof() = 0 AndAlso sx_GetString("I_STATUS") = "A" AndAlso (mCod = "" OrElse Trim(sx_GetString("I_SUPPLIER")) = mCod)
            ' Days late is today minus the expected date, with negatives raised to 0. A line
            ' expected 3 days from now gives −3, shown as 0; one expected 5 days ago gives 5.
            Dim mPrev As Date = pcDate("I_PREVISTA"), mAtr As Integer = Math.Max(0, CInt((Today - mPrev).TotalDays))
            ' With the check box ticked, only lines at least one day late are added.
            If Not chkLate.Checked OrElse mAtr > 0 Then
                gridLines.Rows.Add(Trim(sx_GetString("I_NUMBER")), Trim(sx_GetString("I_SUPPLIER")), Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")),
                                   sx_GetDouble("I_QUANT"), sx_GetDouble("I_DELIVERE"), sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE"),
                                   mPrev.ToShortDateString, mAtr, sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub btnCloseLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseLine.Click
        If gridLines.CurrentRow Is Nothing Then Exit Sub
        Dim r As DataGridViewRow = gridLines.CurrentRow
        If MsgBox(xLang("Fecha a linha de ", "Close the line of ", "Cierra la línea de ", "???") & r.Cells("cPro").Value & xLang(" da encomenda ", " in order ", " del pedido ", "???") & r.Cells("cNum").Value & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        XUSE(fPCFEIT, "RW")
        ' Status C takes the line out of the A lines that xShow lists.
        sx_Go(CInt(r.Cells("nRec").Value)) : sx_Rlock(sx_RecNo()) : sx_PutString("I_STATUS", "C") : sx_Commit()
        sx_Close()
        ' The order number is passed on only after the line is written and the item file is
        ' closed.
        PCFF23_ListItems.xEncStatus(CStr(r.Cells("cNum").Value))
        ' The list is rebuilt, so the closed line drops out.
        xShow()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
