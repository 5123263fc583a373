Imports System.IO
Imports System.Globalization
Imports System.Collections.Generic
Imports Apollo.ApolloAPI

''' <summary>
''' Document computations: line and document totals (client documents, supplier documents, client
''' and supplier orders, quotations), client figures for the client card, stock and cost updates,
''' and the temporary tables the printed documents read (mTempFolder, names starting with F or T so
''' CRPrint points the report at them).
''' Conventions taken from the callers: A_IVA_TP "-" means the price already holds the VAT, any
''' other value means VAT is added; discounts are percentages applied in cascade on the unit price;
''' money is rounded to 2 decimals, unit prices to mDec (5 or 2); value * cambio gives the base
''' currency; F_TOTLIQ, K_TOTLIQ and E_TOTAL hold the total with VAT, F_IVA/K_IVA the VAT.
''' </summary>
Partial Module RobotNet2

    ' Client figures for the client card (PCFCLI_Generic_Info, xPrintFichaCli), in base currency.
    Public mCliLetras As Double        ' bills (letras) not yet due, status A to D
    Public mCliSaldo As Double         ' open documents (status B): total - received, credits negative
    Public mCliVencido As Double       ' part of mCliSaldo past its expected date F_PREV_DT
    Public mCliFacturado As Double     ' sales of the current year, without VAT
    Public mCliUltAno As Double        ' sales of the last 12 months, without VAT
    Public mCliGuias As Double         ' delivery notes (type G) not yet invoiced, with VAT
    Public mCliEncomendas As Double    ' pending client order lines (ordered - delivered), with VAT
    Public mCliRisco As Double         ' saldo + letras + guias + encomendas
    Public mCliDisponivel As Double    ' mPlafond + mPlafInt - mCliRisco

    ' VAT rates of the last document summed: rate, base and VAT per rate.
    Private aTaxa(9) As Double, aBase(9) As Double, aIva(9) As Double, nTaxas As Integer
    ' Rates that have an F_INCIDnn field in PCFFCT.
    Private ReadOnly mIncidRates() As Integer = {0, 5, 6, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 23}
    Private mActFile As String = ""
    Private mUltTipo As String = ""     ' type of the last document written by xExtraiInvHeader

#Region " Helpers "

    ''' <summary>Number from a text box, a field value or Nothing; blank gives 0.</summary>
    Friend Function dxNum(ByVal v As Object) As Double
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        If TypeOf v Is Boolean Then Return 0
        Dim s As String = Trim(CStr(v))
        If s = "" Then Return 0
        If IsNumeric(s) Then Return CDbl(s)
        Return Val(s.Replace(",", ""))
    End Function

    ''' <summary>Rounds half away from zero, like the xBase ROUND the amounts are kept with.</summary>
    Friend Function dxRound(ByVal v As Double, Optional ByVal nDec As Integer = 0) As Double
        Return Math.Round(v, nDec, MidpointRounding.AwayFromZero)
    End Function

    Private Function dxBase(ByVal v As Double, ByVal cambio As Object) As Double
        Dim c As Double = dxNum(cambio)
        Return IIf(c > 0, v * c, v)
    End Function

    ''' <summary>Date field of the current area as a short date string, "" when blank.</summary>
    Private Function dxDt(ByVal mField As String) As String
        Dim s As String = Trim(sx_GetString(mField))
        If s = "" Then Return ""
        Return DateTime.ParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture).ToShortDateString
    End Function

    Private Function dxDtVal(ByVal mField As String) As Date
        Dim s As String = Trim(sx_GetString(mField))
        If s = "" Then Return Date.MinValue
        Return DateTime.ParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture)
    End Function

    Private Sub dxFecha(ByVal ParamArray areas() As Object)
        For Each a In areas
            If dxNum(a) > 0 Then sx_Select(a) : sx_Close()
        Next
    End Sub

    ''' <summary>Creates a temporary table from "NAME,TYPE,LEN[,DEC];..." after removing the old one.</summary>
    Private Sub dxCriaTemp(ByVal w_file As String, ByVal mSpecs As String)
        File.Delete(w_file & ".DBF") : File.Delete(w_file & ".CDX")
        Dim campos() As String = Split(mSpecs, ";")
        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, campos.Length)
        For Each c In campos
            Dim p() As String = Split(c, ",")
            Dim nDec As Integer = 0
            If p.Length > 3 Then nDec = CInt(Val(p(3)))
            sx_CreateField(p(0), p(1), CInt(p(2)), nDec)
        Next
        sx_CreateExec()
        sx_Close()
    End Sub

    ''' <summary>Reads the listed fields (prefix + name) of the current area.</summary>
    Private Function dxLe(ByVal mCampos As String, ByVal mPref As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each c In Split(mCampos, ",")
            d(c) = Trim(sx_GetString(mPref & c))
        Next
        Return d
    End Function

    Private Sub dxEscreve(ByVal d As Dictionary(Of String, String))
        For Each kv In d
            sx_PutString(kv.Key, kv.Value)
        Next
    End Sub

    Private Function dxNomeDoc(ByVal mTp As String) As String
        Select Case Trim(mTp)
            Case "F" : Return "Invoice"
            Case "C" : Return "Credit Note"
            Case "D" : Return "Debit Note"
            Case "G" : Return "Delivery Note"
            Case "P" : Return "Proforma Invoice"
            Case "T" : Return "Transport Document"
            Case "$" : Return "Cash Sale"
            Case Else : Return Trim(mTp)
        End Select
    End Function

    ''' <summary>
    ''' Positions the current area on a document: by tag when given (key starting with the number),
    ''' otherwise on record mPointer1 when it matches, otherwise by scanning the table.
    ''' </summary>
    Private Function dxAchaDoc(ByVal mTag As String, ByVal mNumFld As String, ByVal mNum As Object, ByVal mCodFld As String, ByVal mCod As Object) As Boolean
        Dim n As String = Trim(CStr(mNum)), c As String = Trim(CStr(IIf(mCod Is Nothing, "", mCod)))
        If mTag <> "" Then
            sx_SetOrder(sx_TagArea(mTag))
            sx_Seek(n)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString(mNumFld)) = n
                If mCodFld = "" OrElse Trim(sx_GetString(mCodFld)) = c Then Return True
                sx_Skip(1)
            Loop
            Return False
        End If
        If dxNum(mPointer1) > 0 AndAlso dxNum(mPointer1) <= sx_RecCount() Then
            sx_Go(CInt(dxNum(mPointer1)))
            If Trim(sx_GetString(mNumFld)) = n AndAlso (mCodFld = "" OrElse Trim(sx_GetString(mCodFld)) = c) Then Return True
        End If
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString(mNumFld)) = n AndAlso (mCodFld = "" OrElse Trim(sx_GetString(mCodFld)) = c) Then Return True
            sx_Skip(1)
        Loop
        Return False
    End Function

    ' Item results are kept around document sums, so a form that called xCalcItem for its line
    ' still reads its own values after a document recalculation.
    Private Function dxGuarda() As Object()
        Return New Object() {mLiq, mGross, mIvaAmt, mValComIva, mUnitAfterDiscount, mDesctAmt, mOriginalUnitBeforeDiscount}
    End Function

    Private Sub dxRepoe(ByVal v() As Object)
        mLiq = v(0) : mGross = v(1) : mIvaAmt = v(2) : mValComIva = v(3)
        mUnitAfterDiscount = v(4) : mDesctAmt = v(5) : mOriginalUnitBeforeDiscount = v(6)
    End Sub

    Private Sub dxTotReset()
        mTotGross = 0.0 : mTotDesct = 0.0 : mTotLiq = 0.0 : mTotIva = 0.0 : mTotComIva = 0.0
        mTotCusto = 0.0 : mTotLucro = 0.0 : mTotSale = 0.0 : mMargem = 0.0 : nTaxas = 0
        For i = 0 To 9 : aTaxa(i) = 0 : aBase(i) = 0 : aIva(i) = 0 : Next
    End Sub

    ''' <summary>
    ''' Adds one line to the document totals. mDescHdr is the header discount (percent) taken off
    ''' the line's net value, with the VAT recomputed on what is left.
    ''' </summary>
    Private Sub dxTotAdd(ByVal q As Object, ByVal u As Object, ByVal d1 As Object, ByVal d2 As Object, ByVal d3 As Object, ByVal d4 As Object, ByVal tp As Object, ByVal taxa As Object, ByVal custo As Object, ByVal moeda As Object, ByVal cambio As Object, ByVal mDescHdr As Double)
        xCalcItem(q, u, d1, d2, d3, d4, tp, taxa, moeda, cambio)
        Dim liq As Double = mLiq, iva As Double = mIvaAmt, t As Double = dxNum(taxa)
        If mDescHdr <> 0 Then
            liq = dxRound(liq * (100 - mDescHdr) / 100, 2)
            iva = dxRound(liq * t / 100, 2)
        End If
        mTotGross = mTotGross + mGross
        mTotDesct = mTotDesct + (mGross - liq)
        mTotLiq = mTotLiq + liq
        mTotIva = mTotIva + iva
        mTotCusto = mTotCusto + dxRound(dxNum(q) * dxNum(custo), 2)
        Dim k As Integer = Array.IndexOf(aTaxa, t, 0, nTaxas)
        If k < 0 AndAlso nTaxas < 10 Then k = nTaxas : aTaxa(k) = t : nTaxas = nTaxas + 1
        If k >= 0 Then aBase(k) = aBase(k) + liq : aIva(k) = aIva(k) + iva
    End Sub

    Private Sub dxTotClose()
        Dim liq As Double = dxRound(CDbl(mTotLiq), 2), iva As Double = dxRound(CDbl(mTotIva), 2), cus As Double = dxRound(CDbl(mTotCusto), 2)
        mTotGross = dxRound(CDbl(mTotGross), 2) : mTotDesct = dxRound(CDbl(mTotDesct), 2)
        mTotLiq = liq : mTotIva = iva : mTotCusto = cus
        mTotComIva = liq + iva
        mTotLucro = liq - cus
        mTotSale = liq
        mMargem = 0.0
        If liq <> 0 Then mMargem = (liq - cus) / liq * 100
    End Sub

    ''' <summary>
    ''' Sums the lines of a client ("2") or supplier ("1") document from PCFMOV into the mTot*
    ''' totals. mDescHdr is the header discount in percent.
    ''' </summary>
    Private Sub dxSomaMov(ByVal mTipo As String, ByVal mCod As String, ByVal mNum As String, ByVal mDescHdr As Double)
        Dim aMov = XUSE(fPCFMOV, "SHARE")
        If mTipo = "1" Then
            sx_SetOrder(sx_TagArea("PCFMOV1"))
            sx_Seek("1" & mCod & mNum)
        Else
            sx_SetOrder(sx_TagArea("PCFMOVB"))
            sx_Seek("2" & mNum)
        End If
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = mTipo AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNum)
            If mTipo = "2" OrElse Trim(sx_GetString("A_CLIENT")) = Trim(mCod) Then
                dxTotAdd(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"),
                        sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"),
                        sx_GetDouble("A_CUSTOS"), sx_GetString("A_MOEDA"), sx_GetDouble("A_CAMBIO"), mDescHdr)
            End If
            sx_Skip(1)
        Loop
        dxFecha(aMov)
        dxTotClose()
    End Sub

    ''' <summary>Sums order or quotation lines (I_ fields) whose key field equals mNum.</summary>
    Private Sub dxSomaItens(ByVal mFile As String, ByVal mTag As String, ByVal mNumFld As String, ByVal mNum As String)
        Dim a = XUSE(mFile, "SHARE")
        sx_SetOrder(sx_TagArea(mTag))
        sx_Seek(mNum)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString(mNumFld)) = Trim(mNum)
            dxTotAdd(sx_GetDouble("I_QUANT"), sx_GetDouble("I_UNIT"), sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"),
                    sx_GetDouble("I_DESCT3"), sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"),
                    sx_GetDouble("I_CUSTO"), sx_GetString("I_MOEDA"), sx_GetDouble("I_CAMBIO"), 0)
            sx_Skip(1)
        Loop
        dxFecha(a)
        dxTotClose()
    End Sub

    ''' <summary>Header discounts of a PCFFCT/PCFENT record: F_DOWN when F_DOWN_TP is "2", then F_DESCT_PP.</summary>
    Private Function dxDescHdr() As Double
        Dim d As Double = 0
        If sx_GetString("F_DOWN_TP") = "2" Then d = sx_GetDouble("F_DOWN")
        Dim pp As Double = sx_GetDouble("F_DESCT_PP")
        If pp <> 0 Then d = 100 - (100 - d) * (100 - pp) / 100
        Return d
    End Function

#End Region

#Region " Line and document totals "

    ''' <summary>
    ''' Client document mNumber (PCFFCT, lines "2" in PCFMOV): sets mTot*, mMargem and writes
    ''' F_TOTLIQ (with VAT), F_IVA, F_TOTCUS and the base per VAT rate F_INCIDnn.
    ''' </summary>
    Public Function xCalcDocCli(ByVal mNum)
        Dim sv = dxGuarda()
        dxTotReset()
        Dim aF = XUSE(fPCFFCT, "RW")
        If Not dxAchaDoc("PCFFCT1", "F_NUMBER", mNum, "", "") Then
            dxFecha(aF) : dxRepoe(sv) : Return False
        End If
        Dim mRec = sx_RecNo(), mDesc As Double = dxDescHdr()
        dxSomaMov("2", "", Trim(mNum), mDesc)
        sx_Select(aF)
        sx_Go(mRec)
        sx_Rlock(mRec)
        sx_PutDouble("F_TOTLIQ", mTotComIva)
        sx_PutDouble("F_IVA", mTotIva)
        sx_PutDouble("F_TOTCUS", mTotCusto)
        For Each r In mIncidRates
            Dim k As Integer = Array.IndexOf(aTaxa, CDbl(r), 0, nTaxas)
            sx_PutDouble("F_INCID" & Format(r, "00"), IIf(k >= 0, dxRound(aBase(Math.Max(k, 0)), 2), 0))
        Next
        sx_Commit()
        sx_Unlock(mRec)
        dxFecha(aF)
        dxRepoe(sv)
        Return True
    End Function

    ''' <summary>
    ''' Supplier document mNumber of supplier mForCode (PCFENT, lines "1" in PCFMOV): sets mTot* and
    ''' writes F_TOTLIQ (with VAT) and F_IVA, after the header discounts.
    ''' </summary>
    Public Function XcalcDocForn(ByVal mNum)
        Dim sv = dxGuarda()
        dxTotReset()
        Dim aF = XUSE(fPCFENT, "RW")
        If Not dxAchaDoc("", "F_NUMBER", mNum, "F_CLIENT", mForCode) Then
            dxFecha(aF) : dxRepoe(sv) : Return False
        End If
        Dim mRec = sx_RecNo(), mDesc As Double = dxDescHdr(), mCod As String = sx_GetString("F_CLIENT")
        dxSomaMov("1", mCod, sx_GetString("F_NUMBER"), mDesc)
        sx_Select(aF)
        sx_Go(mRec)
        sx_Rlock(mRec)
        sx_PutDouble("F_TOTLIQ", mTotComIva)
        sx_PutDouble("F_IVA", mTotIva)
        sx_Commit()
        sx_Unlock(mRec)
        dxFecha(aF)
        dxRepoe(sv)
        Return True
    End Function

    ''' <summary>Client order mNumber (PCFECL/PCFICL): sets mTot* and writes E_TOTAL (with VAT).</summary>
    Public Function xCalcEncCli(ByVal mNum)
        Dim sv = dxGuarda()
        dxTotReset()
        dxSomaItens(fPCFICL, "PCFICL5", "I_NUMBER", Trim(mNum))
        Dim aE = XUSE(fPCFECL, "RW")
        If dxAchaDoc("PCFECL1", "E_NUMBER", mNum, "", "") Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("E_TOTAL", mTotComIva)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        dxFecha(aE)
        dxRepoe(sv)
        Return mTotComIva
    End Function

    ''' <summary>
    ''' Supplier order mNumber (PCFENC/PCFEIT): sets mTot* and writes E_TOTAL, the total with VAT in
    ''' base currency (the list divides it by E_CAMBIO to show the order currency).
    ''' </summary>
    Public Function xCalcEncFor(ByVal mNum)
        Dim sv = dxGuarda()
        dxTotReset()
        dxSomaItens(fPCFEIT, "PCFEIT5", "I_NUMBER", Trim(mNum))
        Dim aE = XUSE(fPCFENC, "RW")
        If dxAchaDoc("PCFENC1", "E_NUMBER", mNum, "", "") Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("E_TOTAL", dxRound(dxBase(mTotComIva, sx_GetDouble("E_CAMBIO")), 2))
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        dxFecha(aE)
        dxRepoe(sv)
        Return mTotComIva
    End Function

    ''' <summary>Quotation mNumber (PCFORC/PCFITE): sets mTot*, mMargem; writes K_TOTLIQ (with VAT), K_IVA, K_TOTCUSTO.</summary>
    Public Function xCalcOrcCli(ByVal mNum)
        Dim sv = dxGuarda()
        dxTotReset()
        dxSomaItens(fPCFITE, "PCFITE1", "I_ORCAM", Trim(mNum))
        Dim aK = XUSE(fPCFORC, "RW")
        If dxAchaDoc("PCFORC1", "K_ORCAM", mNum, "", "") Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("K_TOTLIQ", mTotComIva)
            sx_PutDouble("K_IVA", mTotIva)
            sx_PutDouble("K_TOTCUSTO", mTotCusto)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        dxFecha(aK)
        dxRepoe(sv)
        Return mTotComIva
    End Function

#End Region

#Region " Discounts, prices and stock "

    ''' <summary>
    ''' Discounts of client ("C") or supplier ("F") mCode for the product's discount class mDesctCd
    ''' (set by the caller from P_DESCT_CD), from PCFDES (key D_TYPE + D_CLIENT + D_DESCT_CD). A record
    ''' for the class wins over one with a blank class (all products); records outside D_INICIO..D_FIM
    ''' are ignored. Sets mDesct1..4 (0 when none), switches mUnit to price level D_NIVEL (mUnit2..6)
    ''' and to a special price D_PREn when D_PRODn is the product.
    ''' </summary>
    Public Function xDescon(ByVal mTipo, ByVal mCode, ByVal mProd)
        mDesct1 = 0 : mDesct2 = 0 : mDesct3 = 0 : mDesct4 = 0
        Dim mClasse As String = Trim(CStr(IIf(mDesctCd Is Nothing, "", mDesctCd)))
        Dim aD = XUSE(fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))
        sx_Seek(mTipo & mCode)
        Dim mBest As Integer = 0, mBestLevel As Integer = 0
        Do While sx_Eof() = 0 AndAlso sx_GetString("D_TYPE") = mTipo AndAlso Trim(sx_GetString("D_CLIENT")) = Trim(mCode)
            Dim c As String = Trim(sx_GetString("D_DESCT_CD"))
            Dim lv As Integer = IIf(c = mClasse AndAlso c <> "", 2, IIf(c = "", 1, 0))
            Dim dIni As Date = dxDtVal("D_INICIO"), dFim As Date = dxDtVal("D_FIM")
            If lv > mBestLevel AndAlso (dIni = Date.MinValue OrElse dIni <= Today) AndAlso (dFim = Date.MinValue OrElse dFim >= Today) Then
                mBest = sx_RecNo() : mBestLevel = lv
            End If
            sx_Skip(1)
        Loop
        If mBest > 0 Then
            sx_Go(mBest)
            mDesct1 = sx_GetDouble("D_DESCT") : mDesct2 = sx_GetDouble("D_DESCT2")
            mDesct3 = sx_GetDouble("D_DESCT3") : mDesct4 = sx_GetDouble("D_DESCT4")
            Dim mNiv As Object() = {mUnit, mUnit, mUnit2, mUnit3, mUnit4, mUnit5, mUnit6}
            Dim n As Integer = CInt(Val(sx_GetString("D_NIVEL")))
            If n >= 2 AndAlso n <= 6 AndAlso dxNum(mNiv(n)) > 0 Then mUnit = mNiv(n)
            For i = 1 To 4
                If Trim(sx_GetString("D_PROD" & i)) <> "" AndAlso Trim(sx_GetString("D_PROD" & i)) = Trim(mProd) Then
                    mUnit = sx_GetDouble("D_PRE" & i)
                End If
            Next
        End If
        dxFecha(aD)
        Return mBest > 0
    End Function

    ''' <summary>
    ''' With the product table current: mUnit from the sale price base and mCusto from the cost
    ''' price base of the company settings (R_ORCVEN/R_ORCCUS): "1".."6" = P_VEN1E..P_VEN6E,
    ''' "P"/"M" = P_EPMC (average cost), "C" = P_CUSTO, "U" = P_LAST_PRC (last purchase).
    ''' </summary>
    Public Function xDecidePreco(ByVal mBaseV, ByVal mBaseC)
        mUnit = dxPrecoBase(mBaseV, "P_VEN1E")
        mCusto = dxPrecoBase(mBaseC, "P_EPMC")
        Return mUnit
    End Function

    Private Function dxPrecoBase(ByVal mBase As Object, ByVal mDefault As String) As Double
        Dim b As String = UCase(Trim(CStr(IIf(mBase Is Nothing, "", mBase))))
        Select Case b
            Case "1", "2", "3", "4", "5", "6" : Return sx_GetDouble("P_VEN" & b & "E")
            Case "P", "M", "E" : Return sx_GetDouble("P_EPMC")
            Case "C" : Return sx_GetDouble("P_CUSTO")
            Case "U", "L" : Return sx_GetDouble("P_LAST_PRC")
            Case Else : Return sx_GetDouble(mDefault)
        End Select
    End Function

    ''' <summary>
    ''' Stock of product mProd after a line was added ("Add"), changed ("Mod") or deleted ("Del").
    ''' The product's movements (PCFMOV3) are summed again, so every action leaves the same result:
    ''' lines with A_STOCK_TP "S"; types "0"/"1" (adjustment in, supplier) enter and "2"/"3" leave,
    ''' credit notes ("C") the other way. Writes P_STK_IN, P_STK_OUT, P_STK_QUA (in - out), the
    ''' quantity per warehouse P_QUAN_A..J (order of PCFARM), last sale P_LAST_DT/P_LAST_VEN and last
    ''' purchase P_LAST_BUY/P_LAST_PRC.
    ''' </summary>
    Public Function xUpdatePro(ByVal mAction, ByVal mProd, ByVal mDocType, ByVal mQty, ByVal mLoc, ByVal mDate, Optional ByVal mOldQty = 0, Optional ByVal mOldLoc = "")
        Dim p As String = Trim(CStr(mProd))
        If p = "" Then Return False
        Dim mArm As New List(Of String)
        Dim aA = XUSE(fPCFARM, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0 AndAlso mArm.Count < 10
            mArm.Add(Trim(sx_GetString("A_CODE"))) : sx_Skip(1)
        Loop
        dxFecha(aA)
        Dim mIn As Double = 0, mOut As Double = 0, mPorArm(9) As Double
        Dim dVen As Date = Date.MinValue, pVen As Double = 0, dCom As Date = Date.MinValue, pCom As Double = 0
        Dim sv = dxGuarda()
        Dim aM = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV3"))
        sx_Seek(p)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("A_PRODUCT")) = p
            Dim t As String = sx_GetString("A_TYPE"), dt As String = sx_GetString("A_DOC_TP")
            Dim q As Double = sx_GetDouble("A_QUANT"), d As Date = dxDtVal("A_DATE")
            If sx_GetString("A_STOCK_TP") = "S" AndAlso InStr("0123", t) > 0 AndAlso Trim(t) <> "" Then
                Dim mEntra As Boolean = (t = "0" Or t = "1") Xor (dt = "C")
                If mEntra Then mIn = mIn + q Else mOut = mOut + q
                Dim k As Integer = mArm.IndexOf(Trim(sx_GetString("A_LOC")))
                If k >= 0 Then mPorArm(k) = mPorArm(k) + IIf(mEntra, q, -q)
            End If
            If dt <> "C" AndAlso (t = "1" Or t = "2") Then
                xCalcItem(q, sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"),
                          sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), "", 1)
                If t = "2" AndAlso d >= dVen Then dVen = d : pVen = mUnitAfterDiscount
                If t = "1" AndAlso d >= dCom Then dCom = d : pCom = dxBase(mUnitAfterDiscount, sx_GetDouble("A_CAMBIO"))
            End If
            sx_Skip(1)
        Loop
        dxFecha(aM)
        dxRepoe(sv)
        Dim aP = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_Seek(p)
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("P_PRODUCT")) = p Then
            sx_Rlock(sx_RecNo())
            sx_PutDouble("P_STK_IN", mIn)
            sx_PutDouble("P_STK_OUT", mOut)
            sx_PutDouble("P_STK_QUA", mIn - mOut)
            For k = 0 To mArm.Count - 1
                sx_PutDouble("P_QUAN_" & Chr(65 + k), mPorArm(k))
            Next
            If dVen > Date.MinValue Then sx_PutDateString("P_LAST_DT", dVen.ToShortDateString) : sx_PutDouble("P_LAST_VEN", pVen)
            If dCom > Date.MinValue Then sx_PutDateString("P_LAST_BUY", dCom.ToShortDateString) : sx_PutDouble("P_LAST_PRC", pCom)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        End If
        dxFecha(aP)
        Return mIn - mOut
    End Function

    ''' <summary>
    ''' Supplier document mNumber of mForCode: spreads the header's extra costs (F_DIV expenses plus
    ''' F_INSUR insurance) over its lines in proportion to their net value and writes each line's
    ''' landed unit cost A_CUSTOS (net unit after discounts and header discount, plus its share,
    ''' in base currency).
    ''' </summary>
    Public Function xDistribuiCustos()
        Dim aF = XUSE(fPCFENT, "SHARE")
        If Not dxAchaDoc("", "F_NUMBER", mNumber, "F_CLIENT", mForCode) Then dxFecha(aF) : Return False
        Dim mExtra As Double = sx_GetDouble("F_DIV") + sx_GetDouble("F_INSUR"), mDesc As Double = dxDescHdr()
        Dim mCod As String = sx_GetString("F_CLIENT"), mNum As String = sx_GetString("F_NUMBER")
        dxFecha(aF)
        Dim sv = dxGuarda()
        Dim mRecs As New List(Of Integer), mVals As New List(Of Double), mQts As New List(Of Double), mCambios As New List(Of Double)
        Dim aM = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek("1" & mCod & mNum)
        Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = "1" AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNum) AndAlso Trim(sx_GetString("A_CLIENT")) = Trim(mCod)
            xCalcItem(sx_GetDouble("A_QUANT"), sx_GetDouble("A_UNIT"), sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"),
                      sx_GetDouble("A_DESCT4"), sx_GetString("A_IVA_TP"), sx_GetDouble("A_IVA"), sx_GetString("A_MOEDA"), sx_GetDouble("A_CAMBIO"))
            mRecs.Add(sx_RecNo()) : mVals.Add(mLiq * (100 - mDesc) / 100) : mQts.Add(sx_GetDouble("A_QUANT"))
            mCambios.Add(sx_GetDouble("A_CAMBIO"))
            sx_Skip(1)
        Loop
        Dim mTot As Double = 0
        For Each v In mVals : mTot = mTot + v : Next
        For i = 0 To mRecs.Count - 1
            Dim mShare As Double = IIf(mTot <> 0, mExtra * mVals(i) / mTot, 0)
            sx_Go(mRecs(i))
            sx_Rlock(mRecs(i))
            sx_PutDouble("A_CUSTOS", IIf(mQts(i) <> 0, dxRound(dxBase((mVals(i) + mShare) / mQts(i), mCambios(i)), 5), 0))
            sx_Commit()
            sx_Unlock(mRecs(i))
        Next
        dxFecha(aM)
        dxRepoe(sv)
        Return mRecs.Count
    End Function

    ''' <summary>
    ''' Posts supplier document mNum of mCod (types F, C, D) to accounts payable PCFPAY: one record
    ''' P_TYPE "F", P_ACCOUNT, P_DOCUM, with P_TOTAL = F_TOTLIQ (credit notes negative). An existing
    ''' record for the document is updated, keeping what was already paid.
    ''' </summary>
    Public Function xLançaInvoiceSupplier(ByVal mCod, ByVal mNum)
        Dim aF = XUSE(fPCFENT, "SHARE")
        If Not dxAchaDoc("", "F_NUMBER", mNum, "F_CLIENT", mCod) Then dxFecha(aF) : Return False
        Dim mTp As String = sx_GetString("F_TYPE"), mName As String = sx_GetString("F_NAME"), mMoedaD As String = sx_GetString("F_MOEDA")
        Dim mDt As String = dxDt("F_INV_DT"), mTot As Double = sx_GetDouble("F_TOTLIQ")
        dxFecha(aF)
        If mTp = "C" Then mTot = -mTot
        Dim aP = XUSE(fPCFPAY, "RW")
        Dim mRec As Integer = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            If sx_GetString("P_TYPE") = "F" AndAlso Trim(sx_GetString("P_ACCOUNT")) = Trim(mCod) AndAlso Trim(sx_GetString("P_DOCUM")) = Trim(mNum) Then mRec = sx_RecNo() : Exit Do
            sx_Skip(1)
        Loop
        If mRec = 0 Then
            sx_AppendBlank()
            mRec = sx_RecNo()
            sx_Rlock(mRec)
            sx_PutString("P_TYPE", "F")
            sx_PutString("P_ACCOUNT", Trim(mCod))
            sx_PutString("P_DOCUM", Trim(mNum))
            sx_PutDouble("P_PAID", 0)
            sx_PutDouble("P_DISCOUNT", 0)
        Else
            sx_Go(mRec)
            sx_Rlock(mRec)
        End If
        sx_PutString("P_NAME", mName)
        sx_PutString("P_MODO", mMoedaD)
        sx_PutDouble("P_TOTAL", mTot)
        If mDt <> "" Then
            sx_PutDateString("P_DATE", mDt)
            If Trim(sx_GetString("P_VENC_DT")) = "" Then sx_PutDateString("P_VENC_DT", mDt)
            If Trim(sx_GetString("P_SCHED_DT")) = "" Then sx_PutDateString("P_SCHED_DT", mDt)
        End If
        sx_Commit()
        sx_Unlock(mRec)
        dxFecha(aP)
        Return True
    End Function

