Imports Apollo.ApolloAPI

''' <summary>
''' Totals of the supplier document mNumber of supplier mForCode (from the items screen): gross,
''' discounts, net, VAT and total after XcalcDocForn, and the net and VAT per VAT rate.
''' </summary>
Public Class PCF229_Totais

    ''' <summary>
    ''' The summary totals are filled first, then the per-rate grid is built from the document's
    ''' lines in the same handler.
    ''' </summary>
    Private Sub PCF229_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The mTot* totals shown below are read only after this call.
        XcalcDocForn(mNumber)
        txtGross.Text = Format(mTotGross, "###,###,##0.00")
        txtDesct.Text = Format(mTotDesct, "###,###,##0.00")
        txtLiq.Text = Format(mTotLiq, "###,###,##0.00")
        txtIva.Text = Format(mTotIva, "###,###,##0.00")
        txtTotal.Text = Format(mTotComIva, "###,###,##0.00")
        txtCusto.Text = Format(mTotCusto, "###,###,##0.00")
        Me.Text = Me.Text & " - " & Trim(mNumber) & " " & Trim(mForName)
        pcCols(gridTaxas, "nTaxa|VAT %|70", "nBase|Net|120", "nIva|VAT|110", "nTot|Total|120")
        Dim mBase As New SortedDictionary(Of Double, Double), mIva As New SortedDictionary(Of Double, Double)
        ' xCalcItem leaves each line's net and VAT in mLiq and mIvaAmt, which the loop reads;
        ' these four shared values are saved here and put back after the loop so the screen leaves
        ' them as it found them.
        Dim sv() As Double = {mLiq, mIvaAmt, mGross, mUnitAfterDiscount}
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek(pcMovKey(mForCode, mNumber))
        ' After the seek, the loop stops at the first record that is not a type "1" line of this
        ' supplier and number.
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_CLIENT")) = Trim(mForCode) AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNumber)
            Dim t As Double = sx_GetDouble("A_IVA")
            xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"),
                      sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), t, sx_GetString("A_MOEDA"), sx_GetDouble("A_CAMBIO"))
            ' A rate seen for the first time gets zero in both dictionaries. For example, lines at
            ' 23 with net 100 and 50 give a net of 150 for that rate.
            If Not mBase.ContainsKey(t) Then mBase(t) = 0 : mIva(t) = 0
            mBase(t) = mBase(t) + mLiq : mIva(t) = mIva(t) + mIvaAmt
            sx_Skip(1)
        Loop
        sx_Close()
        mLiq = sv(0) : mIvaAmt = sv(1) : mGross = sv(2) : mUnitAfterDiscount = sv(3)
        ' SortedDictionary gives the rows in ascending rate order, so 6.00 comes before 23.00; the
        ' Total column is net plus VAT.
        For Each t As Double In mBase.Keys
            gridTaxas.Rows.Add(Format(t, "#0.00"), Format(mBase(t), "###,###,##0.00"), Format(mIva(t), "###,###,##0.00"), Format(mBase(t) + mIva(t), "###,###,##0.00"))
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
