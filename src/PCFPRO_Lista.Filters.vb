' Radio buttons and a clear button store the product list's stock filter text (mFilterPro) and
' sort code (mSeqP) in shared form fields, then call Show_Data to redisplay using them.
Imports System.Data.SqlClient

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    Private Sub rbCom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCom.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so this test reloads only for
        ' the newly selected option.
        If rbCom.Checked Then
            mPointerP1 = 0
            ' Keeps rows whose P_STK_INI plus P_STK_QUA is positive; 5 and -2 gives 3, so the row
            ' stays.
            mFilterPro = "(P_STK_INI+P_STK_QUA > 0)"
            Show_Data()
        End If
    End Sub

    Private Sub rbSem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSem.CheckedChanged
        If rbSem.Checked Then
            mPointerP1 = 0
            mFilterPro = "(P_STK_INI+P_STK_QUA = 0)"
            Show_Data()
        End If
    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        If rbTodos.Checked Then
            mPointerP1 = 0
            ' An empty filter applies no stock condition.
            mFilterPro = ""
            Show_Data()
        End If
    End Sub

    Private Sub rbCod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCod.CheckedChanged
        ' Without a Checked test, this runs on both checking and unchecking.
        mSeqP = CStr(1)
        Show_Data()
    End Sub

    Private Sub rbName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbName.CheckedChanged
        mSeqP = CStr(2)
        Show_Data()
    End Sub

    Private Sub rbForn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbForn.CheckedChanged
        mSeqP = CStr(3)
        Show_Data()
    End Sub

    Private Sub rbGen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbGen.CheckedChanged
        mSeqP = CStr(4)
        Show_Data()
    End Sub

    Private Sub btnLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpa.Click
        ' Leaves mPointerP1 and the selected stock radio button unchanged.
        mFilterPro = ""
        Show_Data()
    End Sub

End Class
