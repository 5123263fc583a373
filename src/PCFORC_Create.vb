' Turns a quotation into a client document or a client order. On load, the screen is filled from
' the quotation header (PCFORC) and its lines (PCFITE). Save re-reads the header by record number
' and checks its status. It then writes a PCFFCT header under a number from xTempNumber, writes
' the PCFMOV lines, and posts stock only after every table is closed. Finally it has the totals
' recalculated and marks the quotation and its lines accepted. The order path in xCreateOrder
' shares only mRecOrc and the status checks with the document path.
Imports Apollo.ApolloAPI

''' <summary>
''' Creates a client document, an invoice (F) or a shipping document (G), from quotation mOrcam
''' (chosen in PCF132_Copy_Orçamento): a new open document with a temporary number from
''' PCFCNF2.R_TEMPNUM (as pcf110 draws it), the quotation's client, reference, salesperson,
''' currency and remarks, and its lines (alternatives left out) with A_ORCAM pointing back. Stock
''' moves for the products, the totals are calculated (xCalcDocCli) and the quotation becomes
''' accepted (C). The document is then closed from the invoices list like any other. Opened from the
''' orders list (mModulo "PCFL80") it makes a client order instead (xCreateOrder).
''' </summary>
Public Class PCFORC_Create
    ''' <summary>
    ''' Record number of quotation mOrcam in PCFORC, or 0 when it is not found; Save and
    ''' xCreateOrder go straight to this record instead of seeking again.
    ''' </summary>
    Dim mRecOrc As Integer

    Private Sub PCFORC_Create_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mOrcam = Trim(mOrcam)
        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC1"))
        sx_Seek(mOrcam)
        ' When the seek fails, Eof is non-zero and mRecOrc stays 0, which makes Save refuse and
        ' skips the total.
        mRecOrc = IIf(sx_Eof() = 0, sx_RecNo(), 0)
        If mRecOrc > 0 Then
            sClient.Text = Trim(sx_GetString("K_CLIENT")) & " " & Trim(sx_GetString("K_NAME"))
            sStatus.Text = sx_GetString("K_STATUS") & " " & xOrcStatusName(sx_GetString("K_STATUS"))
        End If
        sx_Close()
        lTitle.Text = xLang("Criar Documento a partir do Orçamento ", "Create a document from quotation ", "Crear documento de la oferta ", "Document du devis ") & mOrcam
        sDocDate.Text = Today.ToShortDateString
        rbInvoice.Checked = True
        ' Invoice is the default choice; opened from the orders list, the order option is checked
        ' instead.
        rbOrder.Checked = (mModulo = "PCFL80")
        Dim DT As New DataTable("Items")
        For Each c As String In New String() {"Line", "Product", "Description"}
            DT.Columns.Add(c)
        Next
        ' Only the numeric columns are typed Double so that the grid shows and sorts them as
        ' numbers.
        For Each c As String In New String() {"Qty", "Unit", "Disc", "VAT", "Net"}
            DT.Columns.Add(c, GetType(Double))
        Next
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mOrcam)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mOrcam
            ' Alternative lines (I_TYPE "*") are left out of the preview, matching the lines Save
            ' copies.
            If sx_GetString("I_TYPE") <> "*" Then
                Dim q As Double = sx_GetDouble("I_QUANT"), u As Double = sx_GetDouble("I_UNIT")
                ' The Net column is the line value from xCalcItem, with a blank currency and rate
                ' 1, so it stays in the quotation's own figures.
                DT.Rows.Add(sx_GetString("I_LINHA"), Trim(sx_GetString("I_PRODUCT")), Trim(sx_GetString("I_DESC_1")), q, u, sx_GetDouble("I_DESCT"), sx_GetDouble("I_IVA"),
                    xCalcItem(q, u, sx_GetDouble("I_DESCT"), sx_GetDouble("I_DESCT2"), sx_GetDouble("I_DESCT3"), sx_GetDouble("I_DESCT4"), sx_GetString("I_IVA_TP"), sx_GetDouble("I_IVA"), "", 1))
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.DataSource = DT
        Grid1.Columns("Description").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        If mRecOrc > 0 Then
            ' xCalcOrcCli leaves the quotation total in mTotComIva, which is read straight after
            ' the call.
            xCalcOrcCli(mOrcam)
            sTotal.Text = Format(mTotComIva, "##,###,##0.00")
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If mRecOrc = 0 Then
            MsgBox(xLang("Orçamento não existe: ", "No such quotation: ", "No existe la oferta: ", "Devis inconnu: ") & mOrcam, MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        If Not IsDate(sDocDate.Text) Then
            MsgBox(xLang("Data inválida", "The date is not valid", "Fecha no valida", "Date invalide"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        Dim mDocDt As Date = CDate(sDocDate.Text)
        XUSE(fPCFORC, "SHARE")
        ' The header is read again at Save time, so a status changed since the screen opened is
        ' still caught.
        sx_Go(mRecOrc)
        Dim k As New Dictionary(Of String, String)
        ' Keys are the field names without the K_ prefix, trimmed, e.g. k("CLIENT") holds
        ' K_CLIENT.
        For Each f As String In Split("CLIENT,NAME,STATUS,AUTORIZA,REF,VEND,MOEDA,COMM_1,COMM_2,COMM_3,DEPT,CONTACT", ",")
            k(f) = Trim(sx_GetString("K_" & f))
        Next
        Dim mCamb As Double = sx_GetDouble("K_CAMBIO")
        sx_Close()
        If k("STATUS") = "X" Then
            MsgBox(xLang("Orçamento não foi aceite (X)", "The quotation was not accepted (X)", "Oferta rechazada (X)", "Devis refusé (X)"), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' Only for the installation whose mContrib has this value, a quotation whose AUTORIZA is
        ' "?" or "x" is refused.
        If Trim(mContrib) = "502021535" And (k("AUTORIZA") = "?" Or k("AUTORIZA") = "x") Then
            MsgBox("Orçamento não foi autorizado", MsgBoxStyle.Critical, mSystemName)
            Exit Sub
        End If
        ' The order path returns here, before the date check and the confirmation that apply to
        ' documents.
        If rbOrder.Checked Then
            xCreateOrder(mDocDt, k("REF"))
            Exit Sub
        End If
        ' A document may not be dated before the last one.
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        sx_GoBottom()
        ' Under PCFFCT3 the last record holds the latest document date; DTOS gives yyyymmdd
        ' strings, which compare in date order. An empty file gives "00000000", so any date
        ' passes.
        Dim mLast As String = IIf(sx_Eof() = 0, DTOS(xx_GetDateString("F_INV_DT")), "00000000")
        sx_Close()
        If mLast > DTOS(mDocDt) Then
            MsgBox("Date prior to the date of the last Document (CORRECT DATE)", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        ' mDocTp is shared state: xUpdatePro, the line records and the final message all use it.
        mDocTp = IIf(rbInvoice.Checked, "F", "G")
        If MsgBox(xLang("Cria o documento a partir do Orçamento ", "Create the document from quotation ", "Crea el documento de la oferta ", "Créer le document du devis ") & mOrcam & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub

        ' The number is drawn only after confirmation, so cancelling uses up no counter value.
        Dim mNew As String = xTempNumber()
        ' The client's address, terms and classes.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(k("CLIENT"))
        Dim c As New Dictionary(Of String, String)
        For Each f As String In Split("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN,CLASS,METHOD,REGION,NIVEL,TYPE", ",")
            ' When the client is not found, every address and class field is blank and the payment
            ' days are 0.
            c(f) = IIf(sx_Eof() = 0, Trim(sx_GetString("C_" & f)), "")
        Next
        Dim mDias As Integer = IIf(sx_Eof() = 0, sx_GetInteger("C_DAYS_PP"), 0)
        sx_Close()
        ' A missing rate becomes 1, so amounts converted with it are left unchanged.
        If mCamb = 0 Then mCamb = 1

        XUSE(fPCFFCT, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        ' C_TYPE is read but not written to the header; it goes to each line as A_TYPECLI.
        For Each f As String In Split("ADDR_1,ADDR_2,CITY,POSTAL,PTL_NM,COUNTRY,SIN,CLASS,METHOD,REGION,NIVEL", ",")
            sx_PutString("F_" & f, c(f))
        Next
        For Each f As String In Split("NAME,REF,COMM_1,COMM_2,COMM_3,DEPT,CONTACT,MOEDA", ",")
            sx_PutString("F_" & f, k(f))
        Next
        sx_PutString("F_TYPE", mDocTp) : sx_PutString("F_NUMBER", mNew) : sx_PutString("F_CLIENT", k("CLIENT"))
        sx_PutDateString("F_INV_DT", mDocDt) : sx_PutDouble("F_DAYS_PP", mDias)
        ' The due date is the document date plus the client's payment days; with 30 days it falls
        ' thirty days later.
        sx_PutDateString("F_PREV_DT", DateAdd(DateInterval.Day, mDias, mDocDt))
        sx_PutDouble("F_CAMBIO", mCamb) : sx_PutString("F_VEND", IIf(k("VEND") <> "", k("VEND"), mOper))
        ' Status "A" leaves the document open, so it is closed later from the invoices list.
        sx_PutString("F_TAXA", "C") : sx_PutDouble("F_ROUND", 2) : sx_PutString("F_STATUS", "A") : sx_PutString("F_STOCK_TP", "S")
        sx_PutDateString("F_STAT_DT", Today) : sx_PutString("F_STAT_HR", Now.ToLongTimeString) : sx_PutString("F_STAT_OP", mOper)
        sx_PutDouble("F_TOTLIQ", 0) : sx_PutString("F_OPER", mOper) : sx_PutString("F_TERMID", mTermId)
        sx_PutDateString("F_DATE", Today) : sx_PutString("F_TIME", Now.ToLongTimeString) : sx_PutDateString("F_ENTRY_DT", Today)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        ' The lines, in the quotation's order; alternatives (I_TYPE "*") are not sold.
        Dim aI = XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        Dim aM = XUSE(fPCFMOV, "RW")
        ' Product and quantity pairs are collected here and posted only after both tables are
        ' closed, since xUpdatePro works on the tables itself.
        Dim mStock As New List(Of Object())
        sx_Select(aI)
        sx_Seek(mOrcam)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mOrcam
            If sx_GetString("I_TYPE") <> "*" Then
                Dim s As New Dictionary(Of String, String), n As New Dictionary(Of String, Double)
                For Each f As String In Split("PRODUCT,DESC_1,DESC_2,DESC_3,DESC_4,LINHA,UN,KM,PACK,IVA_TP,OBS_EXT", ",")
                    s(f) = sx_GetString("I_" & f)
                Next
                For Each f As String In Split("QUANT,UNIT,DESCT,DESCT2,DESCT3,DESCT4,IVA,CUSTO,ECOVALOR", ",")
                    n(f) = sx_GetDouble("I_" & f)
                Next
                ' The line fields were read from PCFITE first, because selecting aM makes PCFMOV
                ' the current area.
                sx_Select(aM)
                sx_AppendBlank()
                sx_Rlock(sx_RecNo())
                For Each f As String In Split("PRODUCT,DESC_1,DESC_2,DESC_3,DESC_4,LINHA,UN,KM,PACK,IVA_TP", ",")
                    sx_PutString("A_" & f, s(f))
                Next
                For Each f As String In Split("QUANT,UNIT,DESCT,DESCT2,DESCT3,DESCT4,IVA,ECOVALOR", ",")
                    sx_PutDouble("A_" & f, n(f))
                Next
                sx_PutString("A_TYPE", "2") : sx_PutString("A_DOC_TP", mDocTp) : sx_PutString("A_NUMBER", mNew)
                ' The quotation's cost I_CUSTO becomes A_CUSTOS, and the external remark is cut to
                ' 60 characters for A_OBS.
                sx_PutString("A_CLIENT", k("CLIENT")) : sx_PutDouble("A_CUSTOS", n("CUSTO")) : sx_PutString("A_OBS", Mid(Trim(s("OBS_EXT")), 1, 60))
                sx_PutString("A_VEND", IIf(k("VEND") <> "", k("VEND"), mOper)) : sx_PutString("A_MOEDA", k("MOEDA")) : sx_PutDouble("A_CAMBIO", mCamb)
                sx_PutString("A_TAXA", "C") : sx_PutInteger("A_ROUND", 2) : sx_PutDateString("A_DATE", mDocDt) : sx_PutDateString("A_DATE_DOC", mDocDt)
                sx_PutString("A_STATUS", "A") : sx_PutString("A_STOCK_TP", "S") : sx_PutString("A_CONTRIB", c("SIN"))
                sx_PutString("A_DEPT", k("DEPT")) : sx_PutString("A_CLASS", c("CLASS")) : sx_PutString("A_TYPECLI", c("TYPE"))
                sx_PutString("A_REGION", c("REGION")) : sx_PutString("A_LOC", mArmazemDefeito) : sx_PutString("A_ORCAM", mOrcam)
                sx_PutString("A_OPER", mOper) : sx_PutDouble("A_RATE", 0)
                sx_Commit()
                sx_Unlock(sx_RecNo())
                ' Lines with a blank product, such as text lines, are written but move no stock.
                If Trim(s("PRODUCT")) <> "" Then mStock.Add(New Object() {Trim(s("PRODUCT")), n("QUANT")})
                ' PCFITE is selected again so that Skip advances the quotation lines, not PCFMOV.
                sx_Select(aI)
            End If
            sx_Skip(1)
        Loop
        sx_CloseAll()
        For Each p As Object() In mStock
            ' Each product is posted as an "Add" of its quantity for document type mDocTp in the
            ' default warehouse on the document date.
            xUpdatePro("Add", p(0), mDocTp, p(1), mArmazemDefeito, mDocDt, 0, "")
        Next
        ' The header was written with F_TOTLIQ 0; xCalcDocCli fills the totals from the lines just
        ' written.
        xCalcDocCli(mNew)

        ' The quotation was accepted in full.
        XUSE(fPCFORC, "RW")
        sx_Go(mRecOrc)
        sx_Rlock(mRecOrc)
        sx_PutString("K_STATUS", "C")
        sx_Commit()
        sx_Unlock(mRecOrc)
        sx_Close()
        ' Every line of the quotation is marked "C", alternatives included, because this loop has
        ' no I_TYPE test.
        XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(mOrcam)
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = mOrcam
            sx_Rlock(sx_RecNo())
            sx_PutString("I_STATUS", "C")
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        xLog("CREATED", "CLIENT DOCUMENT", mNew, k("CLIENT"), "", "FROM QUOTATION " & mOrcam, "")
        ' The new document number and client stay in mNumber and mCliCode for the screen that
        ' opened this one.
        mNumber = mNew
        mCliCode = k("CLIENT")
        MsgBox(xLang("Foi criado o documento ", "Document created: ", "Documento creado: ", "Document créé: ") & mDocTp & " " & mNew, MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Next temporary number from PCFCNF2.R_TEMPNUM (prefix of three characters, counter of five;
    ''' "ZZ000000" when blank), skipping any already in PCFFCT.
    ''' </summary>
    Private Function xTempNumber() As String
        ' The number is the first three characters of R_TEMPNUM plus the five-digit counter plus
        ' one. "ZZ000041" splits into "ZZ0" and "00041"; 100001 + 41 = 100042, and dropping the
        ' leading digit gives "ZZ000042". A counter of 99999 gives 200000, which becomes "00000".
        Dim mNew As String
        Do
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            ' An empty configuration file gets a blank record, which then starts from "ZZ000000".
            If sx_Eof() <> 0 Then sx_AppendBlank()
            ' The record stays locked from reading to writing the counter, so two stations cannot
            ' draw the same value.
            sx_Rlock(sx_RecNo())
            Dim mTemp As String = sx_GetString("R_TEMPNUM")
            If Trim(mTemp) = "" Or Not IsNumeric(Mid(mTemp, 4, 5)) Then mTemp = "ZZ000000"
            mNew = Mid(mTemp, 1, 3) & Mid(CStr(100001 + CInt(Mid(mTemp, 4, 5))), 2, 5)
            sx_PutString("R_TEMPNUM", mNew)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            ' When a document already has this number, the loop draws the next one; the counter
            ' has already moved past the taken value.
            Dim mUsed As Boolean = sx_Seek(mNew)
            sx_Close()
            If Not mUsed Then Return mNew
        Loop
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A client order from the quotation: a PCFECL header with the quotation's client, currency and
    ''' salesperson, delivery on dPrev, one PCFICL line per PCFITE line, totals by xCalcEncCli; the
    ''' quotation becomes "C" (accepted). The new order is left in mPointer1/mNumber.
    ''' </summary>
    Private Sub xCreateOrder(ByVal dPrev As Date, ByVal xRef As String)
        ' Quotation header
        XUSE(fPCFORC, "SHARE")
        sx_Go(mRecOrc)
        Dim mCli As String = sx_GetString("K_CLIENT"), mName As String = sx_GetString("K_NAME"), mCont As String = sx_GetString("K_CONTACT")
        Dim xVend As String = sx_GetString("K_VEND"), xMoeda As String = sx_GetString("K_MOEDA"), xCambio As Double = sx_GetDouble("K_CAMBIO")
        sx_Close()
        ' A missing or negative rate becomes 1.
        If xCambio <= 0 Then xCambio = 1
        ' Next order number
        XUSE(fPCFECL, "RW")
        Dim mLast As Double = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            ' The next number is one more than the largest numeric E_NUMBER in the whole file: if
            ' the largest is "00000127", the new one is "00000128". Non-numeric numbers count as
            ' 0.
            mLast = Math.Max(mLast, Val(sx_GetString("E_NUMBER"))) : sx_Skip(1)
        Loop
        mNumber = Format(mLast + 1, "00000000")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("E_NUMBER", mNumber) : sx_PutString("E_CLIENT", mCli) : sx_PutString("E_NAME", mName)
        sx_PutString("E_CONTACT", mCont) : sx_PutString("E_VEND", xVend) : sx_PutString("E_MOEDA", xMoeda)
        sx_PutDouble("E_CAMBIO", xCambio) : sx_PutString("E_ENCNUM", xRef) : sx_PutString("E_STATUS", "A")
        ' Rounding is mDec decimals, or 2 when mDec is 0; the lines below use the same rule.
        sx_PutString("E_TAXA", "C") : sx_PutDouble("E_ROUND", IIf(mDec = 0, 2, mDec)) : sx_PutString("E_LOCAL", mArmazemDefeito)
        sx_PutDateString("E_DATE", Today) : sx_PutDateString("E_PREVISTA", dPrev)
        ' The delivery term is the number of days from today to dPrev, which is the date typed on
        ' the screen, so it is negative for a past date.
        sx_PutDouble("E_PRAZO", (dPrev - Today).Days)
        sx_Commit()
        ' The record number is kept in mPointer1 before unlocking, for the screen that shows the
        ' order afterwards.
        mPointer1 = sx_RecNo()
        sx_Unlock(mPointer1)
        sx_Close()
        ' Lines: read the quotation's, then write the order's.
        Dim s() As String = {"I_PRODUCT", "I_DESC_1", "I_DESC_2", "I_DESC_3", "I_DESC_4", "I_IVA_TP", "I_KM", "I_OBS", "I_PACK", "I_UN"}
        Dim n() As String = {"I_QUANT", "I_UNIT", "I_DESCT", "I_DESCT2", "I_DESCT3", "I_DESCT4", "I_IVA", "I_CUSTO", "I_ECOVALOR", "I_PRAZOENT"}
        Dim mLines As New List(Of Object())
        XUSE(fPCFITE, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))
        sx_Seek(Trim(mOrcam))
        ' Unlike the document path, this loop copies alternative lines (I_TYPE "*") too.
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("I_ORCAM")) = Trim(mOrcam)
            Dim v(s.Length + n.Length - 1) As Object
            For i As Integer = 0 To s.Length - 1 : v(i) = sx_GetString(s(i)) : Next
            For i As Integer = 0 To n.Length - 1 : v(s.Length + i) = sx_GetDouble(n(i)) : Next
            mLines.Add(v)
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFICL, "RW")
        Dim mLinha As Integer = 0
        For Each v As Object() In mLines
            ' Line numbers go up in steps of 2 ("002", "004", …), leaving room between lines.
            mLinha += 2
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            For i As Integer = 0 To s.Length - 1 : sx_PutString(s(i), v(i)) : Next
            For i As Integer = 0 To n.Length - 1 : sx_PutDouble(n(i), v(s.Length + i)) : Next
            sx_PutString("I_NUMBER", mNumber) : sx_PutString("I_LINHA", Format(mLinha, "000")) : sx_PutString("I_CLIENT", mCli)
            sx_PutString("I_VEND", xVend) : sx_PutString("I_MOEDA", xMoeda) : sx_PutDouble("I_CAMBIO", xCambio)
            sx_PutString("I_TAXA", "C") : sx_PutDouble("I_ROUND", IIf(mDec = 0, 2, mDec)) : sx_PutString("I_STATUS", "A")
            sx_PutString("I_FLAG", "C") : sx_PutString("I_ENCCLI", xRef) : sx_PutString("I_LOCAL", mArmazemDefeito)
            sx_PutDateString("I_DATE", Today) : sx_PutDateString("I_PREVISTA", dPrev) : sx_PutDouble("I_DELIVERE", 0)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Next
        sx_Close()
        ' xCalcEncCli fills the order's totals from the lines just written; only the header is
        ' marked accepted here, and the PCFITE lines keep their status.
        xCalcEncCli(mNumber)
        ' The quotation is accepted.
        XUSE(fPCFORC, "RW")
        sx_Go(mRecOrc) : sx_Rlock(mRecOrc) : sx_PutString("K_STATUS", "C") : sx_Commit() : sx_Unlock(mRecOrc)
        sx_Close()
        mCliCode = mCli : mCliName = mName
        MsgBox("Order " & mNumber & " created from quotation " & Trim(mOrcam) & " (" & mLines.Count & " items)", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub
End Class
