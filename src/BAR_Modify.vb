' A form for editing one record of the fPSIBAR table, the record at position mPointer1. Load
' copies its fields into the text boxes. Confirm checks them, rejects a product code or barcode
' already held by another record, writes the fields back and sets mResult. Cancel closes the form
' without writing.
Imports Apollo.ApolloAPI
Public Class BAR_Modify

    Private Sub BAR_Modify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temp

        temp = XUSE(fPSIBAR, "SHARE")
        sx_Go(mPointer1)

        sProd.Text = Trim(sx_GetString("B_REF"))
        sNome.Text = Trim(sx_GetString("B_NOME"))
        sCor.Text = Trim(sx_GetString("B_COR"))
        sPack.Text = Trim(sx_GetString("B_Pack"))
        sBarras.Text = Trim(sx_GetString("B_BARRAS"))

        sx_Close()
    End Sub

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Dispose()
    End Sub

    Private Sub btnConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirma.Click

        ' Checks run in order: product code, barcode, name. The first failure shows a message and
        ' returns before the table is opened.
        If Trim(sProd.Text) = "" Then
            MsgBox("Não adicionou entrada")
            Exit Sub
        Else
            If Len(Trim(sProd.Text)) <> 8 Then
                MsgBox("Cod de Prod must be 8 characters")
                Exit Sub
            End If
        End If

        If Trim(sBarras.Text) = "" Then
            MsgBox("Barcode necessita ser introduzido")
            Exit Sub
        Else
            If Len(Trim(sBarras.Text)) <> 13 Then
                MsgBox("Cod de Barras must be 13 characters")
                Exit Sub
            End If
        End If

        If Trim(sNome.Text) = "" Then
            MsgBox("Product Name necessita ser introduzido")
            Exit Sub
        End If

        Dim temp
        temp = XUSE(fPSIBAR, "RW")
        ' The PSIBAR2 tag searches by product code. A match on mPointer1 itself is allowed, so an
        ' unchanged code passes. Each rejection closes the table before returning.
        sx_SetOrder(sx_TagArea("PSIBAR2"))
        sx_Seek(Trim(sProd.Text))
        If sx_Eof() = 0 AndAlso sx_RecNo() <> mPointer1 Then
            MsgBox("Esse Cod de Product already exists")
            sx_Close()
            Exit Sub
        End If

        sx_SetOrder(sx_TagArea("PSIBAR1"))
        sx_Seek(Trim(sBarras.Text))
        If sx_Eof() = 0 AndAlso sx_RecNo() <> mPointer1 Then
            MsgBox("Esse Cod de Barras already exists")
            sx_Close()
            Exit Sub
        End If

        Dim mReg

        ' The seeks moved the record pointer, so it must return to the edited record before
        ' locking and writing.
        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())

        sx_PutString("B_REF", Trim(sProd.Text))
        sx_PutString("B_NOME", sNome.Text)
        sx_PutString("B_COR", sCor.Text)
        sx_PutString("B_Pack", sPack.Text)
        sx_PutString("B_BARRAS", Trim(sBarras.Text))
        sx_Commit()
        sx_Close()

        ' "1" tells the caller the record was saved. Cancel leaves mResult unchanged.
        mResult = "1"
        Me.Dispose()

    End Sub
End Class
