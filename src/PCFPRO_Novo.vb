Imports Apollo.ApolloAPI

''' <summary>
''' New product, opened from every list and item screen. The family chosen gives the start of the
''' code (the product list filters families by that prefix). Save appends the product to PCFPRO
''' when its code is free, and leaves mProduct and mPointerP2 on the new record for the caller.
''' </summary>
Public Class PCFPRO_Novo

    ''' <summary>
    ''' The family list starts with a blank item, which leaves the code as typed; each family
    ''' follows as its code, a space and its name, and sFam_SelectionChangeCommitted reads the code
    ''' back out of that text.
    ''' </summary>
    Private Sub PCFPRO_Novo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sFam.Items.Add("")
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sFam.Items.Add(Trim(sx_GetString("F_CODE")) & " " & Trim(sx_GetString("F_NAME")))
            sx_Skip(1)
        Loop
        sx_Close()
        ' The same four units as the product card.
        sUn.Items.AddRange(New Object() {"Mts", "Km", "Kg", "Hrs"})
        ' Only the first letter of the chosen text is stored, so these entries must keep M, S and
        ' O as their first character.
        sMatSer.Items.AddRange(New Object() {"M - Material", "S - Service", "O - Other"})
        sMatSer.SelectedIndex = 0
        sIVA.Items.AddRange(New Object() {CStr(mIva3), CStr(mIva2), CStr(mIva1), "0"})
        ' Rates are offered as text in the order mIva3, mIva2, mIva1, zero, and the first is the
        ' default.
        sIVA.Text = CStr(mIva3)
        sVen1E.Text = "0" : sCusto.Text = "0" : sStkMin.Text = "0"
        ' A limit of 0 or less leaves the code length free, both here and in the save check.
        If mProdlen > 0 Then sProduct.MaxLength = mProdlen
    End Sub

    Private Sub PCFPRO_Novo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        sProduct.Focus()
    End Sub

    ''' <summary>Picking a family puts its code at the start of an empty (or other-family) code.</summary>
    Private Sub sFam_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles sFam.SelectionChangeCommitted
        ' The family code is the text before the first space, so the blank item gives "" and
        ' changes nothing; with "AB Cables" picked, a code "" or "XY1" becomes "AB", while "AB12"
        ' is kept because it already starts with the family.
        Dim mFam As String = Trim(Split(sFam.Text & " ", " ")(0))
        If mFam <> "" AndAlso Not Trim(sProduct.Text).StartsWith(mFam) Then sProduct.Text = mFam
        sProduct.Focus()
        ' The caret goes to the end so that the user types the rest of the code after the prefix.
        sProduct.SelectionStart = Len(sProduct.Text)
    End Sub

    Private Function xNum(ByVal s As String) As Double
        If IsNumeric(Trim(s)) Then Return CDbl(Trim(s))
        Return 0
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Codes are stored in capitals, so the duplicate seek and the saved value both use this
        ' form.
        Dim mCode As String = UCase(Trim(sProduct.Text))
        If mCode = "" Then
            MsgBox(xLang("Indique o código do produto", "Product code must be entered", "Indique el código del producto", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Item screens only accept codes of exactly mProdlen characters.
        If mProdlen > 0 AndAlso Len(mCode) <> mProdlen Then
            MsgBox("The lenght of the Product Code must be " & mProdlen & " characters.", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Trim(sName.Text) = "" Then
            MsgBox(xLang("Indique a descrição", "Product description must be entered", "Indique la descripción", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(mCode)
        ' The seek alone does not prove a match; only a record whose trimmed code equals mCode
        ' counts as a duplicate.
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = mCode Then
            sx_Close()
            MsgBox(xLang("Produto já existe", "Product already exists", "Producto ya existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The new blank record is locked before its fields are filled and unlocked after the
        ' commit.
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("P_PRODUCT", mCode)
        sx_PutString("P_NAME", Trim(sName.Text))
        sx_PutString("P_NAME_ENG", Trim(sNameEng.Text))
        sx_PutString("P_REF", Trim(sRef.Text))
        sx_PutString("P_REF_GEN", Trim(sRefGen.Text))
        sx_PutString("P_BARRAS", Trim(sBarras.Text))
        sx_PutString("P_UN", Trim(sUn.Text))
        ' Appending "M" makes an empty selection save as material.
        sx_PutString("P_MATSER", Mid(sMatSer.Text & "M", 1, 1))
        sx_PutDouble("P_IVA", xNum(sIVA.Text))
        sx_PutString("P_IVA_TP", "+")
        sx_PutDouble("P_VEN1E", xNum(sVen1E.Text))
        sx_PutDouble("P_CUSTO", xNum(sCusto.Text))
        ' P_EPMC of the new product starts equal to the cost typed.
        sx_PutDouble("P_EPMC", xNum(sCusto.Text))
        sx_PutDouble("P_STK_MIN", xNum(sStkMin.Text))
        sx_PutString("P_STATUS", "A")
        sx_PutDateString("P_ADDED", Today)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        ' The record number is taken before the table closes; together with mProduct and mProdName
        ' it lets the caller go straight to the new product.
        mPointerP2 = sx_RecNo()
        sx_Close()
        mProduct = mCode
        mProdName = Trim(sName.Text)
        MsgBox(xLang("Produto adicionado", "Product added to the Products file", "Producto añadido", "???"), MsgBoxStyle.Information)
        Me.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
