Imports Apollo.ApolloAPI

''' <summary>
''' Purchases by product: supplier document lines (PCFMOV type "1") of a period, for a range of
''' products and one supplier or all, with their net value (credit notes negative), written to
''' T0000290 and printed with CR_PCF290.rpt (grouped by product, totals of quantity and value).
''' </summary>
Public Class PCFMAP_290_Compras_Produtos

    ''' <summary>
    ''' Builds purchases by product from supplier lines. Loading the form adds a blank supplier
    ''' entry meaning all and sets the dates to run from the first of January to today. Printing
    ''' first caches supplier names from PCFFOR. It then walks PCFMOV in PCFMOV3 order from the
    ''' first product of the range and keeps type "1" lines inside the dates and supplier. Each line
    ''' is priced with xCalcItem, whose shared results are saved beforehand and restored afterwards,
    ''' and written to the work table for CRPrint.
    ''' </summary>
    Private Sub PCFMAP_290_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pcFillSuppliers(cboSupplier)
        cboSupplier.Items.Insert(0, "")
        dtpFrom.Value = New Date(Today.Year, 1, 1)
        dtpTo.Value = Today
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim w_file As String = mTempFolder & "T0000290"
        Dim mCod As String = pcCode(cboSupplier.Text), p1 As String = Trim(txtProdFrom.Text), p2 As String = Trim(txtProdTo.Text)
        xCreateTable(w_file, "PRODUCT,C,12,0;DESC,C,40,0;SUPPLIER,C,8,0;NAME,C,35,0;NUMBER,C,8,0;TIPO,C,1,0;DATA,D,8,0;" &
                     "QUANT,N,12,3;UNIT,N,15,5;VALOR,N,14,2")
        ' Supplier names are cached in a dictionary so the movement loop never has to leave PCFMOV
        ' to look a name up.
        Dim mNames As New Dictionary(Of String, String)
        XUSE(fPCFFOR, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            mNames(Trim(sx_GetString("F_SUPPLIER"))) = Trim(sx_GetString("F_NAME")) : sx_Skip(1)
        Loop
        sx_Close()
        Dim aT = sx_Use(w_file, "T0000290", OPEN_EXCLUSIVE, SDEFOX)
        Dim aM = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        ' The loop relies on PCFMOV3 running by product: it stops at the first trimmed product
        ' greater than p2, and an empty p2 runs to the end of the file.
        sx_SetSoftSeek(-1) : sx_Seek(p1) : sx_SetSoftSeek(0)
        ' xCalcItem writes its results into these shared values, so they are saved here and put
        ' back after the loop.
        Dim n As Integer = 0, sv() As Double = {mLiq, mIvaAmt, mGross, mUnitAfterDiscount}
        Do While sx_Eof() = 0 AndAlso (p2 = "" OrElse Trim(sx_GetString("A_PRODUCT")) <= p2)
            Dim d As String = sx_GetString("A_DATE"), c As String = Trim(sx_GetString("A_CLIENT"))
            ' Dates are compared as DTOS strings (year, month, day), so string order equals date
            ' order.
            If sx_GetString("A_TYPE") = "1" AndAlso d >= DTOS(dtpFrom.Value.Date) AndAlso d <= DTOS(dtpTo.Value.Date) AndAlso (mCod = "" OrElse c = mCod) Then
                Dim tp As String = sx_GetString("A_DOC_TP"), s As Double = IIf(tp = "C", -1, 1), cb As Double = sx_GetDouble("A_CAMBIO")
                ' xCalcItem leaves the line's net value in mLiq and the discounted unit price in
                ' mUnitAfterDiscount.
                xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"),
                          sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), cb)
                ' A positive A_CAMBIO converts unit and value by multiplying; zero or below leaves
                ' them as they are. For example, a credit note with mLiq 50 and rate 1.2 gives
                ' VALOR -60. Quantity and value carry the sign, the unit does not.
                Dim v() As Object = {sx_GetString("A_PRODUCT"), sx_GetString("A_DESC_1"), c, sx_GetString("A_NUMBER"), tp, pcDate("A_DATE"),
                                     s * sx_GetDouble("A_QUANT"), mUnitAfterDiscount * IIf(cb > 0, cb, 1), s * mLiq * IIf(cb > 0, cb, 1)}
                sx_Select(aT)
                sx_AppendBlank()
                sx_PutString("PRODUCT", v(0)) : sx_PutString("DESC", v(1)) : sx_PutString("SUPPLIER", v(2))
                ' A supplier code missing from PCFFOR gets an empty name instead of failing.
                sx_PutString("NAME", If(mNames.ContainsKey(c), mNames(c), "")) : sx_PutString("NUMBER", v(3)) : sx_PutString("TIPO", v(4))
                sx_PutDateString("DATA", v(5)) : sx_PutDouble("QUANT", v(6)) : sx_PutDouble("UNIT", v(7)) : sx_PutDouble("VALOR", v(8))
                sx_Commit()
                n += 1
                ' Return to PCFMOV so the skip below advances the movements.
                sx_Select(aM)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        ' Puts back the shared calculation values saved before the loop.
        mLiq = sv(0) : mIvaAmt = sv(1) : mGross = sv(2) : mUnitAfterDiscount = sv(3)
        If n = 0 Then MsgBox(xLang("Sem movimentos", "No purchases in that selection", "Sin movimientos", "???"), MsgBoxStyle.Information) : Exit Sub
        mReport = mPath8 & "CR_PCF290.rpt"
        mRepName = "Purchases by product from " & dtpFrom.Value.ToShortDateString & " to " & dtpTo.Value.ToShortDateString
        mPrtFilter = "" : mSubRep = "" : mSubFilter = "" : mSelectedSort = "" : mChangeSeq = False
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
