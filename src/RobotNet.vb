Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

''' <summary>
''' Shared state of the program (settings, table paths, operator rights, the open list forms) and
''' the system procedures every screen calls. The document computations live in RobotNet2, the
''' table creation in RobotNet.Tables.vb and the log in RobotNet3.
''' </summary>
Partial Module RobotNet

#Region " Engine values reached as RobotNet.X "
    Public Const SDEFOX As Integer = Apollo.ApolloAPI.SDEFOX
    Public Const OPEN_EXCLUSIVE As Integer = Apollo.ApolloAPI.OPEN_EXCLUSIVE

    ''' <summary>
    ''' Rounds half away from zero, as the xBase ROUND() the amounts were kept with.
    ''' </summary>
    Public Function Round(ByVal mValue As Object, Optional ByVal mDigits As Integer = 0) As Double
        Return Math.Round(CDbl(Val(mValue)), mDigits, MidpointRounding.AwayFromZero)
    End Function
#End Region

#Region " Open list forms (one per module, switched by Login1's timer) "
    Public F180 As PCF180_Lista
    Public F280 As PCF280_Lista
    Public F580 As PCF580_Lista
    Public F590 As PCF590_Lista
    Public F770 As PCF770_Lista
    Public F780 As PCF780_Lista
    Public FF80 As PCFF80_Lista
    Public FK80 As PCFK80_Lista
    Public FL80 As PCFL80_Lista
    Public FS80 As PCFS80_Lista_Transacções
#End Region

#Region " Table paths (set by xSetPath; path and name without extension) "
    Public fPCFDIR As String = ""   ' start-up table PCFENG in the temp folder (Login1, PCFCNF)
    Public fPCFAGE As String = ""   ' operator's agenda, mPath2 & "F" & operator id & "AGE.XML"
    Public fPCFOPE, fPCFOPP, fPCFDCT As String
    Public fPCF999, fPCFACT, fPCFALT, fPCFARM, fPCFBAN, fPCFBOB, fPCFCAI, fPCFCAM, fPCFCBA, fPCFCLI As String
    Public fPCFCMB, fPCFCNF, fPCFCNF2, fPCFCOR, fPCFCUR, fPCFDES, fPCFDPT, fPCFECL, fPCFECO, fPCFEDI As String
    Public fPCFEDP, fPCFEIT, fPCFENC, fPCFENT, fPCFFAM, fPCFFCT, fPCFFLU, fPCFFOR, fPCFICL, fPCFITE As String
    Public fPCFLCL, fPCFLET, fPCFLOG, fPCFMEM, fPCFMET, fPCFMKT, fPCFMOV, fPCFNTF, fPCFOBR, fPCFORC As String
    Public fPCFPAG, fPCFPAY, fPCFPED, fPCFPRO, fPCFREC, fPCFREG, fPCFRPG, fPCFTAB, fPCFTCA, fPCFTER As String
    Public fPCFTIP, fPCFVEN, fPCFXPP, fPSIBAR As String
#End Region

#Region " Folders, system and company settings "
    Public mPath1 As String = ""    ' data tables
    Public mPath2 As String = ""    ' operators' own files
    Public mPath3 As String = ""    ' system (operator) tables
    Public mPath4, mPath5, mPath6, mPath7, mPath9 As String
    Public mPath8 As String = ""    ' Crystal reports
    Public mTempFolder As String = "C:\L2000Temp\"
    Public mProgramsFolder, mJalvoTroFolder, mRobotNetFolder, mHelpFile, mDefaultBrowser As String
    Public mEnvironment As String = ""
    Public mVersion As String = ""
    Public mSystemName As String = "JalvoTro"
    Public mCopyright As String = "Copyright (c) JalvoTro"
    Public mLang As String = "e"
    Public mDecPoint As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    Public mDecSym As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    Public mDecSep As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator
    Public mSmallScreen, mLigaConsulta As Boolean
    Public mGridFactor As Double = 21       ' pixels per grid row before a row exists to measure
    Public mRowHeight As Integer = 21
    Public NumRows, xNumRows, TotRec As Integer
    Public mNodate As Date = #1/1/1900#
    Public mWordInstalled As String = "0"
    Public mOutlookInstalled As String = "0"
    Public mExcelInstalled As String = "0"
    Public mAcrobatInstalled As String = "0"
    Public mThunderbirdInstalled As String = "0"
    Public mTermId As String = "01"      ' this workstation's terminal code (PCFTER T_TERMID, 2 characters)
    Public mCompany, mCompanyId, mCompanyId1, mCompanyId2, mCompanyId3, mCompanyId4 As String
    Public mContrib, mUserCountry, mSigla, mBobId, mNib, mBank, mWarnings As String
    Public mReciboAutomatico, mTipodeCalculo, mArmazemDefeito, mBaseSale, mBaseCusto, mEcoProd As String
    Public mFormatoInvoice As String = "1"
    Public mProdlen, mClassLen, mDec As Integer
    Public mInicioStocks, mMthClo, mForClo As Date
    ' VAT rates: the current ones and those in force from mIva6Changed to the day before mIva7Changed.
    Public mIva1 As Double = 6, mIva2 As Double = 13, mIva3 As Double = 23
    Public mIva1old As Double = 6, mIva2old As Double = 13, mIva3old As Double = 21
    Public mIva6Changed As Date = #7/1/2010#
    Public mIva7Changed As Date = #1/1/2011#
