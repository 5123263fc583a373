' Fills the detail labels for one line item read from fPCFICL, and builds a product list in DT1
' that is bound to Grid2. xOpenProd checks the code typed in sProduct, confirms that a family or
' generic seek finds a record, stores the text in mControlField and calls xShowProducts.
' xShowProducts reads the shared mFilter, which must already hold "Fam", "Gen" or "Nom", to choose
' between a substring filter on P_NAME and a prefix scan over an ordered index. In the "Nom"
' branch it overwrites mFilter with the filter expression it builds.
Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves to record mItem and reads its quantity, price, discounts, VAT, rounding, currency,
    ''' rate and cost. The labels below read mUnitAfterDiscount, mLiq, mIvaAmt and mValComIva, so
    ''' those reads must stay after the xCalcItem call. The table is closed at the end.
    ''' </summary>
    Public Function xShowDetails(ByVal mItem)
        xUSE(fPCFICL, "SHARE")
        sx_Go(mItem)

        mQuant = sx_GetDouble("I_QUANT")
        mUnit = sx_GetDouble("I_UNIT")
        ' The four discounts are also kept on RobotNet, and xCalcItem receives those same fields.
        RobotNet.mDesct1 = sx_GetDouble("I_DESCT")
        RobotNet.mDesct2 = sx_GetDouble("I_DESCT2")
        RobotNet.mDesct3 = sx_GetDouble("I_DESCT3")
        RobotNet.mDesct4 = sx_GetDouble("I_DESCT4")

        Dim xIVA_TP As Object = sx_GetDouble("I_IVA_TP")
        mTaxaIva = sx_GetDouble("I_IVA")
        mRound = sx_GetInteger("I_ROUND")
        mMoeda = sx_GetString("I_MOEDA")
        mCambio = sx_GetDouble("I_CAMBIO")
        Dim mCusto As Double = sx_GetDouble("I_CUSTO")
        xCalcItem(mQuant, mUnit, RobotNet.mDesct1, RobotNet.mDesct2, RobotNet.mDesct3, RobotNet.mDesct4, xIVA_TP, mTaxaIva, mMoeda, mCambio)
        NicePanel5.HeaderText = Trim(sx_GetString("I_PRODUCT")) & " " & Trim(sx_GetString("I_DESC_1"))
        sQuant.Text = Format(sx_GetDouble("I_QUANT"), "###,##0")
        ' When mDec is 5, prices show five decimals, so 12.5 becomes "12.50000". Otherwise they
        ' show two, giving "12.50".
        If mDec = 5 Then
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "###,##0.00000")
            sPrc.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnit.Text = Format(sx_GetDouble("I_UNIT"), "##,###,##0.00")
            sPrc.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        'DESCONTO ------------------------------------------------------
        Dim mDesct1, mDesct2, mDesct3, mDesct4, mDesct
        mDesct1 = sx_GetDouble("I_DESCT")
        mDesct2 = sx_GetDouble("I_DESCT2")
        mDesct3 = sx_GetDouble("I_DESCT3")
        mDesct4 = sx_GetDouble("I_DESCT4")

        ' Non-zero discounts are joined with "+", for example 10 and 5 give "10.0+5.0", and a zero
        ' first discount with a non-zero second gives "5.0". All zero gives "0%".
        mDesct = ""
        If mDesct1 <> 0 Then
            mDesct = Trim(Format$(mDesct1, "#0.0"))
        End If
        If mDesct2 <> 0 Then
            mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format$(mDesct2, "#0.0"))
        End If
        If mDesct3 <> 0 Then
            mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format$(mDesct3, "#0.0"))
        End If
        If mDesct4 <> 0 Then
            mDesct = mDesct & IIf(mDesct = "", "", "+") & Trim(Format$(mDesct4, "#0.0"))
        End If
        If Trim(mDesct) = "" Then
            mDesct = "0%"
        End If
        sDesct.Text = mDesct


        sValor.Text = Format(mLiq, "##,###,##0.00")
        sIvaAmt.Text = Format(mIvaAmt, "##,###,##0.00")
        sTotal.Text = Format(mValComIva, "##,###,##0.00")

        sIVA.Text = mTaxaIva
        sCusto.Text = Format(mCusto, "##,###,##0.00")

        ' Profit is the net value minus cost times quantity, both taken back from the label text,
        ' so the displayed rounded values are used. For example, net 100, cost 6.00 and quantity
        ' 10 give 40.
        mLucro = mLiq - sCusto.Text * sQuant.Text
        sLucro.Text = Format(mLucro, "###,##0.00")
        ' A zero net value leaves the margin blank instead of dividing by zero. With the figures
        ' above the margin is 40 / 100 * 100, shown as "40".
        If mLiq <> 0 Then
            sMargem.Text = Format((mLucro / mLiq * 100), "###.#")
        Else
            sMargem.Text = ""
        End If

        sEncCli.Text = sx_GetString("I_ENCCLI")
        sEmb.Text = sx_GetString("I_Pack")

        sx_Close()

    End Function

    Public Function xOpenProd(ByVal MyTypeSearch)
        ' An empty code shows a message, returns focus to the box and leaves DT1 untouched.
        If Trim(Me.sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            Me.sProduct.Focus()
            Exit Function
        End If

        DT1.Clear()

        Dim mReg, mKey
        mKey = Len(Trim(Me.sProduct.Text))
        xUSE(fPCFPRO, "SHARE")
        ' "Fam" and "Gen" seek the typed code on their index tags, then close the table and stop
        ' with a message when nothing is found. "Nom" only sets the order, and an empty result is
        ' reported later by xShowProducts.
        Select Case MyTypeSearch
            Case "Fam"
                mReg = 0
                sx_SetOrder(sx_TagArea("PCFPRO1"))
                sx_Seek(Trim(Me.sProduct.Text))
                If sx_Eof() = True Then
                    sx_Close()
                    Dim mAux
                    mAux = MsgBox("does not existm produtos para essa família/produto", MsgBoxStyle.Information)
                    Exit Function
                End If
            Case "Gen"
                mReg = 0
                sx_SetOrder(sx_TagArea("PCFPRO4"))
                sx_Seek(Trim(Me.sProduct.Text))
                If sx_Eof() = True Then
                    sx_Close()
                    Dim mAux
                    mAux = MsgBox("does not existm produtos para essa referência genérica", MsgBoxStyle.Information)
                    Exit Function
                End If
            Case "Nom"
                mReg = 0
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        ' xShowProducts compares records against this saved search text.
        mControlField = Trim(Me.sProduct.Text)
        sx_Close()

        Call xShowProducts()

    End Function

    Public Function xShowProducts()
        Dim mValtemp As Double
        DT1.Clear()

        xUSE(fPCFPRO, "SHARE")

        If mFilter = "Nom" Then
            sx_SetOrder(sx_TagArea("PCFPRO2"))
            Dim mQuote As String = "'"
            If InStr(mControlField, "'") > 0 Then
                mQuote = """"
            End If
            ' Builds a substring test on P_NAME. The text is wrapped in single quotes unless it
            ' contains one, in which case double quotes are used, and the chosen quote character
            ' is stripped. For example, O'Neil gives AT("O'Neil",P_NAME)<>0.
            mFilter = "AT(" & mQuote & Replace(mControlField, mQuote, "") & mQuote & ",P_NAME)<>0"
            sx_SetFilter(mFilter)
            sx_GoTop()
            Dim i As Integer
            Dim mLRow As Integer
            While Not sx_Eof()
                Dim r As DataRow = DT1.NewRow()
                Dim mRef, mDesc
                mRef = sx_GetString("P_PRODUCT")
                mDesc = sx_GetString("P_NAME")
                mValtemp = sx_GetDouble("P_VEN1E")
                r("Product") = sx_GetString("P_PRODUCT")
                r("Name") = sx_GetString("P_NAME")
                ' Stock shown is the sum of P_STK_INI and P_STK_QUA.
                r("Stock") = (sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA"))
                r("Price1") = sx_GetDouble("P_VEN1E")
                r("Price2") = sx_GetDouble("P_VEN2E")
                r("Price3") = sx_GetDouble("P_VEN3E")
                r("Price4") = sx_GetDouble("P_VEN4E")
                r("Price5") = sx_GetDouble("P_VEN5E")
                r("Price6") = sx_GetDouble("P_VEN6E")
                ' Keeps the record number with each row, next to the product data.
                r("Recno") = sx_RecNo()
                DT1.Rows.Add(r)
                ' Any row read sets i to 1. If i is still 0 after the loop, nothing matched, the
                ' message is shown and the grid is not rebound.
                i = 1
                sx_Skip(1)
            End While
            If i = 0 Then
                sx_Close()
                Dim mAux
                mAux = MsgBox("does not existm produtos para esse nome", MsgBoxStyle.Information)
                Exit Function
            End If

        Else
            Select Case mFilter
                Case "Fam"
                    sx_SetOrder(sx_TagArea("PCFPRO1"))
                Case "Gen"
                    sx_SetOrder(sx_TagArea("PCFPRO4"))
            End Select
            ' The index order puts matching codes together, so the scan starts at the seek
            ' position and runs while the first mj characters match.
            sx_Seek(Trim(Me.sProduct.Text))
            Dim mj = Len(Trim(Me.sProduct.Text))
            Select Case mFilter
                Case "Fam"
                    ' "Fam" compares against P_PRODUCT and "Gen" against P_REF_GEN. Typing "AB"
                    ' accepts "ABC1" and stops at "AC00".
                    mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mj)
                Case "Gen"
                    mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mj)
            End Select
            Dim mLRow As Integer = 1
            Do While mControlField = Trim(Me.sProduct.Text) And Not sx_Eof()
                Dim r As DataRow = DT1.NewRow()
                Dim mRef, mDesc
                mRef = sx_GetString("P_PRODUCT")
                mDesc = sx_GetString("P_NAME")
                mValtemp = sx_GetDouble("P_VEN1E")
                r("Product") = sx_GetString("P_PRODUCT")
                r("Name") = sx_GetString("P_NAME")
                r("Stock") = (sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA"))
                r("Price1") = sx_GetDouble("P_VEN1E")
                r("Price2") = sx_GetDouble("P_VEN2E")
                r("Price3") = sx_GetDouble("P_VEN3E")
                r("Price4") = sx_GetDouble("P_VEN4E")
                r("Price5") = sx_GetDouble("P_VEN5E")
                r("Price6") = sx_GetDouble("P_VEN6E")
                r("Recno") = sx_RecNo()
                DT1.Rows.Add(r)
                mLRow = mLRow + 1
                sx_Skip(1)
                ' The next prefix is read only when a record is present, because the loop
                ' condition also checks for end of table.
                If Not sx_Eof() Then
                    Select Case mFilter
                        Case "Fam"
                            mControlField = Mid(sx_GetString("P_PRODUCT"), 1, mj)
                        Case "Gen"
                            mControlField = Mid(sx_GetString("P_REF_GEN"), 1, mj)
                    End Select
                End If
            Loop
        End If
        sx_Close()

        ' The list is bound, the active row is highlighted, and the first row is made active and
        ' selected when any exist.
        Me.Grid2.DataSource = DT1
        Me.Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Me.Grid2.Focus()
        If Me.Grid2.Rows.Count > 0 Then
            Me.Grid2.ActiveRow = Me.Grid2.Rows(0)
            Me.Grid2.Rows(0).Selected = True
        End If
    End Function

    ''' <summary>
    ''' Each time the form is activated, focus goes to Grid1.
    ''' </summary>
    Private Sub PCFL23_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Grid1.Focus()
    End Sub

End Class
