' Loads one line item from a movement table into an edit form, then writes the edits back.
' xGetItem opens the table shared and moves to the given record. It copies fields into form
' variables and controls, runs xCalcItem, formats the prices and totals, closes the table and
' keeps the record in mMovRec. btnConfirm_Click recalculates from the edited controls and reopens
' the table read-write at mMovRec. It locks the record, writes the fields, commits, closes the
' table and reloads the item list through Get_PcfMov_Items. xGetItem must run first so that
' mMovRec, mIvaTp, mMoeda and mCambio are set.
Imports Apollo.ApolloAPI
Imports System.Math
Imports System
Imports Infragistics.Win.Themes
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns no explicit value. Its work is setting form fields and controls, and it leaves the
    ''' table closed.
    ''' </summary>
    Public Function xGetItem(ByVal mCurrentRec As Object)

        XUSE(fPCFMOV, "SHARE")

        sx_Go(mCurrentRec)

        ' The pack controls appear only when A_CABO is exactly "S". Any other value, including
        ' empty, hides them.
        If sx_GetString("A_CABO") = "S" Then
            sPack.Visible = True
            lblPack.Visible = True
        Else
            sPack.Visible = False
            lblPack.Visible = False
        End If

        mNumber = sx_GetString("A_NUMBER")
        mCliCode = sx_GetString("A_CLIENT")
        mStatus = sx_GetString("A_STATUS")
        mQuant = sx_GetDouble("A_QUANT")
        Dim mQuant2
        mQuant2 = sx_GetDouble("A_QUANT")
        mUnit = sx_GetDouble("A_UNIT")
        mDesct1 = sx_GetDouble("A_DESCT")
        mDesct2 = sx_GetDouble("A_DESCT2")
        mDesct3 = sx_GetDouble("A_DESCT3")
        mDesct4 = sx_GetDouble("A_DESCT4")

        mIvaTp = sx_GetString("A_IVA_TP")
        mTaxaIva = sx_GetDouble("A_IVA")
        mMoeda = sx_GetString("A_MOEDA")
             mCambio = sx_GetDouble("A_CAMBIO")
        Dim mDate = xx_GetDateString("A_DATE")
        Dim mArm = sx_GetString("A_LOC")
        Dim mBonus
        mBonus = sx_GetDouble("A_BONUS")
        mType = sx_GetString("A_DOC_TP")


        ' Runs on the stored values before the display code, because the formatted figures below
        ' read mUnitAfterDiscount, mDesctAmt and mLiq after this call.
        xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

        sProd.Text = sx_GetString("A_PRODUCT")
        sDesc1.Text = sx_GetString("A_DESC_1")
        sDesc2.Text = sx_GetString("A_DESC_2")
        sDesc3.Text = sx_GetString("A_DESC_3")
        sDesc4.Text = sx_GetString("A_DESC_4")
        sQuant.Text = mQuant


        sPack.EditText = sx_GetString("A_Pack")


        lblMoeda.Text = mMoeda
        Label20.Text = mMoeda
        sUnitSemDesconto.Text = mUnit
        sDesct1.Text = mDesct1
        sDesct2.Text = mDesct2
        sDesct3.Text = mDesct3
        sDesct4.Text = mDesct4
        sBonus.Text = mBonus
        sTaxaIva.EditText = mTaxaIva
        sTaxaIva.Text = sx_GetDouble("A_IVA")
        ' Only "-" checks the box. On save the box maps back to "-" or "+", so any other stored
        ' value becomes "+".
        If sx_GetString("A_IVA_TP") = "-" Then
            sIvaTp.Checked = True
        Else
            sIvaTp.Checked = False
        End If
        sArm.EditText = mArm
        sUn.EditText = sx_GetString("A_UN")
        sObra.EditText = sx_GetString("A_OBRA")
        Dim mLinha = sx_GetString("A_LINHA")
        sLinha.Text = mLinha

        sEncNum.Text = sx_GetString("A_ENCNUM")
        sEncLin.Text = sx_GetString("A_ENCLIN")

        ' The label reads "Update Stocks" only when A_STOCK_TP is exactly "S".
        If sx_GetString("A_STOCK_TP") = "S" Then
            Label23.Text = "Update Stocks"
        Else
            Label23.Text = "No Stocks Update"
        End If


        sx_Close()

        ' Kept so that btnConfirm_Click can return to the same record after the table has been
        ' closed here.
        mMovRec = mCurrentRec
        ' In GBP the second column would repeat the first, so it is hidden. Otherwise it shows the
        ' same figures multiplied by mCambio under a GBP header.
        If mMoeda = "GBP" Then
            Hdr2.Visible = False
            sUnitSem2.Visible = False
            sUnitCom2.Visible = False
            sLiqSemDesc2.Visible = False
            sDesconto2.Visible = False
            sLiqComDesc2.Visible = False
            Label16.Visible = False
        Else
            Hdr2.Visible = True
            sUnitSem2.Visible = True
            sUnitCom2.Visible = True
            sLiqSemDesc2.Visible = True
            sDesconto2.Visible = True
            sLiqComDesc2.Visible = True
            Label16.Visible = True
        End If

        ' mDec sets the unit-price precision: 1234.5 shows as "1,234.50" with 2 decimals and
        ' "1,234.50000" otherwise. Line totals always use two decimals.
        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
            sUnitSemDesconto.NumberOfDecimalDigits = 2
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
            sUnitSemDesconto.NumberOfDecimalDigits = 5
        End If

        ' The quantity text is converted implicitly in the multiplication, so "3" times 2.5 gives
        ' "7.50".
        sLiqSemDesc.Text = Format(sQuant.Text * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")

        If mMoeda = "GBP" Then
            Hdr1.Text = mMoeda
        Else
            Hdr1.Text = mMoeda
            Hdr2.Text = "GBP"
            If mDec = 2 Then
                ' For example, a unit price of 10 at an mCambio of 0.85 shows as 8.50 in the GBP
                ' column.
                sUnitSem2.Text = Format((mUnit * mCambio), "###,##0.00")
                sUnitCom2.Text = Format((mUnitAfterDiscount * mCambio), "###,##0.00")
            Else
                sUnitSem2.Text = Format((mUnit * mCambio), "###,##0.00000")
                sUnitCom2.Text = Format((mUnitAfterDiscount * mCambio), "###,##0.00000")
            End If

            sLiqSemDesc2.Text = Format(sQuant.Text * mUnit * mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt * mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq * mCambio, "###,##0.00")
        End If


        ' The product, first description, bonus and order number and line stay read-only. The
        ' other fields can be edited before confirming.
        sProd.Enabled = False
        sLinha.Enabled = True
        sDesc1.Enabled = False
        sDesc2.Enabled = True
        sDesc3.Enabled = True
        sDesc4.Enabled = True
        sQuant.Enabled = True
        sPack.Enabled = True
        sUnitSemDesconto.Enabled = True
        sDesct1.Enabled = True
        sDesct2.Enabled = True
        sDesct3.Enabled = True
        sDesct4.Enabled = True
        sBonus.Enabled = False
        sTaxaIva.Enabled = True
        sEncNum.Enabled = False
        sEncLin.Enabled = False

        sIvaTp.Enabled = True
        sArm.Enabled = True
        sUn.Enabled = True
        sObra.Enabled = True

    End Function

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        MsgBox("Print")
    End Sub

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click

        ' Recomputes from the edited text but keeps the type, currency and rate that xGetItem
        ' loaded.
        xCalcItem(sQuant.Text, sUnitSemDesconto.Text, sDesct1.Text, sDesct2.Text, sDesct3.Text, sDesct4.Text, mIvaTp, sTaxaIva.EditText, mMoeda, mCambio)

        ' Set after xCalcItem so that the display below uses the edited unit price.
        mUnit = sUnitSemDesconto.Text


        If mDec = 2 Then
            sUnitSem.Text = Format(mUnit, "###,##0.00")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00")
        Else
            sUnitSem.Text = Format(mUnit, "###,##0.00000")
            sUnitCom.Text = Format(mUnitAfterDiscount, "###,##0.00000")
        End If

        sLiqSemDesc.Text = Format(sQuant.Text * mUnit, "###,##0.00")
        sDesconto.Text = Format(mDesctAmt, "###,##0.00")
        sLiqComDesc.Text = Format(mLiq, "###,##0.00")

        If mMoeda <> "GBP" Then


            If mDec = 2 Then
                sUnitSem2.Text = Format((mUnit * mCambio), "###,##0.00")
                sUnitCom2.Text = Format((mUnitAfterDiscount * mCambio), "###,##0.00")
            Else
                sUnitSem2.Text = Format((mUnit * mCambio), "###,##0.00000")
                sUnitCom2.Text = Format((mUnitAfterDiscount * mCambio), "###,##0.00000")
            End If

            sLiqSemDesc2.Text = Format(sQuant.Text * mUnit * mCambio, "###,##0.00")
            sDesconto2.Text = Format(mDesctAmt * mCambio, "###,##0.00")
            sLiqComDesc2.Text = Format(mLiq * mCambio, "###,##0.00")
        End If

        ' Reopened read-write because xGetItem closed its shared handle. The record is locked
        ' before any write and committed once after all of them.
        mMov = XUSE(fPCFMOV, "RW")
        sx_Go(mMovRec)
        sx_Rlock(sx_RecNo)
        sx_PutString("A_DESC_1", sDesc1.Text)
        sx_PutString("A_DESC_2", sDesc2.Text)
        sx_PutString("A_DESC_3", sDesc3.Text)
        sx_PutString("A_DESC_4", sDesc4.Text)
        sx_PutDouble("A_QUANT", sQuant.Text)
        sx_PutString("A_Pack", sPack.EditText)
        sx_PutDouble("A_UNIT", sUnitSemDesconto.Text)
        sx_PutDouble("A_DESCT", sDesct1.Text)
        sx_PutDouble("A_DESCT2", sDesct2.Text)
        sx_PutDouble("A_DESCT3", sDesct3.Text)
        sx_PutDouble("A_DESCT4", sDesct4.Text)
        ' Written back from the field as it was loaded, because the control is disabled.
        sx_PutDouble("A_BONUS", sBonus.Text)


        sx_PutDouble("A_IVA", sTaxaIva.EditText)
        ' The checkbox state is the only source for A_IVA_TP on save.
        If sIvaTp.Checked = True     Then
            sx_PutString("A_IVA_TP", "-")
        Else
            sx_PutString("A_IVA_TP", "+")
        End If

        sx_PutString("A_LOC", sArm.EditText)
        sx_PutString("A_UN", sUn.EditText)
        sx_PutString("A_OBRA", sObra.EditText)

        sx_PutString("A_LINHA", sLinha.Text)

        sx_Commit()

        sx_Close()

        ' Called after the table is closed so that the list shows the committed values.
        Get_PcfMov_Items()
        MsgBox("Item actualizado", MsgBoxStyle.Information)
    End Sub

    Private Sub NicePanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel4.Click

    End Sub

End Class
