Imports Apollo.ApolloAPI

''' <summary>Deletes the supplier order at record mPointer1 of PCFENC with its lines, when nothing was delivered.</summary>
Public Class PCFF27_Elimina_Encomenda

    Dim mNum As String
    ''' <summary>
    ''' mDelivered is the sum of I_DELIVERE over all the order's lines, taken at load. For example,
    ''' lines delivering 0, 2 and 0 give 2, and any nonzero total blocks deletion.
    ''' </summary>
    Dim mDelivered As Double

    Private Sub PCFF27_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        mNum = Trim(sx_GetString("E_NUMBER"))
        txtOrder.Text = mNum
        txtSupplier.Text = Trim(sx_GetString("E_SUPPLIER")) & " - " & Trim(sx_GetString("E_NAME"))
        txtDate.Text = pcDate("E_DATE").ToShortDateString
        txtTotal.Text = Format(sx_GetDouble("E_TOTAL"), "###,###,##0.00")
        sx_Close()
        pcCols(gridItems, "cLin|Line|40", "cPro|Product|100", "cDes|Description|220", "nQty|Quantity|75", "nDel|Delivered|75")
        XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNum)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNum
            ' Each line is shown with its ordered and delivered quantity, so the user sees which
            ' lines hold deliveries.
            gridItems.Rows.Add(sx_GetString("I_LINHA"), Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")), sx_GetDouble("I_QUANT"), sx_GetDouble("I_DELIVERE"))
            mDelivered += sx_GetDouble("I_DELIVERE")
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The check uses the total computed when the form loaded; it does not read the lines again
        ' here.
        If mDelivered <> 0 Then MsgBox(xLang("Encomenda com entregas", "The order has deliveries and cannot be deleted", "Pedido con entregas", "???"), MsgBoxStyle.Critical) : Exit Sub
        If MsgBox(xLang("Elimina a encomenda ", "Delete order ", "Elimina el pedido ", "???") & mNum & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Exit Sub
        ' Record numbers are gathered first and deleted in a second pass, so the seek-and-skip
        ' scan is not run over records being deleted.
        Dim mRecs As New List(Of Integer)
        XUSE(fPCFEIT, "RW")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNum)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNum
            mRecs.Add(sx_RecNo()) : sx_Skip(1)
        Loop
        For Each r As Integer In mRecs
            sx_Go(r) : sx_Rlock(r) : sx_Delete() : sx_Commit()
        Next
        sx_Close()
        ' The lines are deleted before the header. The header is reached by its record number
        ' mPointer1, not by seeking the order number.
        XUSE(fPCFENC, "RW")
        sx_Go(mPointer1) : sx_Rlock(mPointer1) : sx_Delete() : sx_Commit()
        sx_Close()
        ' mPointer is reset so the list, when refreshed, does not start from the deleted record.
        mPointer = 0
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
