Imports Apollo.ApolloAPI

''' <summary>
''' Changes the number of the supplier document at record mPointer1 of PCFENT: the header, its
''' lines (PCFMOV type "1"), its payable (PCFPAY) and the payments made to it (PCFPAG R_FACTNUM).
''' </summary>
Public Class PCF230_Muda_Número

    Dim mCod, mOld As String

    Private Sub PCF230_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        mCod = Trim(sx_GetString("F_CLIENT")) : mOld = Trim(sx_GetString("F_NUMBER"))
        txtSupplier.Text = mCod & " - " & Trim(sx_GetString("F_NAME"))
        sx_Close()
        txtOld.Text = mOld
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mNew As String = Trim(txtNew.Text)
        If mNew = "" Or mNew = mOld Then Exit Sub
        XUSE(fPCFENT, "RW")
        sx_SetOrder(sx_TagArea("PCFENT6"))
        sx_Seek(mNew)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("F_NUMBER")) = mNew
            If Trim(sx_GetString("F_CLIENT")) = mCod Then
                sx_Close()
                MsgBox(xLang("Número já existe", "That number already exists for this supplier", "Número ya existe", "???"), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            sx_Skip(1)
        Loop
        sx_Go(mPointer1) : sx_Rlock(mPointer1)
        sx_PutString("F_NUMBER", mNew)
        sx_Commit() : sx_Close()
        xRenumera(fPCFMOV, "PCFMOV1", pcMovKey(mCod, mOld), "A_NUMBER", "A_CLIENT", mNew)
        xRenumera(fPCFPAY, "PCFPAY4", mOld, "P_DOCUM", "P_ACCOUNT", mNew)
        xRenumera(fPCFPAG, "", "", "R_FACTNUM", "R_ACCOUNT", mNew)
        mNumber = mNew
        MsgBox(xLang("Número alterado", "Document number changed", "Número cambiado", "???"), MsgBoxStyle.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes mNew in field mNumFld of the records of supplier mCod whose mNumFld is the old number
    ''' (found by seeking mKey on mTag, or by reading the whole table when there is no tag).
    ''' </summary>
    Private Sub xRenumera(ByVal mFile As String, ByVal mTag As String, ByVal mKey As String, ByVal mNumFld As String, ByVal mCodFld As String, ByVal mNew As String)
        Dim mRecs As New List(Of Integer)
        XUSE(mFile, "RW")
        If mTag <> "" Then
            sx_SetOrder(sx_TagArea(mTag))
            sx_Seek(mKey)
        Else
            sx_GoTop()
        End If
        Do While sx_Eof() = 0
            Dim ok As Boolean = Trim(sx_GetString(mNumFld)) = mOld
            If mTag <> "" And Not ok Then Exit Do
            If ok AndAlso Trim(sx_GetString(mCodFld)) = mCod Then mRecs.Add(sx_RecNo())
            sx_Skip(1)
        Loop
        For Each r As Integer In mRecs
            sx_Go(r) : sx_Rlock(r) : sx_PutString(mNumFld, mNew) : sx_Commit()
        Next
        sx_Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
