' Shows one movement line and a client's open orders on this form, and handles the buttons that
' open related dialogs. xShowDetails and xShowEncs both follow the same order of calls: XUSE opens
' a file, the record pointer is positioned, fields are read, and the file is closed. xCalcItem
' fills form-level results such as mUnitAfterDiscount and mLiq, which are read right after each
' call, so those reads depend on the call just before them. Closing and saving are allowed only
' for open documents.
Imports ElteVan.RobotNet
Imports ElteVan.RobotNetX
Imports ElteVan.RobotNet2
Imports Apollo.ApolloAPI
Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    Function xShowDetails(ByVal mItem)
        ' Every sx_ call below works on this file until sx_Close at the end.
        XUSE(fPCFMOV, "SHARE")
        ' The record pointer is moved to mItem, and all later field reads come from that record.
        sx_Go(mItem)
        mQuant = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")
        Dim mIvaTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mRound = sx_GetInteger("A_ROUND")
        mMoeda = sx_GetString("A_MOEDA")
        mCambio = sx_GetDouble("A_CAMBIO")
        Dim mCusto As Double = sx_GetDouble("A_CUSTOS")
        ' This method never sets mUnitAfterDiscount, mLiq, mIvaAmt or mValComIva, yet the labels
        ' below read them, so this call must come first.
        xCalcItem(mQuant,
                  mUnit,
                  mDesct1,
                  mDesct2,
                  mDesct3,
                  mDesct4,
                  mIvaTp,
                  mTaxaIva,
                  mMoeda,
                  mCambio)

        NicePanel5.HeaderText = Trim(sx_GetString("A_PRODUCT")) & " " & Trim(sx_GetString("A_DESC_1"))
        sQuant.Text = Format(sx_GetDouble("A_QUANT"), "###,##0")
        ' When mDec is 5, the unit and net prices show five decimals; any other value shows two.
        If mDec = 5 Then
            sUnit.Text = Format(sx_GetDouble("A_UNIT"), "###,##0.00000")
            sPrc.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        Else
            sUnit.Text = Format(sx_GetDouble("A_UNIT"), "##,###,##0.00")
            sPrc.Text = Format(mUnitAfterDiscount, "##,###,##0.00")
        End If

        Dim aDesct = sx_GetDouble("A_DESCT")
        Dim aDesct2 = sx_GetDouble("A_DESCT2")
        Dim aDesct3 = sx_GetDouble("A_DESCT3")
        Dim aDesct4 = sx_GetDouble("A_DESCT4")
        ' Only non-zero discounts are joined, with "+". For example, 10 and 5 give "10.0+5.0", and
        ' only the second set at 5 gives "5.0".
        Dim mStrDiscounts = ""
        If aDesct <> 0 Then
            mStrDiscounts = Trim(Format(aDesct, "#0.0"))
        End If
        If aDesct2 <> 0 Then
            mStrDiscounts = mStrDiscounts & IIf(mStrDiscounts = "", "", "+") & Trim(Format(aDesct2, "#0.0"))
        End If
        If aDesct3 <> 0 Then
            mStrDiscounts = mStrDiscounts & IIf(mStrDiscounts = "", "", "+") & Trim(Format(aDesct3, "#0.0"))
        End If
        If aDesct4 <> 0 Then
            mStrDiscounts = mStrDiscounts & IIf(mStrDiscounts = "", "", "+") & Trim(Format(aDesct4, "#0.0"))
        End If
        ' With no discount set the label shows "0%", while joined values carry no percent sign.
        If Trim(mStrDiscounts) = "" Then
            mStrDiscounts = "0%"
        End If

        sDesct.Text = mStrDiscounts

        sValor.Text = Format(mLiq, "##,###,##0.00")
        sIvaAmt.Text = Format(mIvaAmt, "##,###,##0.00")
        sTotal.Text = Format(mValComIva, "##,###,##0.00")
        ' The raw rate is assigned without a format string, so the default number-to-text
        ' conversion is used.
        sIVA.Text = mTaxaIva

        sCusto.Text = Format(mCusto, "##,###,##0.00")

        ' Cost and quantity are taken from the record values, not from the label text, so the
        ' display formats do not change the profit. For example, net 100, cost 30 and quantity 2
        ' give 40.
        mLucro = mLiq - mCusto * mQuant

        sLucro.Text = Format(mLucro, "###,##0.00")

        ' This guards against dividing by zero. For example, a profit of 40 on a net of 100 gives
        ' a margin of 40.
        If mLiq <> 0 Then
            sMargem.Text = Format((mLucro / mLiq) * 100, "###.#")
        Else
            sMargem.Text = "0.00"
        End If

        sEncCli.Text = sx_GetString("A_ENCCLI")
        sx_Close()
    End Function