#End Region

#Region " Operator and rights "
    Public mOper, mOperID, mOperName, mOperPass, mOperType As String
    Public mOperEmailAddr, mOperSMTPServer, mOperSMTPUser, mOperSMTPPass As String
    Public mOperSMTPPort, mOperSMTPTimeOut As Integer
    Public w_password As String = ""
    ' "S"/"N" rights; mTab1..mTab10 hold "RW", "RO" or "AD" (access denied) per module.
    Public opMaster, opReabre, opCobra, opPag, opRent, opCre, opCli, opFor, opPro, opDesbloqueio As String
    Public opGestBob, opOperLim, opRecalc, opParame, opUtil, opOpers, opBloqMes, opManutPrc As String
    Public opInvent, opTransfCont, opFactAuto As String
    Public mAutorizaRentabilidades As String = "N"
    Public mTab1, mTab2, mTab3, mTab4, mTab5, mTab6, mTab7, mTab8, mTab9, mTab10 As String
    Public mAutorizado, mAlreadyAsked As Boolean
#End Region

#Region " Navigation, filters and report settings "
    Public m_last_prg As String = ""
    Public m_next_prg As String = ""
    Public mLast, mModulo, mGrupo, mStatus, mMsg, mEnters, mCallFrom As String
    Public mFunction, mSubFunction, mSubFunction1, mSubFunction2, mFindInd, mTabela As String
    Public mFilter, mFilterPro, mInvFilter, mEncFilter, mOrcFilter, mRecFilter, mCRFilter As String
    Public mForFilter, mCPFilter, mPGFilter, mBAFilter As String
    Public mGridActive, mChangeSeq, mSummary, mOmmitTotals, mSubTotais As Boolean
    Public mSeq As Integer = 1
    Public mSeqP As Integer = 1
    Public mPointer, mPointer1, mPointerA1, mPointerP1, mPointerP2 As Integer
    Public mActivRec, mEclRec, mEitRec, mFctRec, mIclRec, mMovRec, mOrcRec, mFlupRec As Integer
    Public mReport, mRepName, mPrtFilter, mSubFilter, mSubRep, mSubRep2, mSelectedSort As String
    Public mGraficos As String = ""
    Public mCol1, mCol2, mCol3, mCol4, mCol5, mCol6 As String
    Public mAttachFileName, mFicheiro, mFileid, mUseind, mAlias As String
    Public mNotesText, mOrigNotes As String
    Public mNotesRecord As Integer
    Public mHashCode, mHashString As String
    Public mErrosTexto, mExtenso As String
#End Region

#Region " Current document, client, supplier and product "
    Public mNumber, mType, mDocTp, mDocName, mCliCode, mCliName, mCliClass, mNivel, mVend As String
    Public mForCode, mForName, mConta, mTipoConta, mOrcam, mMatricula, mProcess, mProdButton As String
    Public mProduct, mProdName, mDesctCd, mMoeda, mPlafMoe, mStockTp, mDownTp, mLocalX, mLocNmX As String
    Public mActivType As String
    Public zCliCode, zCliName, zFornCode, zFornName As String
    Public mInvDt As Object     ' a Date, or its DTOS text where a caller compares as text
    Public mCambio As Double = 1
    Public mRound As Integer = 2
    Public mQuant, mUnit, mUnit2, mUnit3, mUnit4, mUnit5, mUnit6, mUnitAfterDiscount As Double
    Public mOriginalUnitBeforeDiscount, mDesct1, mDesct2, mDesct3, mDesct4, mDesctAmt, mDown As Double
    Public mTaxaIva, mIvaAmt, mLiq, mValComIva, mCusto, mLucro, mMargem, mGross As Double
    Public mTotGross, mTotDesct, mTotLiq, mTotIva, mTotComIva, mTotCusto, mTotLucro, mTotSale As Double
    Public mPlafond, mPlafInt, mLimite, mBalTotal, mVal1, mVal2 As Double
    Public mIcl, mMov As Integer        ' work areas kept open by a caller
    Public mResult, mTmp As Object
    ' Sales totals by month (0-11), quarter (0-3) and year (0-2) for the sales graphs.
    Public Mes1(11), Mes2(11), Mes3(11), MMM1(11), MMM2(11), MMM3(11) As Double
    Public Tri1(3), Tri2(3), Tri3(3), QQQ1(3), QQQ2(3), QQQ3(3), Tot1(2), TTT1(1) As Double
    Public TTT3 As Double
    Public cb, db As Object     ' CodeBase handles
    Public i As Object
    Public rc As Integer
#End Region

