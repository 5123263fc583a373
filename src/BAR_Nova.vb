' Validates a new product entry and appends it as one record to the table opened by XUSE. The
' product code (8 characters), barcode (13 characters) and name are checked first. Two index seeks
' then reject an existing code or barcode. Only after that is a record appended, filled and
' committed, mResult set to "1" and the form disposed.
Imports Apollo.ApolloAPI

Public Class BAR_Nova

    Private Sub BAR_Nova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Dispose()
    End Sub

    Private Sub btnConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirma.Click

        ' These checks run before the table is opened, so their early exits need no sx_Close.
        If (Trim(Me.sProd.Text) = "") Then
            MsgBox("Não adicionou entrada")
            Exit Sub
        ElseIf (Len(Trim(Me.sProd.Text)) <> 8) Then
            ' A wrong length stops here so the entry is not saved.
            MsgBox("Cod de Prod must be 8 characters")
            Exit Sub

        End If

        If (Trim(Me.sBarras.Text) = "") Then
            MsgBox("Barcode necessita ser introduzido")
            Exit Sub
        ElseIf (Len(Trim(Me.sBarras.Text)) <> 13) Then
            MsgBox("Cod de Barras must be 13 characters")
            Exit Sub

        End If

        If (Trim(Me.sNome.Text) = "") Then
            MsgBox("Product Name necessita ser introduzido")
            Exit Sub

        End If

        'check duplicates

        XUSE(RobotNet.fPSIBAR, "RW")
        sx_SetOrder(sx_TagArea("PSIBAR2"))
        sx_Seek(Trim(Me.sProd.Text))
        ' A seek that does not end at EOF found a matching key, and the table is closed before
        ' leaving.
        If sx_Eof = False Then
            MsgBox("Esse Cod de Prod already exists")
            sx_Close()
            Exit Sub
        End If

        sx_SetOrder(sx_TagArea("PSIBAR1"))
        sx_Seek(Trim(Me.sBarras.Text))
        If sx_Eof = False Then
            MsgBox("Esse Cod de Barras already exists")
            sx_Close()
            Exit Sub
        End If


        'insert record

        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        ' Keys are stored trimmed to match the trimmed values sought above.
        sx_PutString("B_REF", Trim(Me.sProd.Text))
        sx_PutString("B_NOME", Me.sNome.Text)
        sx_PutString("B_COR", Me.sCor.Text)
        sx_PutString("B_Pack", Me.sPack.Text)
        sx_PutString("B_BARRAS", Trim(Me.sBarras.Text))
        sx_Commit()
        sx_Close()
        mResult = "1"
        Me.Dispose()


    End Sub

End Class