#Region "Grid Events"

    ''' <summary>
    ''' Focus returns to the grid on every activation, including after a dialog closes.
    ''' </summary>
    Private Sub PCF120_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        Grid1.Focus()
    End Sub
#End Region

#Region "Quando Click"

    Private Sub btnAdd_Click_1(sender As Object, e As System.EventArgs) Handles btnAdd.Click
        Dim iii As New PCF122
        iii.ShowDialog()
        ' The items are reloaded after the dialog closes, so lines added there appear at once.
        Get_PcfMov_Items()
    End Sub

#End Region

#Region "Grid Encomendas"

    Function xShowEncs()
        ' Only the first row is kept, and AddItem appends the new rows after it.
        Grid3.Rows.Count = 1

        Grid3.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid3.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None

        Grid3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid3.ShowCursor = False
        mIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        ' The seek key is the letter "A" followed by the client code, in the PCFICL4 order.
        sx_Seek("A" & mCliCode)
        ' The scan stops when the client code changes or the end of the file is reached.
        Do While (sx_GetString("I_CLIENT") = mCliCode) And Not sx_Eof()
            Dim mChk
            Select Case sx_GetString("I_STATUS")
                Case "A"
                    mChk = True
                Case Else
                    mChk = False
            End Select
            If mChk = True Then
                Dim mQdd = sx_GetDouble("I_QUANT")
                Dim mQvv = sx_GetDouble("I_Delivered")
                ' The pending quantity is ordered minus delivered. For example, 10 ordered and 4
                ' delivered gives 6.
                Dim mQpd = mQdd - mQvv
                Dim mDt = xx_GetDateString("I_DATE")
                Dim mPrice = sx_GetDouble("I_UNIT")
                Dim mDesct1 = sx_GetDouble("I_DESCT")
                Dim mDesct2 = sx_GetDouble("I_DESCT2")
                Dim mDesct3 = sx_GetDouble("I_DESCT3")
                Dim mDesct4 = sx_GetDouble("I_DESCT4")
                Dim mIvaTp = sx_GetString("I_IVA_TP")
                Dim mIva = sx_GetDouble("I_IVA")
                Dim mMoeda = sx_GetString("I_MOEDA")
                Dim mCambio = sx_GetDouble("I_CAMBIO")

                ' The pending quantity is priced here, but only mUnitAfterDiscount is used in the
                ' row.
                xCalcItem(mQpd,
                          mPrice,
                          mDesct1,
                          mDesct2,
                          mDesct3,
                          mDesct4,
                          mIvaTp,
                          mIva,
                          mMoeda,
                          mCambio)

                ' The row starts with a tab, so the first column is empty. The other columns are,
                ' in order: selection (False), product, description, ordered, delivered, pending,
                ' quantity to move (0), net unit price, order number and record number.
                Dim S As String = vbTab
                S &= False & vbTab   'SEL
                S &= sx_GetString("I_PRODUCT") & vbTab
                S &= sx_GetString("I_DESC_1") & vbTab
                S &= Format(mQdd, "###,##0") & vbTab
                S &= Format(mQvv, "###,##0") & vbTab
                S &= Format(mQpd, "###,##0") & vbTab
                S &= Format(0, "###,##0") & vbTab   'quant expedir(mover)
                If mDec = 5 Then
                    S &= Format(mUnitAfterDiscount, "###,##0.00000") & vbTab
                Else
                    S &= Format(mUnitAfterDiscount, "##,###,##0.00") & vbTab
                End If
                S &= sx_GetString("I_NUMBER") & vbTab
                S &= sx_RecNo()
                Grid3.AddItem(S)
            End If
            sx_Skip(1)
            ' If the next record's status is not "A", the pointer jumps past the last record so
            ' sx_Eof ends the loop. The scan therefore stops at the first non-"A" record it
            ' reaches.
            If sx_GetString("I_STATUS") <> "A" Then
                sx_GoBottom()
                sx_Skip(1)
            End If
        Loop
        ' All open areas are closed, not only fPCFICL.
        sx_CloseAll()
    End Function

#End Region

#Region "Quando Click"

    Private Sub TransfereSeleccionadosToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TransfereSeleccionadosToolStripMenuItem.Click
        ' The dialog opens only on Yes; No does nothing.
        Select Case MsgBox("Are you sure?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                Dim f As New PCFXXX_Not_Implemented_Yet
                f.ShowDialog()
        End Select

    End Sub

    Private Sub TransfereTodosToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TransfereTodosToolStripMenuItem.Click
        Select Case MsgBox("Are you sure?", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                Dim f As New PCFXXX_Not_Implemented_Yet
                f.ShowDialog()
        End Select

    End Sub

    Private Sub btnPending_Click(sender As Object, e As System.EventArgs) Handles btnPending.Click
        Dim f As New PCF125_Transfere
        f.ShowDialog()
    End Sub

    Private Sub m1Transfere_Click(sender As Object, e As System.EventArgs) Handles m1Transfere.Click
        ' The first four characters of the date text are compared as strings, not as numbers,
        ' together with a status other than "A".
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim f As New PCF125_Transfere
        f.ShowDialog()
    End Sub

    Private Sub btnNewProd_Click(sender As Object, e As System.EventArgs) Handles btnNewProd.Click
        Dim f As New PCFPRO_Novo
        f.ShowDialog()
    End Sub

    Private Sub btnInfo_Click(sender As Object, e As System.EventArgs) Handles btnInfo.Click
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        ' mPointerP2 is left unchanged when the client is not found.
        If sx_Found = True Then
            mPointerP2 = sx_RecNo()
        End If
        sx_Close()
        Dim f As New PCFCLI_Ficha
        f.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click
        ' This runs only when mType occurs in the code string and the document status is "A".
        If InStr("FCD$GPT", mType) > 0 And mStatus = "A" Then
            If MsgBox("Close Document " & mNumber & " now?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes Then
                ' Only a document number starting with "ZZ" gets a permanent number, and only
                ' after xFecha returns True.
                If xFecha(mNumber) = True Then
                    If Mid(mNumber, 1, 2) = "ZZ" Then
                        mDocTp = mType
                        xPermNumber()
                    End If
                End If
            End If
        End If
    End Sub

#End Region

End Class