#Region " System procedures "
    ''' <summary>
    ''' Points every table at its folder: operator and system tables in mPath3, data tables in
    ''' mPath1, the start-up table in the temp folder, the operator's agenda in mPath2.
    ''' </summary>
    Public Sub xSetPath()
        fPCFDIR = mTempFolder & "PCFENG"
        If Trim(mOperID) <> "" Then fPCFAGE = mPath2 & "F" & mOperID & "AGE.XML"
        fPCFOPE = mPath3 & "PCFOPE" : fPCFOPP = mPath3 & "PCFOPP" : fPCFDCT = mPath3 & "PCFDCT"
        fPCF999 = mPath1 & "PCF999" : fPCFACT = mPath1 & "PCFACT" : fPCFALT = mPath1 & "PCFALT"
        fPCFARM = mPath1 & "PCFARM" : fPCFBAN = mPath1 & "PCFBAN" : fPCFBOB = mPath1 & "PCFBOB"
        fPCFCAI = mPath1 & "PCFCAI" : fPCFCAM = mPath1 & "PCFCAM" : fPCFCBA = mPath1 & "PCFCBA"
        fPCFCLI = mPath1 & "PCFCLI" : fPCFCMB = mPath1 & "PCFCMB" : fPCFCNF = mPath1 & "PCFCNF"
        fPCFCNF2 = mPath1 & "PCFCNF2" : fPCFCOR = mPath1 & "PCFCOR" : fPCFCUR = mPath1 & "PCFCUR"
        fPCFDES = mPath1 & "PCFDES" : fPCFDPT = mPath1 & "PCFDPT" : fPCFECL = mPath1 & "PCFECL"
        fPCFECO = mPath1 & "PCFECO" : fPCFEDI = mPath1 & "PCFEDI" : fPCFEDP = mPath1 & "PCFEDP"
        fPCFEIT = mPath1 & "PCFEIT" : fPCFENC = mPath1 & "PCFENC" : fPCFENT = mPath1 & "PCFENT"
        fPCFFAM = mPath1 & "PCFFAM" : fPCFFCT = mPath1 & "PCFFCT" : fPCFFLU = mPath1 & "PCFFLU"
        fPCFFOR = mPath1 & "PCFFOR" : fPCFICL = mPath1 & "PCFICL" : fPCFITE = mPath1 & "PCFITE"
        fPCFLCL = mPath1 & "PCFLCL" : fPCFLET = mPath1 & "PCFLET" : fPCFLOG = mPath1 & "PCFLOG"
        fPCFMEM = mPath1 & "PCFMEM" : fPCFMET = mPath1 & "PCFMET" : fPCFMKT = mPath1 & "PCFMKT"
        fPCFMOV = mPath1 & "PCFMOV" : fPCFNTF = mPath1 & "PCFNTF" : fPCFOBR = mPath1 & "PCFOBR"
        fPCFORC = mPath1 & "PCFORC" : fPCFPAG = mPath1 & "PCFPAG" : fPCFPAY = mPath1 & "PCFPAY"
        fPCFPED = mPath1 & "PCFPED" : fPCFPRO = mPath1 & "PCFPRO" : fPCFREC = mPath1 & "PCFREC"
        fPCFREG = mPath1 & "PCFREG" : fPCFRPG = mPath1 & "PCFRPG" : fPCFTAB = mPath1 & "PCFTAB"
        fPCFTCA = mPath1 & "PCFTCA" : fPCFTER = mPath1 & "PCFTER" : fPCFTIP = mPath1 & "PCFTIP"
        fPCFVEN = mPath1 & "PCFVEN" : fPCFXPP = mPath1 & "PCFXPP" : fPSIBAR = mPath1 & "PSIBAR"
        ' The programs folder (D_PATH9) holds the chart templates and the standard texts.
        If Trim(mPath9) <> "" And Trim(mPath9) <> "\" Then
            mRobotNetFolder = Mid(mPath9, 1, Len(mPath9) - 1)
        Else
            mRobotNetFolder = mJalvoTroFolder
        End If
    End Sub

    ''' <summary>
    ''' Encodes (or decodes: it is its own inverse) an 8-character password into w_password.
    ''' A space and ")" swap, so a short password ends in ")" and never in spaces; every other
    ''' printable character is reflected within the printable set by a key that depends on its
    ''' position. Trailing spaces of a decoded password are dropped.
    ''' </summary>
    Public Sub xPass(ByVal mPass As Object)
        Const xSet As String = "!""#$%&'*+,-./0123456789:;<=>?@ABCDEFGHIJKLMNOPQRSTUVWXYZ[\]^_`abcdefghijklmnopqrstuvwxyz{|}~"
        Dim xIn As String = Mid(CStr(mPass) & Space(8), 1, 8)
        Dim xOut As String = ""
        For n As Integer = 0 To 7
            Dim c As Char = xIn.Chars(n)
            Dim k As Integer = xSet.IndexOf(c)
            If c = " "c Then
                xOut &= ")"
            ElseIf c = ")"c Then
                xOut &= " "
            ElseIf k < 0 Then
                xOut &= c
            Else
                xOut &= xSet.Chars(((11 + 17 * n - k) Mod xSet.Length + xSet.Length) Mod xSet.Length)
            End If
        Next
        w_password = RTrim(xOut)
    End Sub

    ''' <summary>
    ''' Date as yyyyMMdd text, the key form of the tables. Blank gives 8 spaces; text that is
    ''' already yyyyMMdd is returned as it is.
    ''' </summary>
    Public Function DTOS(ByVal mDate As Object) As String
        If mDate Is Nothing OrElse IsDBNull(mDate) Then Return Space(8)
        If TypeOf mDate Is Date Then Return CDate(mDate).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
        Dim s As String = Trim(CStr(mDate))
        If s = "" Then Return Space(8)
        If s.Length = 8 AndAlso IsNumeric(s) Then Return s
        Return CDate(s).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The date that stands for "no date" in screens and work tables.
    ''' </summary>
    Public Function xNodate() As Date
        Return mNodate
    End Function

    ''' <summary>
    ''' Picks the text of the current language: Portuguese, English, Spanish, French.
    ''' A missing translation ("???" or blank) falls back to English.
    ''' </summary>
    Public Function xLang(ByVal mPor As String, ByVal mEng As String, ByVal mSpa As String, ByVal mFre As String) As String
        Dim x1 As String
        Select Case LCase(Trim(mLang))
            Case "p" : x1 = mPor
            Case "s" : x1 = mSpa
            Case "f" : x1 = mFre
            Case Else : x1 = mEng
        End Select
        If Trim(x1) = "" Or Trim(x1) = "???" Then x1 = mEng
        Return x1
    End Function

    ''' <summary>
    ''' Runs when a module list closes or its Exit is chosen: while Login1 is switching to another
    ''' module (m_next_prg names it, or the next list is already shown) nothing happens; otherwise
    ''' the tables are closed and the program ends.
    ''' </summary>
    Public Sub Exit_Query()
        If Mid(Trim(m_next_prg), 1, 3) = "PCF" Then Exit Sub
        Dim xVisible As Integer = 0
        For Each f As Form In Application.OpenForms
            If f.Visible Then xVisible += 1
        Next
        If xVisible > 1 Then Exit Sub
        m_next_prg = "Exit"
        sx_CloseAll()
        End
    End Sub

    ''' <summary>
    ''' Keyboard handling shared by the entry forms: Enter moves to the next field.
    ''' </summary>
    Public Sub xSetKey(ByVal mKey As Object)
        If CInt(mKey) = Keys.Return Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Sets mDocName from the document type letter.
    ''' </summary>
    Public Sub xDefineDocName(ByVal mTipo As Object)
        Select Case Trim(CStr(mTipo))
            Case "F" : mDocName = "Invoice"
            Case "G" : mDocName = "Shipping Document"
            Case "$" : mDocName = "Cash Sale"
            Case "C" : mDocName = "Credit Note"
            Case "D" : mDocName = "Debit Note"
            Case "P" : mDocName = "Proforma Invoice"
            Case "T" : mDocName = "Transport Document"
            Case Else : mDocName = "Document"
        End Select
    End Sub

    ''' <summary>
    ''' Warehouse zone of a location code: its leading letters ("B12-03" is zone "B"). A code that
    ''' starts with a digit has its first character as zone.
    ''' </summary>
    Public Function xFindZona(ByVal mLocal As Object) As String
        Dim s As String = Trim(CStr(mLocal))
        If s = "" Then Return ""
        Dim n As Integer = 0
        Do While n < s.Length AndAlso Char.IsLetter(s.Chars(n))
            n += 1
        Loop
        Return If(n = 0, s.Substring(0, 1), s.Substring(0, n))
    End Function
