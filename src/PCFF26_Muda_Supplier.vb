Imports Apollo.ApolloAPI

''' <summary>Moves the supplier order at record mPointer1 of PCFENC, with its lines (PCFEIT), to another supplier.</summary>
Public Class PCFF26_Muda_Supplier

    ''' <summary>
    ''' mNum and mOld are read once on load. The OK handler uses mNum to find the order's lines, and
    ''' compares against mOld to ignore picking the current supplier.
    ''' </summary>
    Dim mNum, mOld As String

    Private Sub PCFF26_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        XUSE(fPCFENC, "SHARE")
        sx_Go(mPointer1)
        ' Both values are trimmed, so the later comparisons against the chosen code and against
        ' I_NUMBER ignore field padding.
        mNum = Trim(sx_GetString("E_NUMBER")) : mOld = Trim(sx_GetString("E_SUPPLIER"))
        txtOrder.Text = mNum
        txtOld.Text = mOld & " - " & Trim(sx_GetString("E_NAME"))
        sx_Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mCod As String = pcCode(cboSupplier.Text), mName As String = pcSupplierName(mCod)
        If mName Is Nothing Then MsgBox(xLang("Fornecedor não existe", "Supplier does not exist", "Proveedor no existe", "???"), MsgBoxStyle.Exclamation) : Exit Sub
        ' Picking the supplier the order already has writes nothing and leaves the form open.
        If mCod = mOld Then Exit Sub
        XUSE(fPCFENC, "RW")
        ' The header record is locked before its supplier code and name are overwritten.
        sx_Go(mPointer1) : sx_Rlock(mPointer1)
        sx_PutString("E_SUPPLIER", mCod) : sx_PutString("E_NAME", mName)
        sx_Commit() : sx_Close()
        ' Record numbers are collected first and the lines are rewritten afterwards, so the scan
        ' along PCFEIT5 finishes before any line is changed.
        Dim mRecs As New List(Of Integer)
        XUSE(fPCFEIT, "RW")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        sx_Seek(mNum)
        ' The loop stops at the first line with another number, so an order's lines must sit
        ' together under PCFEIT5.
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_NUMBER")) = mNum
            mRecs.Add(sx_RecNo()) : sx_Skip(1)
        Loop
        For Each r As Integer In mRecs
            sx_Go(r) : sx_Rlock(r) : sx_PutString("I_SUPPLIER", mCod) : sx_Commit()
        Next
        sx_Close()
        MsgBox(xLang("Encomenda passou para ", "Order moved to ", "Pedido pasó a ", "???") & mCod & " " & mName, MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
