' Fills the add-item form from a chosen product record. xCopyRecord seeks the product in the
' PCFPRO table and copies its prices, tax, flags and warning into shared RobotNet fields and form
' controls. It then takes the ecotax from PCFECO and, when a bobbin id is set, bobbin and location
' text from PCFBOB. Each table is opened, read and closed in turn. Editing the first discount
' clears the other three, and the remaining handlers set focus and open the new-product dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Apollo
Partial Public Class PCFK24_AddItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns no value. If the product is missing, it warns, focuses sProduct and exits before the
    ''' bobbin and warning steps.
    ''' </summary>
    Function xCopyRecord() As Object
        RobotNetX.XUSE(RobotNet.fPCFPRO, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1"))
        ApolloAPI.sx_Seek(CStr(mSelectedProduct))
        Dim mName, mCabo, mWarning As Object
        If ApolloAPI.sx_Eof = 0 Then
            RobotNet.mProduct = ApolloAPI.sx_GetString("P_PRODUCT")
            mName = ApolloAPI.sx_GetString("P_NAME")
            mPmc = ApolloAPI.sx_GetDouble("P_EPMC")
            RobotNet.mTaxaIva = ApolloAPI.sx_GetDouble("P_IVA")
            RobotNet.mUnit = ApolloAPI.sx_GetDouble("P_VEN1E")
            RobotNet.mUnit2 = ApolloAPI.sx_GetDouble("P_VEN2E")
            RobotNet.mUnit3 = ApolloAPI.sx_GetDouble("P_VEN3E")
            RobotNet.mUnit4 = ApolloAPI.sx_GetDouble("P_VEN4E")
            RobotNet.mUnit5 = ApolloAPI.sx_GetDouble("P_VEN5E")
            RobotNet.mUnit6 = ApolloAPI.sx_GetDouble("P_VEN6E")
            mCabo = ApolloAPI.sx_GetString("P_CABO")
            mWarning = ApolloAPI.sx_GetString("P_WARN")
            RobotNet.mDesctCd = ApolloAPI.sx_GetString("P_DESCT_CD")
            mEcovalorUnit = ApolloAPI.sx_GetDouble("P_ECOVALOR")
            ApolloAPI.sx_Close()

            '-RT 344 - 20111128 VFP Produtos_Eco
            RobotNetX.XUSE(RobotNet.fPCFECO, "SHARE")
            ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFECO1"))
            ' Ecotax rows are keyed by the first 12 characters of the product code.
            ApolloAPI.sx_Seek(Mid(RobotNet.mProduct, 1, 12))

            ' Walks the matching rows while their E_FROM date is before the order date and keeps
            ' the last E_ECOVALOR read. If no row qualifies, the product's own P_ECOVALOR stays.
            Do While (ApolloAPI.sx_GetString("E_PRODUCT") = Mid(RobotNet.mProduct, 1, 12)) And (RobotNet.DTOS(mOrcDt) > RobotNet.DTOS(RobotNetX.xx_GetDateString("E_FROM"))) And (ApolloAPI.sx_Eof = 0)
                mEcovalorUnit = ApolloAPI.sx_GetDouble("E_ECOVALOR")
                ApolloAPI.sx_Skip(1)
            Loop

            ApolloAPI.sx_Close()

            '- Descontos PCFECL
            RobotNet2.xDescon("C", RobotNet.mCliCode, RobotNet.mProduct)
            '-------------------

            If mEcovalorUnit > 0 Then
                sDesc2.Text = "Ecotax: " + Format(mEcovalorUnit, "###.###") + " Euros/unidade"
            End If

            sProduct.Text = RobotNet.mProduct
            sDesc1.Text = mName
            sUnit.Text = RobotNet.mUnit
            sQuant.Text = 1
            ' sDesct1 is written before sDesct2 to sDesct4, so any reset done by sDesct1_Change
            ' comes before the copied discounts are written.
            sDesct1.Text = RobotNet.mDesct1
            sDesct2.Text = RobotNet.mDesct2
            sDesct3.Text = RobotNet.mDesct3
            sDesct4.Text = RobotNet.mDesct4
            sCusto.Text = mPmc
            sTaxaIva.EditText = RobotNet.mTaxaIva
            ' The starting net value covers one unit, e.g. a unit price of 2.5 gives mLiq 2.5.
            RobotNet.mLiq = CDbl(sQuant.Text) * RobotNet.mUnit
            If mCabo = "S" Then
                lblPack.Visible = True
                sPack.Visible = True
                sKm.Visible = True
            End If
        Else
            ApolloAPI.sx_Close()
            MsgBox("Produto does not exist")
            sProduct.Focus()
            Exit Function
        End If
        If Trim(RobotNet.mBobId) <> "" Then
            RobotNetX.XUSE(RobotNet.fPCFBOB, "SHARE")
            ' Positions by record number mRecNo rather than by index. It also overwrites sDesc2,
            ' so the bobbin text replaces any ecotax note.
            ApolloAPI.sx_Go(CInt(mRecNo))
            sDesc2.Text = ApolloAPI.sx_GetString("B_BOBINE")
            sDesc3.Text = ApolloAPI.sx_GetString("B_LOCAL")
            ApolloAPI.sx_Close()
        End If
        ' Keeps the unit price as copied from the product record.
        xOriginalUnit = RobotNet.mUnit
        If Trim(mWarning) <> "" Then
            MsgBox(mWarning)
        End If
        xUnProtect()
        NicePanel1.Focus()
        sQuant.Focus()
    End Function

    Private Sub sDesct1_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct1.Change
        ' Changing the first discount zeroes discounts 2 to 4, and Refresh repaints them at once.
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0

        sDesct2.Refresh()
        sDesct3.Refresh()
        sDesct4.Refresh()
    End Sub

    Private Sub PCFK24_AddItem_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        sProduct.Focus()
    End Sub

    Private Sub btnNewProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProd.Click
        Dim iform As New PCFPRO_Novo
        iform.ShowDialog()
    End Sub
End Class