#End Region

#Region " Client documents: close, reopen, permanent number, signature "
    ''' <summary>
    ''' Seeks a client document by number in PCFFCT (left open, read-write) and returns its record,
    ''' or 0 when it is not there.
    ''' </summary>
    Private Function xSeekDoc(ByVal xNum As String) As Integer
        XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(xNum)
        If sx_Eof() OrElse Trim(sx_GetString("F_NUMBER")) <> xNum Then Return 0
        Return sx_RecNo()
    End Function

    ''' <summary>
    ''' Sets the status of a document and of its item lines (PCFMOV type 2).
    ''' </summary>
    Private Sub xDocStatus(ByVal xRec As Integer, ByVal xNum As String, ByVal xStatus As String)
        sx_Go(xRec)
        sx_Rlock(xRec)
        sx_PutString("F_STATUS", xStatus)
        sx_PutDateString("F_STAT_DT", Today)
        sx_PutString("F_STAT_HR", Now.ToLongTimeString)
        sx_PutString("F_STAT_OP", mOper)
        sx_Commit()
        sx_Unlock(xRec)
        sx_Close()
        XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        sx_Seek("2" & xNum)
        Do While sx_Eof() = False AndAlso sx_GetString("A_TYPE") = "2" AndAlso Trim(sx_GetString("A_NUMBER")) = xNum
            sx_Rlock(sx_RecNo())
            sx_PutString("A_STATUS", xStatus)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    ''' <summary>
    ''' Closes an open client document: totals recalculated, status "B" (closed, to be paid) on the document and its
    ''' lines, an invoice, debit or credit note posted to the client's current account (PCFCUR), digital signature
    ''' from 2011 on. False when it is missing or not open.
    ''' </summary>
    Public Function xFecha(ByVal mDocNum As Object) As Boolean
        Dim xNum As String = Trim(CStr(mDocNum))
        xCalcDocCli(xNum)
        Dim xRec As Integer = xSeekDoc(xNum)
        If xRec = 0 Then
            sx_Close()
            MsgBox("Document " & xNum & " not found.", MsgBoxStyle.Exclamation, mSystemName)
            Return False
        End If
        If sx_GetString("F_STATUS") <> "A" Then
            sx_Close()
            MsgBox("Document " & xNum & " is not open.", MsgBoxStyle.Exclamation, mSystemName)
            Return False
        End If
        Dim xCli As String = sx_GetString("F_CLIENT")
        Dim xDate As Object = xx_GetDateString("F_INV_DT")
        Dim xType As String = sx_GetString("F_TYPE"), xModo As String = sx_GetString("F_MOEDA"), xRef As String = sx_GetString("F_REF")
        Dim xValue As Double = sx_GetDouble("F_TOTLIQ"), xCambio As Double = sx_GetDouble("F_CAMBIO")
        xDocStatus(xRec, xNum, "B")
        ' Invoices and debit notes are debits of the client's current account, credit notes credits.
        If InStr("FCD", xType) > 0 Then
            XUSE(fPCFCUR, "RW")
            sx_AppendBlank()
            sx_PutString("C_CLIENT", xCli) : sx_PutString("C_DOCUM", xNum) : sx_PutString("C_TYPE", xType)
            sx_PutDateString("C_ENTRY_DT", xDate) : sx_PutDouble("C_VALUE", xValue)
            sx_PutString("C_MODO", xModo) : sx_PutDouble("C_CAMBIO", IIf(xCambio = 0, 1, xCambio)) : sx_PutString("C_REF", xRef)
            sx_Commit()
            sx_Close()
        End If
        If Year(xDate) > 2010 Then xSignDoc(xRec)
        mStatus = "B"
        xLog("CLOSED", "CLIENT DOCUMENT", xNum, xCli, "", "", "")
        Return True
    End Function

    ''' <summary>
    ''' Reopens a closed client document: status "A" on the document and its lines, its current account entry off.
    ''' </summary>
    Public Function xReabre(ByVal mDocNum As Object) As Boolean
        Dim xNum As String = Trim(CStr(mDocNum))
        Dim xRec As Integer = xSeekDoc(xNum)
        If xRec = 0 Then
            sx_Close()
            MsgBox("Document " & xNum & " not found.", MsgBoxStyle.Exclamation, mSystemName)
            Return False
        End If
        Dim xOld As String = sx_GetString("F_STATUS")
        Dim xCli As String = sx_GetString("F_CLIENT")
        Dim xType As String = sx_GetString("F_TYPE")
        xDocStatus(xRec, xNum, "A")
        xUnpostDoc(xType, xNum, xCli)
        mStatus = "A"
        xLog("REOPENED", "CLIENT DOCUMENT", xNum, xCli, "", "", "STAT: " & xOld & " -> A")
        Return True
    End Function

    ''' <summary>
    ''' Takes the current account entry that closing posted for a client document off PCFCUR (reopened or
    ''' cancelled).
    ''' </summary>
    Public Sub xUnpostDoc(ByVal xType As String, ByVal xNum As String, ByVal xCli As String)
        XUSE(fPCFCUR, "RW")
        sx_SetOrder(sx_TagArea("PCFCUR2"))
        sx_Seek(xType & xNum)
        Do While sx_Eof() = False AndAlso sx_GetString("C_TYPE") = xType AndAlso Trim(sx_GetString("C_DOCUM")) = xNum
            If Trim(sx_GetString("C_CLIENT")) = Trim(xCli) Then sx_Rlock(sx_RecNo()) : sx_Delete() : sx_Commit() : Exit Do
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    ''' <summary>
    ''' Gives the temporary document mNumber ("ZZ...") the next permanent number of its type and
    ''' year (type letter, two digits of the year, five-digit counter: "F2400001"; cash sales
    ''' use "V"), renumbers it in every table that refers to it, and signs it again.
    ''' </summary>
    Public Sub xPermNumber()
        Dim xOld As String = Trim(mNumber)
        If Mid(xOld, 1, 2) <> "ZZ" Then Exit Sub
        Dim xRec As Integer = xSeekDoc(xOld)
        If xRec = 0 Then
            sx_Close()
            MsgBox("Document " & xOld & " not found.", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        Dim xType As String = sx_GetString("F_TYPE")
        Dim xCli As String = sx_GetString("F_CLIENT")
        Dim xDate As Date = xx_GetDateString("F_INV_DT")
        Dim xPref As String = If(xType = "$", "V", Left(xType & "X", 1)) & Format(xDate, "yy")
        ' The highest counter already used with this prefix.
        Dim xLast As Integer = 0
        sx_SetSoftSeek(True)
        sx_Seek(xPref)
        sx_SetSoftSeek(False)
        Do While sx_Eof() = False AndAlso Left(sx_GetString("F_NUMBER"), 3) = xPref
            If IsNumeric(Mid(sx_GetString("F_NUMBER"), 4, 5)) Then xLast = Math.Max(xLast, CInt(Mid(sx_GetString("F_NUMBER"), 4, 5)))
            sx_Skip(1)
        Loop
        Dim xNew As String = xPref & Format(xLast + 1, "00000")
        ' The document itself keeps the temporary number in F_TEMPNUM.
        sx_Go(xRec)
        sx_Rlock(xRec)
        sx_PutString("F_NUMBER", xNew)
        sx_PutString("F_TEMPNUM", xOld)
        sx_Commit()
        sx_Unlock(xRec)
        sx_Close()
        ' Every table keyed by the old number: each rewrite moves the record off the old key, so
        ' the old key is sought again until none is left.
        xRenumber(fPCFMOV, "PCFMOV2", "2" & xOld, "A_NUMBER", xNew)
        xRenumber(fPCFMOV, "PCFMOVJ", xOld, "A_FACTNUM", xNew)
        xRenumber(fPCFICL, "PCFICLD", xOld, "I_DOC", xNew)
        xRenumber(fPCFCOR, "PCFCOR3", xOld, "C_ENCNUM", xNew)
        xRenumber(fPCFCUR, "PCFCUR2", xType & xOld, "C_DOCUM", xNew)
        If xType = "$" Then xRenumber(fPCF999, "PCF9992", xOld, "C_NUMBER", xNew)
        xRenumber(fPCFMEM, "PCFMEM1", "F" & xOld, "A_CHAVE", xNew)
        xRenumber(PCF123_Serial_Numbers.fPCFSER(), "PCFSER2", "2" & xOld, "S_NUMBER", xNew)
        mNumber = xNew
        If Year(xDate) > 2010 Then xSignDoc(xRec)
        xLog("UPDATE", "CLIENT DOCUMENT", xOld, xCli, "", "", "NUMBER: " & xOld & " -> " & xNew)
    End Sub

    Public Sub xRenumber(ByVal xFile As String, ByVal xTag As String, ByVal xKey As String, ByVal xField As String, ByVal xNew As String)
        XUSE(xFile, "RW")
        sx_SetOrder(sx_TagArea(xTag))
        Dim xLastRec As Integer = 0
        ' A record found twice means the rewrite did not leave the key, so the loop stops there.
        Do While sx_Seek(xKey) AndAlso sx_RecNo() <> xLastRec
            xLastRec = sx_RecNo()
            sx_Rlock(sx_RecNo())
            sx_PutString(xField, xNew)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Loop
        sx_Close()
    End Sub

    ''' <summary>
    ''' Builds the signature of the client document at record mRec: mHashString is
    ''' "document date;entry date and time;type number;total;previous signature" (the previous
    ''' permanent document of the same type in number order) and mHashCode its SHA-1, base 64.
    ''' </summary>
    Private Function xHashDoc(ByVal mRec As Integer) As Boolean
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Go(mRec)
        If sx_Eof() OrElse sx_RecNo() <> mRec Then
            sx_Close()
            Return False
        End If
        Dim xType As String = sx_GetString("F_TYPE")
        Dim xNum As String = Trim(sx_GetString("F_NUMBER"))
        Dim xDoc As Date = xx_GetDateString("F_INV_DT")
        Dim xEntry As Date = xx_GetDateString("F_DATE")
        Dim xStr As String = xDoc.ToString("yyyy-MM-dd", inv) & ";" & xEntry.ToString("yyyy-MM-dd", inv) & "T" & Trim(sx_GetString("F_TIME")) _
            & ";" & xType & " " & xNum & ";" & sx_GetDouble("F_TOTLIQ").ToString("0.00", inv) & ";"
        sx_Skip(-1)
        Do While sx_Bof() = False
            If sx_GetString("F_TYPE") = xType And Mid(sx_GetString("F_NUMBER"), 1, 2) <> "ZZ" Then
                xStr &= Trim(sx_GetString("F_HASH"))
                Exit Do
            End If
            sx_Skip(-1)
        Loop
        sx_Close()
        mHashString = xStr
        Using sha As New System.Security.Cryptography.SHA1Managed()
            mHashCode = Convert.ToBase64String(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(xStr)))
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Signature of the document selected in the list (mPointer1) into mHashString/mHashCode.
    ''' </summary>
    Public Function xOpenSSL() As Boolean
        Return xHashDoc(mPointer1)
    End Function

    ''' <summary>
    ''' Stores the signature of the document at mRec in F_HASH and F_HASH_STR.
    ''' </summary>
    Private Sub xSignDoc(ByVal mRec As Integer)
        If Not xHashDoc(mRec) Then Exit Sub
        XUSE(fPCFFCT, "RW")
        sx_Go(mRec)
        sx_Rlock(mRec)
        sx_PutString("F_HASH", mHashCode)
        sx_PutString("F_HASH_STR", mHashString)
        sx_Commit()
        sx_Unlock(mRec)
        sx_Close()
    End Sub
#End Region

#Region " Toolbar dispatcher "
    ''' <summary>
    ''' Common handler of the list toolbars: each form handles its own keys (paging, totals...)
    ''' and hands the others here with its context menu and itself. Keys that act on the selected
    ''' row arm the form's grid the way its letter keys do; Enter then runs them.
    ''' </summary>
    Public Sub xToolBar1Click(ByVal mToolbar As Object, ByVal mKey As String, ByVal mContext As Object, ByVal mForm As Object)
        Dim xForm As Control = TryCast(mForm, Control)
        Select Case mKey
            Case "Exit"
                Exit_Query()
            Case "Help"
                If File.Exists(mHelpFile) Then
                    Help.ShowHelp(xForm, mHelpFile, HelpNavigator.Index)
                Else
                    MsgBox("Help file not found: " & mHelpFile, MsgBoxStyle.Information, mSystemName)
                End If
            Case "Menu"
                ' A form that hands no menu shows its own, on itself or on a control of it (PCF580's grid, PCF590's sizer).
                If mContext Is Nothing AndAlso xForm IsNot Nothing Then mContext = xContextMenuOf(xForm)
                If TypeOf mContext Is ContextMenuStrip Then
                    CType(mContext, ContextMenuStrip).Show(Cursor.Position)
                ElseIf TypeOf mContext Is ContextMenu AndAlso xForm IsNot Nothing Then
                    CType(mContext, ContextMenu).Show(xForm, xForm.PointToClient(Cursor.Position))
                End If
            Case "Keyboard"
                Try
                    Shell(mProgramsFolder & "\JalvoTro\FreeVK.exe", AppWinStyle.NormalFocus)
                Catch ex As Exception
                    MsgBox("On-screen keyboard not available.", MsgBoxStyle.Information, mSystemName)
                End Try
            Case "Clients"
                Dim f As New PCFCLI
                f.ShowDialog()
            Case "Supplier"
                Dim f As New PCFFOR
                f.ShowDialog()
            Case "Prod"
                Dim f As New PCFPRO_Lista
                f.ShowDialog()
            Case "CRM"
                Dim f As New PCFCLI_CRM_Lista_Activities
                f.ShowDialog()
            Case "Requests"
                Dim f As New PCFL83_Requests_ao_Armazém
                f.ShowDialog()
            Case "Totais"
                If TypeOf mForm Is PCF180_Lista Then
                    Dim f As New PCFGRA_182_Total_Invoices
                    f.ShowDialog()
                Else
                    xNotDefined(mKey)
                End If
            Case "Calc"
                Dim f As New PCFCAL
                f.ShowDialog()
            Case "Calend"
                Dim f As New PCFCLD
                f.ShowDialog()
            Case "Email"
                If mOutlookInstalled = "0" Then
                    MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
                Else
                    Dim f As New PCFEML
                    f.ShowDialog()
                End If
            Case "Internet Speed Test"
                Dim f As New PCFSYS_InternetSpeed
                f.ShowDialog()
            Case "miAddNewCli"
                Dim f As New PCFCLI_New
                f.ShowDialog()
            Case "miAddNewForn", "Add a Supplier"
                Dim f As New PCFFOR_Novo
                f.ShowDialog()
            Case "miAddNewProd"
                Dim f As New PCFPRO_Novo
                f.ShowDialog()
            Case "miBarras"
                Dim f As New PCFTAB_Codigos_de_Barra
                f.ShowDialog()
            Case "Scanner"
                If TypeOf mForm Is PCF180_Lista Then
                    xArmGrid(xForm, "Grid1", "Scanner")
                ElseIf TypeOf mForm Is PCFK80_Lista Or TypeOf mForm Is PCFL80_Lista Then
                    xArmGrid(xForm, "Grid1", "Docs")
                ElseIf TypeOf mForm Is PCF580_Lista Or TypeOf mForm Is PCF590_Lista Then
                    mCallFrom = "C"
                    Dim f As New PCFSYS_List_Documents
                    f.ShowDialog()
                Else
                    xNotDefined(mKey)
                End If
            Case "Client Orders"
                If TypeOf mForm Is PCFFOR Or TypeOf mForm Is PCFPRO_Lista Then xArmGrid(xForm, "Grid2", "Orders") Else xNotDefined(mKey)
            Case "Ficha"
                If TypeOf mForm Is PCFPRO_Lista Then xArmGrid(xForm, "Grid2", "View") Else xNotDefined(mKey)
            Case "Transactions"
                If TypeOf mForm Is PCFPRO_Lista Then xArmGrid(xForm, "Grid2", "Transactions") Else xNotDefined(mKey)
            Case "Quotations"
                If TypeOf mForm Is PCFPRO_Lista Then xArmGrid(xForm, "Grid2", "Orc") Else xNotDefined(mKey)
            Case "Serie", "Ultimos", "Armazens", "Compostos", "Componentes", "Reels", "Stocks Fábrica", "Clean"
                If Not TypeOf mForm Is PCFPRO_Lista Then xNotDefined(mKey) ' the list's own toolbar handler does these
            Case Else
                xNotDefined(mKey)
        End Select
    End Sub

    ''' <summary>The context menu of c, or else the first one a control inside it carries.</summary>
    Private Function xContextMenuOf(ByVal c As Control) As ContextMenuStrip
        If c.ContextMenuStrip IsNot Nothing Then Return c.ContextMenuStrip
        For Each x As Control In c.Controls
            Dim m As ContextMenuStrip = xContextMenuOf(x)
            If m IsNot Nothing Then Return m
        Next
        Return Nothing
    End Function

    Private Sub xNotDefined(ByVal mKey As String)
        MsgBox(mKey & xLang(" não definida", " not defined", " no esta definida", "???"), MsgBoxStyle.Information, mSystemName)
    End Sub

    ''' <summary>
    ''' Arms the form's grid for mFunc like its letter keys do (green heavy focus, mGridActive).
    ''' </summary>
    Private Sub xArmGrid(ByVal xForm As Control, ByVal xGridName As String, ByVal mFunc As String)
        mFunction = mFunc
        mGridActive = True
        If xForm Is Nothing Then Exit Sub
        Dim xFound() As Control = xForm.Controls.Find(xGridName, True)
        If xFound.Length = 0 Then Exit Sub
        Dim xGrid As Object = xFound(0)
        xGrid.HighLight = 2         ' WithFocus
        xGrid.FocusRect = 3         ' Solid
        xGrid.Styles.Focus.BackColor = Color.DarkSeaGreen
        xGrid.Focus()
    End Sub
#End Region

#Region " Modal dialogs that dispose themselves (Mono) "
    ''' <summary>
    ''' Mono's ShowDialog disables the other open forms and enables them again only when the dialog
    ''' closes (OnFormClosed). Many screens end with Me.Dispose(), which skips that, and the screen
    ''' that opened them would stay disabled. Each modal dialog is watched from the idle loop and,
    ''' when disposed, enables the forms it disabled, as closing it would.
    ''' Mono also ends the loop of a disposed modal dialog by posting a quit at once (its context's
    ''' HandleDestroyed handler), and a dialog that the same handler opens next (Me.Dispose() then
    ''' v.ShowDialog()) takes that quit and closes, leaving the first loop waiting for ever; that
    ''' dialog's drop-down menus also look for the disposed form as the loop's main form. So the
    ''' handler is taken off, the main form is cleared while disposed, and the quit is posted from the
    ''' idle loop once that loop is the current one again (the handler has returned), as on Windows.
    ''' A dialog that has closed and is not disposed is left to the collector. Mono's finalizer
    ''' (Form.Dispose(False)) then takes the message boxes shown over it (Mono makes the loop's main form
    ''' their owner) off it, which lays the dialog out on the finalizer thread, where GDI+ fails and the
    ''' program ends; on .NET a finalized form leaves its owner alone. A closed dialog's window is gone, so
    ''' each modal dialog (message boxes too) is taken off the finalizer's list when first watched;
    ''' Dispose, where the code calls it, still does all its work.
    ''' </summary>
    Sub New()
        AddHandler Application.Idle, AddressOf xWatchModals
    End Sub

    Private ReadOnly mModals As New List(Of ApplicationContext)
    Private ReadOnly mEnding As New Dictionary(Of ApplicationContext, Form)
    Private Const cNP = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ReadOnly fContext As Reflection.FieldInfo = GetType(Form).GetField("context", cNP)
    Private ReadOnly fMainForm As Reflection.FieldInfo = GetType(ApplicationContext).GetField("main_form", cNP)
    Private ReadOnly fDisabled As Reflection.FieldInfo = GetType(Form).GetField("disabled_by_showdialog", cNP)
    Private ReadOnly tThread As Type = GetType(Application).GetNestedType("MWFThread", Reflection.BindingFlags.NonPublic)

    Private Sub xWatchModals(ByVal sender As Object, ByVal e As EventArgs)
        If fContext Is Nothing OrElse fMainForm Is Nothing OrElse tThread Is Nothing Then Exit Sub ' not Mono
        mModals.RemoveAll(Function(x) x.MainForm Is Nothing)
        For Each f As Form In Application.OpenForms
            Dim c As ApplicationContext = fContext.GetValue(f)
            If f.Modal AndAlso c IsNot Nothing AndAlso c.MainForm Is f AndAlso Not mModals.Contains(c) Then
                mModals.Add(c)
                GC.SuppressFinalize(f)
                AddHandler f.Disposed, AddressOf xModalDisposed
                RemoveHandler f.HandleDestroyed, CType([Delegate].CreateDelegate(GetType(EventHandler), c, GetType(ApplicationContext).GetMethod("OnMainFormClosed", cNP)), EventHandler)
            End If
        Next
        Dim cur As ApplicationContext = tThread.GetProperty("Context").GetValue(tThread.GetProperty("Current").GetValue(Nothing))
        If cur Is Nothing OrElse Not mEnding.ContainsKey(cur) Then Exit Sub
        cur.ExitThread() : fMainForm.SetValue(cur, mEnding(cur)) : mEnding.Remove(cur) ' with no main form: posted as Mono does
    End Sub

    Private Sub xModalDisposed(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler DirectCast(sender, Form).Disposed, AddressOf xModalDisposed
        Dim c = mModals.Find(Function(x) x.MainForm Is sender) ' the form's own context field is cleared by now
        If c IsNot Nothing Then mModals.Remove(c) : mEnding(c) = sender : fMainForm.SetValue(c, Nothing)
        Dim l As ArrayList = If(fDisabled Is Nothing, Nothing, fDisabled.GetValue(sender))
        If l Is Nothing Then Exit Sub
        For Each f As Form In l
            If Not f.IsDisposed Then f.Enabled = True
        Next
        l.Clear()
    End Sub
#End Region

End Module
