Imports Apollo.ApolloAPI

''' <summary>
''' Product search of the product list. mFindInd chooses the key ("Cod" code, "Nom" name, "Ref"
''' supplier reference, "Gen" generic reference); the nearest product at or after the text becomes
''' the first row of the list (mPointerP1) in that order (mSeqP), which the list shows on return.
''' </summary>
Public Class PCFPRO_Pesquisa

    Private mOrder As Integer = 1

    Private Sub PCFPRO_Pesquisa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Select Case mFindInd
            Case "Nom" : mOrder = 2 : lKey.Text = xLang("Descrição", "Name", "Descripción", "???")
            Case "Ref" : mOrder = 3 : lKey.Text = xLang("Ref. Fornecedor", "Supplier Ref", "Ref. Proveedor", "???")
            Case "Gen" : mOrder = 4 : lKey.Text = xLang("Ref. Genérica", "Generic Ref", "Ref. Genérica", "???")
            Case Else : mOrder = 1 : lKey.Text = xLang("Código", "Code", "Código", "???")
        End Select
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim mKey As String = sKey.Text.TrimEnd()
        If Trim(mKey) = "" Then Exit Sub
        XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO" & mOrder))
        sx_SetSoftSeek(True)
        ' Names are stored as typed, so a name is tried as typed and then in capitals.
        sx_Seek(mKey)
        If mOrder = 2 AndAlso Not sx_Found() Then sx_Seek(UCase(mKey))
        sx_SetSoftSeek(False)
        If sx_Eof() Then
            sx_Close()
            MsgBox(xLang("Não encontrado", "Not found", "No encontrado", "???"), MsgBoxStyle.Information)
            Exit Sub
        End If
        mPointerP1 = sx_RecNo()
        mPointerP2 = mPointerP1
        sx_Close()
        mSeqP = mOrder
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
