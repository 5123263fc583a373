Imports Apollo.ApolloAPI

''' <summary>
''' New supplier, opened from the supplier list and from every module list's toolbar
''' (miAddNewForn). Code and name are required: the lists, orders and documents find a supplier
''' by F_SUPPLIER and show F_NAME, so neither may be blank. A code already in PCFFOR is refused.
''' </summary>
Public Class PCFFOR_Novo

    Private Sub PCFFOR_Novo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xcCombo(sType, fPCFTIP, "T_CODE", "T_NAME")
    End Sub

    Private Sub PCFFOR_Novo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sForCode.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        zFornCode = UCase(Trim(sForCode.Text))
        zFornName = Trim(sForNm.Text)
        ' Both required fields are checked before the table is opened.
        If Len(zFornCode) = 0 Then
            MsgBox("Supplier code must be entered", MsgBoxStyle.Exclamation, mSystemName) : sForCode.Focus() : Exit Sub
        End If
        If Len(zFornName) = 0 Then
            MsgBox("Supplier name must be entered", MsgBoxStyle.Exclamation, mSystemName) : sForNm.Focus() : Exit Sub
        End If
        XUSE(fPCFFOR, "RW")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(zFornCode)
        If sx_Eof() = False AndAlso Trim(sx_GetString("F_SUPPLIER")) = zFornCode Then
            sx_Close()
            MsgBox("Supplier already exists", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("F_SUPPLIER", zFornCode)
        sx_PutString("F_NAME", zFornName)
        sx_PutString("F_CONTACT", sContact.Text)
        sx_PutString("F_SIN", sSin.Text)
        sx_PutString("F_ADDR_1", sAddr1.Text)
        sx_PutString("F_ADDR_2", sAddr2.Text)
        sx_PutString("F_CITY", sCity.Text)
        sx_PutString("F_POSTAL", sPostal.Text)
        sx_PutString("F_PTL_NM", sPtlNm.Text)
        sx_PutString("F_COUNTRY", sCountry.Text)
        sx_PutString("F_PHONE1", sPhone.Text)
        sx_PutString("F_TYPE", xcCode(sType))
        sx_PutString("F_STATUS", "A")
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        MsgBox("Supplier added to the Suppliers file", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub PCFFOR_Novo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub
End Class