#End Region

#Region " Client figures "

    ''' <summary>
    ''' Loads the client at record mPointer2 of PCFCLI (or, with no record, the one with code
    ''' mCliCode) into mCliCode, mCliName, mPlafond, mPlafInt, mPlafMoe, mNivel, mCliClass, mVend,
    ''' mDown and mPointerP2.
    ''' </summary>
    Public Function xLoadClientData(Optional ByVal mPointer2 = 0)
        Dim aC = XUSE(fPCFCLI, "SHARE")
        Dim ok As Boolean
        If dxNum(mPointer2) > 0 Then
            sx_Go(CInt(dxNum(mPointer2)))
            ok = sx_Eof() = 0
        Else
            sx_SetOrder(sx_TagArea("PCFCLI1"))
            sx_Seek(Trim(mCliCode))
            ok = sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CLIENT")) = Trim(mCliCode)
        End If
        If ok Then
            mCliCode = sx_GetString("C_CLIENT")
            mCliName = sx_GetString("C_NAME")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mNivel = sx_GetString("C_NIVEL")
            mCliClass = sx_GetString("C_CLASS")
            mVend = sx_GetString("C_VEND")
            mDown = sx_GetDouble("C_DOWN")
            mPointerP2 = sx_RecNo()
        End If
        dxFecha(aC)
        Return ok
    End Function

    ''' <summary>
    ''' Sums the client's documents of PCFFCT (PCFFCT2 = F_CLIENT) for one figure, in base currency:
    ''' "Saldo" open F/D/C documents (status B) total - received, credits negative, the overdue part
    ''' in mCliVencido; "Ano" sales of the current year without VAT; "12M" the same for the last 12
    ''' months; "Guias" delivery notes (G) with status A or B, with VAT.
    ''' </summary>
    Private Function dxCliDocs(ByVal mCode As String, ByVal mKind As String) As Double
        Dim mSum As Double = 0
        If mKind = "Saldo" Then mCliVencido = 0
        Dim aF = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        sx_Seek(Trim(mCode))
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("F_CLIENT")) = Trim(mCode)
            Dim tp As String = sx_GetString("F_TYPE"), st As String = sx_GetString("F_STATUS")
            Dim s As Double = IIf(tp = "C", -1, 1), cb As Double = sx_GetDouble("F_CAMBIO")
            Dim dt As Date = dxDtVal("F_INV_DT")
            Select Case mKind
                Case "Saldo"
                    If st = "B" AndAlso InStr("FDC", tp) > 0 AndAlso Trim(tp) <> "" Then
                        Dim v As Double = s * dxBase(sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD"), cb)
                        mSum = mSum + v
                        Dim pv As Date = dxDtVal("F_PREV_DT")
                        If pv > Date.MinValue AndAlso pv < Today Then mCliVencido = mCliVencido + v
                    End If
                Case "Ano", "12M"
                    Dim mIni As Date = IIf(mKind = "Ano", New Date(Today.Year, 1, 1), Today.AddYears(-1))
                    If InStr("FDC$", tp) > 0 AndAlso Trim(tp) <> "" AndAlso st <> "A" AndAlso st <> "D" AndAlso dt >= mIni AndAlso dt <= Today Then
                        mSum = mSum + s * dxBase(sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_IVA"), cb)
                    End If
                Case "Guias"
                    If tp = "G" AndAlso (st = "A" Or st = "B") Then mSum = mSum + dxBase(sx_GetDouble("F_TOTLIQ"), cb)
            End Select
            sx_Skip(1)
        Loop
        dxFecha(aF)
        Return dxRound(mSum, 2)
    End Function

    ''' <summary>Bills (PCFLCL, PCFLCL1 = L_CLIENT) of the client with status A to D not yet due, base currency.</summary>
    Private Function dxLetras(ByVal mCode As String) As Double
        Dim mSum As Double = 0
        Dim aL = XUSE(fPCFLCL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLCL1"))
        sx_Seek(Trim(mCode))
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("L_CLIENT")) = Trim(mCode)
            Dim st As String = sx_GetString("L_STATUS"), v As Date = dxDtVal("L_VENC_DT")
            If InStr("ABCD", st) > 0 AndAlso Trim(st) <> "" AndAlso (v = Date.MinValue OrElse v >= Today) Then
                mSum = mSum + dxBase(sx_GetDouble("L_VALUE"), sx_GetDouble("L_CAMBIO"))
            End If
            sx_Skip(1)
        Loop
        dxFecha(aL)
        Return dxRound(mSum, 2)
    End Function

    ''' <summary>
    ''' Open client order lines (PCFICL4 = I_STATUS + I_CLIENT, status "A") of the client, valued
    ''' with VAT on ordered - delivered; lines of order mExcept are left out.
    ''' </summary>
    Private Function dxEncPend(ByVal mCode As String, ByVal mExcept As String) As Double
        Dim mSum As Double = 0
        Dim sv = dxGuarda()
        Dim aI = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL4"))
        sx_Seek("A" & Trim(mCode))
        Do While sx_Eof() = 0 AndAlso sx_GetString("I_STATUS") = "A" AndAlso Trim(sx_GetString("I_CLIENT")) = Trim(mCode)
            If Trim(sx_GetString("I_NUMBER")) <> Trim(mExcept) Then
                Dim q As Double = sx_GetDouble("I_QUANT") - sx_GetDouble("I_Delivered")
                If q > 0 Then
                    xCalcItem(q, sx_GetDouble("I_UNIT"), sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"),
                              sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"), sx_GetString("I_MOEDA"), sx_GetDouble("I_CAMBIO"))
                    mSum = mSum + dxBase(mValComIva, sx_GetDouble("I_CAMBIO"))
                End If
            End If
            sx_Skip(1)
        Loop
        dxFecha(aI)
        dxRepoe(sv)
        Return dxRound(mSum, 2)
    End Function

    ''' <summary>
    ''' Client balance for the credit check: open documents plus bills not yet due (base currency).
    ''' Also loads the client's C_PLAFOND/C_PLAF_INT into mPlafond/mPlafInt, which the callers compare
    ''' with the result.
    ''' </summary>
    Public Function xBalance(ByVal mCode)
        Dim aC = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(Trim(mCode))
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("C_CLIENT")) = Trim(mCode) Then
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
        End If
        dxFecha(aC)
        Return dxCliDocs(mCode, "Saldo") + dxLetras(mCode)
    End Function

    ''' <summary>Value with VAT still to deliver on the client's open orders, other than order mNum ("no" = none left out).</summary>
    Public Function xEncOpen(ByVal mNum, ByVal mCode)
        Return dxEncPend(CStr(mCode), CStr(mNum))
    End Function

    Public Function xCalcLetras()
        mCliLetras = dxLetras(mCliCode)
        Return mCliLetras
    End Function

    Public Function xReceivables()
        mCliSaldo = dxCliDocs(mCliCode, "Saldo")
        Return mCliSaldo
    End Function

    Public Function xInvoiced()
        mCliFacturado = dxCliDocs(mCliCode, "Ano")
        Return mCliFacturado
    End Function

    Public Function xComprasUltAno()
        mCliUltAno = dxCliDocs(mCliCode, "12M")
        Return mCliUltAno
    End Function

    Public Function xGuiasPending()
        mCliGuias = dxCliDocs(mCliCode, "Guias")
        Return mCliGuias
    End Function

    Public Function xPendingOrders()
        mCliEncomendas = dxEncPend(mCliCode, "")
        Return mCliEncomendas
    End Function

    ''' <summary>Risk = saldo + letras + guias + orders (also in mBalTotal); available = mPlafond + mPlafInt - risk.</summary>
    Public Function xCalcTotais()
        mCliRisco = dxRound(mCliSaldo + mCliLetras + mCliGuias + mCliEncomendas, 2)
        mBalTotal = mCliRisco
        mCliDisponivel = dxRound(dxNum(mPlafond) + dxNum(mPlafInt) - mCliRisco, 2)
        Return mCliRisco
    End Function

    ''' <summary>Prints the client card: client mPointerP2 and the figures above in F0000CLI, report CR_PCFCLI3.rpt.</summary>
    Public Function xPrintFichaCli()
        Dim w_file As String = mTempFolder & "F0000CLI"
        dxCriaTemp(w_file, "CLIENT,C,10;NAME,C,60;ADDR_1,C,40;ADDR_2,C,40;CITY,C,30;POSTAL,C,10;PTL_NM,C,30;COUNTRY,C,30;" &
                  "SIN,C,20;PHONE1,C,20;PHONE2,C,20;PHONE3,C,40;CONTACT,C,40;VEND,C,4;CLASS,C,4;PLAFOND,N,14,2;PLAF_INT,N,14,2;" &
                  "LETRAS,N,14,2;SALDO,N,14,2;VENCIDO,N,14,2;FACTURADO,N,14,2;ULTANO,N,14,2;GUIAS,N,14,2;ENCOMENDAS,N,14,2;" &
                  "RISCO,N,14,2;DISPONIVEL,N,14,2")
        Dim aC = XUSE(fPCFCLI, "SHARE")
        sx_Go(CInt(dxNum(mPointerP2)))
        Dim d = dxLe("CLIENT,NAME,ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN,PHONE1,PHONE2,PHONE3,CONTACT,VEND,CLASS", "C_")
        dxFecha(aC)
        Dim aT = sx_Use(w_file, "TmpCli", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        dxEscreve(d)
        Dim v() As Object = {"PLAFOND", mPlafond, "PLAF_INT", mPlafInt, "LETRAS", mCliLetras, "SALDO", mCliSaldo, "VENCIDO", mCliVencido,
            "FACTURADO", mCliFacturado, "ULTANO", mCliUltAno, "GUIAS", mCliGuias, "ENCOMENDAS", mCliEncomendas, "RISCO", mCliRisco, "DISPONIVEL", mCliDisponivel}
        For i = 0 To v.Length - 1 Step 2
            sx_PutDouble(v(i), dxNum(v(i + 1)))
        Next
        sx_Commit()
        dxFecha(aT)
        dxAbreReport(mPath8 & "CR_PCFCLI3.rpt", "Client Card", "")
        Return True
    End Function

#End Region

#Region " Printing: temporary tables "

    Private Sub dxAbreReport(ByVal mFile As String, ByVal mName As String, ByVal mSub As String)
        mReport = mFile
        mRepName = mName
        mSubRep = mSub
        mSubFilter = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        If Not File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim f As New CRPrint
        f.ShowDialog()
    End Sub

    Private Function dxVia(ByVal ww) As String
        Select Case CInt(dxNum(ww))
            Case 1 : Return "Original"
            Case 2 : Return "Duplicado"
            Case 3 : Return "Triplicado"
            Case 4 : Return "Quadruplicado"
            Case Else : Return "Via " & CInt(dxNum(ww))
        End Select
    End Function

    ''' <summary>Header table for printed documents (one row per document and copy, VIA).</summary>
    Public Function xCriaInvHeader(ByVal w_file)
        dxCriaTemp(w_file, "NUMBER,C,10;VIA,N,2;VIA_NM,C,14;TIPO,C,1;DOCNAME,C,30;SEMVAL,C,1;DATA,D,8;PREV_DT,D,8;" &
                  "CLIENT,C,10;NAME,C,60;ADDR_1,C,40;ADDR_2,C,40;CITY,C,30;POSTAL,C,10;PTL_NM,C,30;COUNTRY,C,30;SIN,C,20;" &
                  "LADDR_1,C,40;LADDR_2,C,40;LCITY,C,30;LPOSTAL,C,10;LPTL_NM,C,30;LCOUNTRY,C,30;REF,C,20;VEND,C,4;" &
                  "MOEDA,C,3;CAMBIO,N,12,6;COMM_1,C,60;COMM_2,C,60;COMM_3,C,60;TRANSP,C,40;CARG,C,40;DCARG,C,40;" &
                  "TOTBRUTO,N,14,2;TOTDESCT,N,14,2;TOTLIQ,N,14,2;TOTIVA,N,14,2;TOTAL,N,14,2;DOWN,N,6,2;" &
                  "TAXA1,N,5,2;BASE1,N,14,2;IVA1,N,14,2;TAXA2,N,5,2;BASE2,N,14,2;IVA2,N,14,2;" &
                  "TAXA3,N,5,2;BASE3,N,14,2;IVA3,N,14,2;TAXA4,N,5,2;BASE4,N,14,2;IVA4,N,14,2;EXTENSO,C,250;HASH,C,60")
        Return True
    End Function

    ''' <summary>Item table for printed documents (one row per line; linked to the header by NUMBER).</summary>
    Public Function xCriaInvItems(ByVal w_file)
        dxCriaTemp(w_file, "NUMBER,C,10;LINHA,C,3;PRODUCT,C,20;DESC_1,C,60;DESC_2,C,60;DESC_3,C,60;DESC_4,C,60;" &
                  "QUANT,N,12,3;UN,C,3;UNIT,N,14,5;DESCT,C,24;UNITLIQ,N,14,5;VALOR,N,14,2;TAXA,N,5,2;OBS,C,60")
        Return True
    End Function

    ''' <summary>
    ''' Appends copy ww of the documents mFrom..mTo to the header table. mMode "Serie"/"Doc": client
    ''' documents of PCFFCT (PCFFCT1 = F_NUMBER), open ones (status A) left out; "Forn": supplier
    ''' document mFrom of mForCode (PCFENT, address from PCFFOR). mGuia prints the copy as a delivery
    ''' note without values; mSemValores leaves the values blank (SEMVAL "S").
    ''' </summary>
    Public Function xExtraiInvHeader(ByVal w_file, ByVal mFrom, ByVal mTo, ByVal mMode, ByVal ww, ByVal mGuia, ByVal mSemValores)
        Dim sv = dxGuarda()
        Dim mForn As Boolean = (mMode = "Forn")
        Dim aH = XUSE(IIf(mForn, fPCFENT, fPCFFCT), "SHARE")
        Dim aT = sx_Use(w_file, "TmpFct", OPEN_EXCLUSIVE, SDEFOX)
        Dim nDocs As Integer = 0
        sx_Select(aH)
        Dim ok As Boolean
        If mForn Then
            ok = dxAchaDoc("", "F_NUMBER", mFrom, "F_CLIENT", mForCode)
        Else
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_SetSoftSeek(-1) : sx_Seek(Trim(mFrom)) : sx_SetSoftSeek(0)
            ok = sx_Eof() = 0
        End If
        Do While ok AndAlso sx_Eof() = 0 AndAlso Trim(sx_GetString("F_NUMBER")) <= Trim(mTo)
            Dim mRec = sx_RecNo()
            If mForn OrElse sx_GetString("F_STATUS") <> "A" Then
                Dim mTp As String = sx_GetString("F_TYPE"), mNum As String = sx_GetString("F_NUMBER"), mCod As String = sx_GetString("F_CLIENT")
                Dim d = dxLe("NUMBER,CLIENT,NAME,MOEDA,VEND", "F_")
                d("TIPO") = mTp : d("VIA_NM") = IIf(mGuia, "", dxVia(ww)) : mUltTipo = mTp
                d("DOCNAME") = IIf(mGuia, "Delivery Note", dxNomeDoc(mTp))
                d("SEMVAL") = IIf(mGuia Or mSemValores, "S", "N")
                If Not mForn Then
                    For Each kv In dxLe("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN,LADDR_1,LADDR_2,LCITY,LPOSTAL,LPTL_NM,LCOUNTRY,REF,COMM_1,COMM_2,COMM_3,TRANSP,CARG,DCARG", "F_")
                        d(kv.Key) = kv.Value
                    Next
                    d("HASH") = Mid(Trim(sx_GetString("F_HASH")), 1, 60)
                End If
                Dim mData As String = dxDt("F_INV_DT"), mPrev As String = IIf(mForn, "", dxDt("F_PREV_DT"))
                Dim mCambioD As Double = sx_GetDouble("F_CAMBIO"), mDesc As Double = dxDescHdr()
                Dim mDown As Double = IIf(mTp = "P", sx_GetDouble("F_DOWN"), 0)
                If mForn Then
                    Dim aFo = XUSE(fPCFFOR, "SHARE")
                    sx_SetOrder(sx_TagArea("PCFFOR1"))
                    sx_Seek(Trim(mCod))
                    If sx_Eof() = 0 Then
                        For Each kv In dxLe("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN", "F_") : d(kv.Key) = kv.Value : Next
                    End If
                    dxFecha(aFo)
                End If
                dxTotReset()
                dxSomaMov(IIf(mForn, "1", "2"), mCod, mNum, mDesc)
                sx_Select(aT)
                sx_AppendBlank()
                dxEscreve(d)
                sx_PutDouble("VIA", dxNum(ww))
                sx_PutDouble("CAMBIO", mCambioD)
                If mData <> "" Then sx_PutDateString("DATA", mData)
                If mPrev <> "" Then sx_PutDateString("PREV_DT", mPrev)
                If d("SEMVAL") = "N" Then
                    Dim v() As Object = {"TOTBRUTO", mTotGross, "TOTDESCT", mTotDesct, "TOTLIQ", mTotLiq, "TOTIVA", mTotIva, "TOTAL", mTotComIva, "DOWN", mDown}
                    For i = 0 To v.Length - 1 Step 2 : sx_PutDouble(v(i), dxNum(v(i + 1))) : Next
                    For i = 0 To Math.Min(nTaxas, 4) - 1
                        sx_PutDouble("TAXA" & (i + 1), aTaxa(i))
                        sx_PutDouble("BASE" & (i + 1), dxRound(aBase(i), 2))
                        sx_PutDouble("IVA" & (i + 1), dxRound(aIva(i), 2))
                    Next
                    sx_PutString("EXTENSO", Mid(toWords(dxRound(CDbl(mTotComIva), 2)), 1, 250))
                End If
                sx_Commit()
                nDocs = nDocs + 1
                sx_Select(aH)
                sx_Go(mRec)
            End If
            If mForn Then Exit Do
            sx_Skip(1)
        Loop
        dxFecha(aT, aH)
        dxRepoe(sv)
        Return nDocs
    End Function

    ''' <summary>
    ''' Appends the lines of documents mFrom..mTo (mTipo "2": client documents of PCFFCT; "1":
    ''' supplier document mFrom of mForCode) to the item table; mSemValores leaves prices blank.
    ''' </summary>
    Public Function xExtraiInvItems(ByVal w_file, ByVal mFrom, ByVal mTo, ByVal mSemValores, ByVal mTipo)
        Dim sv = dxGuarda()
        Dim mNums As New List(Of String)
        If mTipo = "1" Then
            mNums.Add(Trim(mFrom))
        Else
            Dim aF = XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_SetSoftSeek(-1) : sx_Seek(Trim(mFrom)) : sx_SetSoftSeek(0)
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("F_NUMBER")) <= Trim(mTo)
                If sx_GetString("F_STATUS") <> "A" AndAlso Not mNums.Contains(Trim(sx_GetString("F_NUMBER"))) Then mNums.Add(Trim(sx_GetString("F_NUMBER")))
                sx_Skip(1)
            Loop
            dxFecha(aF)
        End If
        Dim aT = sx_Use(w_file, "TmpMov", OPEN_EXCLUSIVE, SDEFOX)
        Dim aM = XUSE(fPCFMOV, "SHARE")
        Dim n As Integer = 0
        For Each mNum In mNums
            sx_Select(aM)
            If mTipo = "1" Then
                sx_SetOrder(sx_TagArea("PCFMOV1")) : sx_Seek("1" & mForCode & mNum)
            Else
                sx_SetOrder(sx_TagArea("PCFMOVB")) : sx_Seek("2" & mNum)
            End If
            Do While sx_Eof() = 0 AndAlso sx_GetString("A_TYPE") = mTipo AndAlso Trim(sx_GetString("A_NUMBER")) = mNum
                If mTipo = "1" AndAlso Trim(sx_GetString("A_CLIENT")) <> Trim(mForCode) Then sx_Skip(1) : Continue Do
                Dim d = dxLe("LINHA,PRODUCT,DESC_1,DESC_2,DESC_3,DESC_4,UN", "A_")
                d("OBS") = Trim(sx_GetString("A_OBS"))
                d("NUMBER") = mNum
                Dim q As Double = sx_GetDouble("A_QUANT"), u As Double = sx_GetDouble("A_UNIT"), t As Double = sx_GetDouble("A_IVA")
                Dim ds() As Double = {sx_GetDouble("A_DESCT"), sx_GetDouble("A_DESCT2"), sx_GetDouble("A_DESCT3"), sx_GetDouble("A_DESCT4")}
                xCalcItem(q, u, ds(0), ds(1), ds(2), ds(3), sx_GetString("A_IVA_TP"), t, "", 1)
                Dim mDescStr As String = ""
                For i = 0 To 3
                    If ds(i) <> 0 Then mDescStr = mDescStr & IIf(mDescStr = "", "", "+") & Trim(Format(ds(i), "#0.0"))
                Next
                sx_Select(aT)
                sx_AppendBlank()
                dxEscreve(d)
                sx_PutDouble("QUANT", q)
                sx_PutDouble("TAXA", t)
                If Not mSemValores Then
                    sx_PutDouble("UNIT", u)
                    sx_PutString("DESCT", mDescStr)
                    sx_PutDouble("UNITLIQ", mUnitAfterDiscount)
                    sx_PutDouble("VALOR", mLiq)
                End If
                sx_Commit()
                n = n + 1
                sx_Select(aM)
                sx_Skip(1)
            Loop
        Next
        dxFecha(aM, aT)
        dxRepoe(sv)
        Return n
    End Function

    ''' <summary>Receipt table: one row per receipt copy and paid document (DOC_*).</summary>
    Public Function xCriaRecibo(ByVal w_file)
        dxCriaTemp(w_file, "RECNUM,C,10;VIA,N,2;VIA_NM,C,14;DATA,D,8;CLIENT,C,10;NAME,C,60;ADDR_1,C,40;ADDR_2,C,40;" &
                  "CITY,C,30;POSTAL,C,10;PTL_NM,C,30;SIN,C,20;MODO,C,3;BANK,C,10;DOCUM,C,20;VALOR,N,14,2;DESCONTO,N,14,2;" &
                  "EXTENSO,C,250;COMM_1,C,30;COMM_2,C,30;COMM_3,C,30;DOC_TP,C,1;DOC_NUM,C,10;DOC_DT,D,8;DOC_VAL,N,14,2")
        Return True
    End Function

    ''' <summary>
    ''' Appends copy ww of receipt mRecNum (PCFREC, PCFREC4 = R_RECNUM) with its client (PCFCLI) and
    ''' the documents it paid (PCFRPG, PCFRPG1 = R_RECNUM). Returns False when there is no such receipt.
    ''' </summary>
    Public Function xExtraiRecibo2(ByVal w_file, ByVal mRecNum, ByVal ww)
        Dim aR = XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC4"))
        sx_Seek(Trim(mRecNum))
        If sx_Eof() <> 0 OrElse Trim(sx_GetString("R_RECNUM")) <> Trim(mRecNum) Then dxFecha(aR) : Return False
        Dim d = dxLe("RECNUM,CLIENT,MODO,BANK,DOCUM,COMM_1,COMM_2,COMM_3", "R_")
        Dim mData As String = dxDt("R_ENTRY_DT"), mValor As Double = sx_GetDouble("R_VALUE"), mDesc As Double = sx_GetDouble("R_DESC")
        dxFecha(aR)
        d("VIA_NM") = dxVia(ww)
        d("EXTENSO") = Mid(toWords(dxRound(mValor, 2)), 1, 250)
        Dim aC = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(d("CLIENT"))
        If sx_Eof() = 0 Then
            For Each kv In dxLe("NAME,ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,SIN", "C_") : d(kv.Key) = kv.Value : Next
        End If
        dxFecha(aC)
        Dim mDocs As New List(Of Object())
        Dim aP = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Seek(Trim(mRecNum))
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("R_RECNUM")) = Trim(mRecNum)
            mDocs.Add(New Object() {sx_GetString("R_DOC_TP"), sx_GetString("R_DOCUM"), dxDt("R_DOC_DT"), sx_GetDouble("R_AMOUNT")})
            sx_Skip(1)
        Loop
        dxFecha(aP)
        If mDocs.Count = 0 Then mDocs.Add(New Object() {"", "", "", 0.0})
        Dim aT = sx_Use(w_file, "TmpRec", OPEN_EXCLUSIVE, SDEFOX)
        For Each doc In mDocs
            sx_AppendBlank()
            dxEscreve(d)
            sx_PutDouble("VIA", dxNum(ww))
            sx_PutDouble("VALOR", mValor)
            sx_PutDouble("DESCONTO", mDesc)
            If mData <> "" Then sx_PutDateString("DATA", mData)
            sx_PutString("DOC_TP", doc(0))
            sx_PutString("DOC_NUM", doc(1))
            If doc(2) <> "" Then sx_PutDateString("DOC_DT", doc(2))
            sx_PutDouble("DOC_VAL", doc(3))
            sx_Commit()
        Next
        dxFecha(aT)
        Return True
    End Function

    ''' <summary>
    ''' Prints document mNumber: format "1" CR_PCF170 (CR_PCF170X for Angola), "2" CR_PCF177 for
    ''' F/C/D/P/$ or CR_PCF178, "X" the customised layout R_FORM_FCT of PCFCNF2 (as a path, or in
    ''' mPath8), "9" supplier document of mForCode (CR_PCF272). mCopias copies, plus a delivery-note
    ''' copy when mGuia; mSemValores prints without values.
    ''' </summary>
    Public Function xPrintDoc(ByVal mFormato, ByVal mCopias, Optional ByVal mGuia = False, Optional ByVal mSemValores = False)
        Dim nCopias As Integer = CInt(Int(dxNum(mCopias)))
        If nCopias < 1 Then nCopias = 1
        Dim mFmt As String = Trim(CStr(mFormato)), mMode As String = IIf(mFmt = "9", "Forn", "Doc")
        Dim mCustom As String = ""
        Dim w1 As String = mTempFolder & "F0000FCT", w2 As String = mTempFolder & "F0000MOV"
        xCriaInvHeader(w1)
        Dim n As Integer = 0
        For ww = 1 To nCopias
            n = xExtraiInvHeader(w1, mNumber, mNumber, mMode, ww, False, mSemValores)
        Next
        If n = 0 Then
            MsgBox("Document " & Trim(mNumber) & " cannot be printed (not found or still open).", MsgBoxStyle.Exclamation)
            Return False
        End If
        If mGuia Then xExtraiInvHeader(w1, mNumber, mNumber, mMode, nCopias + 1, True, True)
        xCriaInvItems(w2)
        xExtraiInvItems(w2, mNumber, mNumber, mSemValores, IIf(mFmt = "9", "1", "2"))
        Dim mTp As String = mUltTipo
        Dim mFile As String
        Select Case mFmt
            Case "9" : mFile = mPath8 & "CR_PCF272.rpt"
            Case "2" : mFile = mPath8 & IIf(InStr("FCDP$", Trim(mTp)) > 0 AndAlso Trim(mTp) <> "", "CR_PCF177.rpt", "CR_PCF178.rpt")
            Case "X"
                Dim aC = XUSE(fPCFCNF2, "SHARE")
                sx_GoTop()
                mCustom = Trim(sx_GetString("R_FORM_FCT"))
                dxFecha(aC)
                mFile = IIf(File.Exists(mCustom), mCustom, mPath8 & mCustom)
            Case Else : mFile = mPath8 & IIf(mUserCountry = "ANG", "CR_PCF170X.rpt", "CR_PCF170.rpt")
        End Select
        dxAbreReport(mFile, dxNomeDoc(mTp), "SubReport1")
        Return True
    End Function

    ''' <summary>Prints receipt mRecNum: format "2" CR_PCFRC2, otherwise CR_PCFRC1; mCopias copies.</summary>
    Public Function xPrintRec(ByVal mRecNum, ByVal mFormat, ByVal mCopias, ByVal mKind)
        Dim w_file As String = mTempFolder & "F0000REC"
        Dim nCopias As Integer = CInt(Int(dxNum(mCopias)))
        If nCopias < 1 Then nCopias = 1
        xCriaRecibo(w_file)
        For ww = 1 To nCopias
            If Not xExtraiRecibo2(w_file, mRecNum, ww) Then
                MsgBox("Receipt " & Trim(mRecNum) & " does not exist.", MsgBoxStyle.Exclamation)
                Return False
            End If
        Next
        Dim f As String = IIf(Trim(CStr(IIf(mFormat Is Nothing, "", mFormat))) = "2", "CR_PCFRC2.rpt", "CR_PCFRC1.rpt")
        dxAbreReport(mPath8 & f, IIf(mKind = "Rec", "Receipt", "Provisional Receipt"), "")
        Return True
    End Function

    ''' <summary>Header of quotation mNumber (PCFORC, client address from PCFCLI, totals from xCalcOrcCli) in F0000ORC.</summary>
    Public Function xCriaOrcHeader()
        Dim w_file As String = mTempFolder & "F0000ORC"
        dxCriaTemp(w_file, "ORCAM,C,10;DATA,D,8;CLIENT,C,10;NAME,C,60;ADDR_1,C,40;ADDR_2,C,40;CITY,C,30;POSTAL,C,10;" &
                  "PTL_NM,C,30;COUNTRY,C,30;SIN,C,20;CONTACT,C,40;PHONE,C,20;FAX,C,20;EMAIL,C,60;REF,C,20;ASSUNTO,C,60;" &
                  "ASSUNTO1,C,60;VALID,C,10;VEND,C,4;MOEDA,C,3;COMM_1,C,60;COMM_2,C,60;COMM_3,C,60;TOTBRUTO,N,14,2;" &
                  "TOTDESCT,N,14,2;TOTLIQ,N,14,2;TOTIVA,N,14,2;TOTAL,N,14,2;TOTCUSTO,N,14,2;EXTENSO,C,250")
        Dim aK = XUSE(fPCFORC, "SHARE")
        If Not dxAchaDoc("PCFORC1", "K_ORCAM", mNumber, "", "") Then dxFecha(aK) : Return False
        Dim d = dxLe("ORCAM,CLIENT,NAME,CONTACT,PHONE,FAX,EMAIL,REF,ASSUNTO,ASSUNTO1,VALID,VEND,MOEDA,COMM_1,COMM_2,COMM_3", "K_")
        Dim mData As String = dxDt("K_ORC_DT")
        dxFecha(aK)
        Dim aC = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(d("CLIENT"))
        If sx_Eof() = 0 Then
            For Each kv In dxLe("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN", "C_") : d(kv.Key) = kv.Value : Next
        End If
        dxFecha(aC)
        Dim aT = sx_Use(w_file, "TmpOrc", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        dxEscreve(d)
        If mData <> "" Then sx_PutDateString("DATA", mData)
        Dim v() As Object = {"TOTBRUTO", mTotGross, "TOTDESCT", mTotDesct, "TOTLIQ", mTotLiq, "TOTIVA", mTotIva, "TOTAL", mTotComIva, "TOTCUSTO", mTotCusto}
        For i = 0 To v.Length - 1 Step 2 : sx_PutDouble(v(i), dxNum(v(i + 1))) : Next
        sx_PutString("EXTENSO", Mid(toWords(dxRound(dxNum(mTotComIva), 2)), 1, 250))
        sx_Commit()
        dxFecha(aT)
        Return True
    End Function

    ''' <summary>Lines of quotation mNum (PCFITE1) with net values in F0000ITE.</summary>
    Public Function xCriaOrcItens(ByVal mNum)
        Dim w_file As String = mTempFolder & "F0000ITE"
        dxCriaTemp(w_file, "ORCAM,C,10;LINHA,C,3;PRODUCT,C,20;TYPE,C,1;DESC_1,C,60;DESC_2,C,60;DESC_3,C,60;DESC_4,C,60;" &
                  "QUANT,N,12,3;UN,C,3;KM,C,1;UNIT,N,14,5;DESCT,C,24;UNITLIQ,N,14,5;VALOR,N,14,2;TAXA,N,5,2;OBS,C,60")
        Dim sv = dxGuarda()
        Dim aT = sx_Use(w_file, "TmpIte", OPEN_EXCLUSIVE, SDEFOX)
        Dim aI = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(Trim(mNum))
        Dim n As Integer = 0
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = Trim(mNum)
            Dim d = dxLe("ORCAM,LINHA,PRODUCT,TYPE,DESC_1,DESC_2,DESC_3,DESC_4,UN,KM", "I_")
            d("OBS") = Trim(sx_GetString("I_OBS_EXT"))
            Dim q As Double = sx_GetDouble("I_QUANT"), u As Double = sx_GetDouble("I_UNIT"), t As Double = sx_GetDouble("I_IVA")
            Dim ds() As Double = {sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"), sx_GetDouble("I_DESCT4")}
            xCalcItem(q, u, ds(0), ds(1), ds(2), ds(3), sx_GetString("I_IVA_TP"), t, "", 1)
            Dim mDescStr As String = ""
            For i = 0 To 3
                If ds(i) <> 0 Then mDescStr = mDescStr & IIf(mDescStr = "", "", "+") & Trim(Format(ds(i), "#0.0"))
            Next
            sx_Select(aT)
            sx_AppendBlank()
            dxEscreve(d)
            sx_PutDouble("QUANT", q) : sx_PutDouble("UNIT", u) : sx_PutString("DESCT", mDescStr)
            sx_PutDouble("UNITLIQ", mUnitAfterDiscount) : sx_PutDouble("VALOR", mLiq) : sx_PutDouble("TAXA", t)
            sx_Commit()
            n = n + 1
            sx_Select(aI)
            sx_Skip(1)
        Loop
        dxFecha(aI, aT)
        dxRepoe(sv)
        Return n
    End Function

    ''' <summary>Header of supplier order mNumber (PCFENC, address from PCFFOR, totals from xCalcEncFor) in F0000ENC.</summary>
    Public Function xCriaEncForHeader()
        Dim w_file As String = mTempFolder & "F0000ENC"
        dxCriaTemp(w_file, "NUMBER,C,10;DATA,D,8;PREVISTA,D,8;SUPPLIER,C,10;NAME,C,60;ADDR_1,C,40;ADDR_2,C,40;CITY,C,30;" &
                  "POSTAL,C,10;PTL_NM,C,30;COUNTRY,C,30;SIN,C,20;MOEDA,C,3;CAMBIO,N,12,6;PRAZO,N,4;OBS_1,C,60;VEND,C,4;" &
                  "TOTBRUTO,N,14,2;TOTDESCT,N,14,2;TOTLIQ,N,14,2;TOTIVA,N,14,2;TOTAL,N,14,2")
        Dim aE = XUSE(fPCFENC, "SHARE")
        If Not dxAchaDoc("PCFENC1", "E_NUMBER", mNumber, "", "") Then dxFecha(aE) : Return False
        Dim d = dxLe("NUMBER,SUPPLIER,NAME,MOEDA,OBS_1,VEND", "E_")
        Dim mData As String = dxDt("E_DATE"), mPrev As String = dxDt("E_PREVISTA")
        Dim mCambioE As Double = sx_GetDouble("E_CAMBIO"), mPrazo As Double = sx_GetDouble("E_PRAZO")
        dxFecha(aE)
        Dim aF = XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_Seek(d("SUPPLIER"))
        If sx_Eof() = 0 Then
            For Each kv In dxLe("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN", "F_") : d(kv.Key) = kv.Value : Next
        End If
        dxFecha(aF)
        Dim aT = sx_Use(w_file, "TmpEnc", OPEN_EXCLUSIVE, SDEFOX)
        sx_AppendBlank()
        dxEscreve(d)
        If mData <> "" Then sx_PutDateString("DATA", mData)
        If mPrev <> "" Then sx_PutDateString("PREVISTA", mPrev)
        Dim v() As Object = {"CAMBIO", mCambioE, "PRAZO", mPrazo, "TOTBRUTO", mTotGross, "TOTDESCT", mTotDesct, "TOTLIQ", mTotLiq, "TOTIVA", mTotIva, "TOTAL", mTotComIva}
        For i = 0 To v.Length - 1 Step 2 : sx_PutDouble(v(i), dxNum(v(i + 1))) : Next
        sx_Commit()
        dxFecha(aT)
        Return True
    End Function

#End Region

#Region " Bills of material (activities) "

    ''' <summary>Table for the activity card (lines of one bill of material), kept for xLoadActivity.</summary>
    Public Function xCriaTempActivityFile(ByVal w_file)
        mActFile = CStr(w_file)
        dxCriaTemp(mActFile, "ESTRUCT,C,20;PRODUCT,C,20;NAME,C,60;MO,C,1;QUANT,N,12,3;UNIT,N,14,5;CUSTO,N,14,5;TOTAL,N,14,2;TOTCUSTO,N,14,2")
        Return True
    End Function

    ''' <summary>
    ''' Fills the activity table with the lines (PCFEDI1) of the bill of material at record
    ''' mPointerA1 of PCFEDP, with product names; mPrecosActuais takes unit and cost from the current
    ''' product prices (xDecidePreco), otherwise from I_UNIT/I_CUSTO. Sets mTotSale and mTotCusto.
    ''' </summary>
    Public Function xLoadActivity(ByVal mPrecosActuais)
        Dim aE = XUSE(fPCFEDP, "SHARE")
        sx_Go(CInt(dxNum(mPointerA1)))
        Dim mEstr As String = Trim(sx_GetString("E_ESTRUCT"))
        dxFecha(aE)
        mTotSale = 0.0 : mTotCusto = 0.0
        Dim aT = sx_Use(mActFile, "TmpAct", OPEN_EXCLUSIVE, SDEFOX)
        Dim aP = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim aI = XUSE(fPCFEDI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDI1"))
        sx_Seek(mEstr)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ESTRUCT")) = mEstr
            Dim mProd As String = Trim(sx_GetString("I_PROD1")), q As Double = sx_GetDouble("I_QUANT")
            Dim u As Double = sx_GetDouble("I_UNIT"), c As Double = sx_GetDouble("I_CUSTO"), mMo As String = sx_GetString("I_MO")
            Dim mName As String = ""
            sx_Select(aP)
            sx_Seek(mProd)
            If sx_Eof() = 0 Then
                mName = Trim(sx_GetString("P_NAME"))
                If mPrecosActuais Then xDecidePreco(mBaseSale, mBaseCusto) : u = dxNum(mUnit) : c = dxNum(mCusto)
            End If
            sx_Select(aT)
            sx_AppendBlank()
            sx_PutString("ESTRUCT", mEstr) : sx_PutString("PRODUCT", mProd) : sx_PutString("NAME", mName) : sx_PutString("MO", mMo)
            sx_PutDouble("QUANT", q) : sx_PutDouble("UNIT", u) : sx_PutDouble("CUSTO", c)
            sx_PutDouble("TOTAL", dxRound(q * u, 2)) : sx_PutDouble("TOTCUSTO", dxRound(q * c, 2))
            sx_Commit()
            mTotSale = mTotSale + q * u
            mTotCusto = mTotCusto + q * c
            sx_Select(aI)
            sx_Skip(1)
        Loop
        dxFecha(aI, aP, aT)
        Return mTotSale
    End Function

#End Region

End Module

''' <summary>
''' xCalcItem lives in RobotNet: PCFCLI_An_lise_de_Pre_os calls it as RobotNet.xCalcItem, and the
''' other callers reach it bare.
''' </summary>
Partial Module RobotNet

    ''' <summary>
    ''' One line: quantity, unit price, four cascade discounts (percent), VAT type ("-" = price holds
    ''' the VAT), VAT rate, currency and rate. Sets mGross (qty*unit), mLiq (net after discounts,
    ''' without VAT), mDesctAmt, mUnitAfterDiscount, mOriginalUnitBeforeDiscount, mIvaAmt and
    ''' mValComIva; returns mLiq. Values stay in the document currency.
    ''' </summary>
    Public Function xCalcItem(ByVal xQuant, ByVal xUnit, ByVal xDesct1, ByVal xDesct2, ByVal xDesct3, ByVal xDesct4, ByVal xIvaTp, ByVal xTaxa, ByVal xMoeda, ByVal xCambio)
        Dim q As Double = dxNum(xQuant), u As Double = dxNum(xUnit), t As Double = dxNum(xTaxa)
        Dim nDec As Integer = IIf(dxNum(mDec) = 5, 5, 2)
        Dim ud As Double = u * (1 - dxNum(xDesct1) / 100) * (1 - dxNum(xDesct2) / 100) * (1 - dxNum(xDesct3) / 100) * (1 - dxNum(xDesct4) / 100)
        Dim mIncluded As Boolean = (TypeOf xIvaTp Is String AndAlso Trim(xIvaTp) = "-")
        Dim f As Double = IIf(mIncluded, 1 + t / 100, 1)
        mOriginalUnitBeforeDiscount = u
        mGross = dxRound(q * u / f, 2)
        mLiq = dxRound(q * ud / f, 2)
        mDesctAmt = mGross - mLiq
        mUnitAfterDiscount = dxRound(ud / f, nDec)
        If mIncluded Then
            mIvaAmt = dxRound(q * ud, 2) - mLiq
        Else
            mIvaAmt = dxRound(mLiq * t / 100, 2)
        End If
        mValComIva = mLiq + mIvaAmt
        Return mLiq
    End Function

End Module
