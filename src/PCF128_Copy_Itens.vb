Imports Apollo.ApolloAPI

''' <summary>
''' Copies items into the client document being edited (mNumber, items screen PCF120) from
''' another document: mFunction "Fact" another client document, "GR" a shipping document (its lines
''' are marked invoiced in A_FACTNUM and do not move stock again), "Orç" a quotation (PCFITE),
''' "Enc" a client order (PCFICL: the pending quantity is copied and delivered on the order).
''' The lines found are listed with a tick each; Copy adds the ticked ones.
''' The Friend Shared procedures are also used by PCF125_Transfere and PCF130_New_From_de.
''' </summary>
Public Class PCF128_Copy_Itens
    Private xLinhas As New List(Of Dictionary(Of String, Object))
    Private xRecs As New List(Of Integer)

    Private Sub PCF128_Copy_Itens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case mFunction
            Case "GR" : Label1.Text = "Shipping Document"
            Case "Orç" : Label1.Text = "Quotation"
            Case "Enc" : Label1.Text = "Client Order"
            Case Else : Label1.Text = "Document"
        End Select
        xDefineDocName(mDocTp)
        Me.Text = "Copy " & Label1.Text & " items to " & mDocName & " " & Trim(mNumber)
        xColunas(Grid1)
    End Sub

    ''' <summary>Columns of the line lists: a tick, then product, description, quantity, price, discount, VAT.</summary>
    Friend Shared Sub xColunas(ByVal g As DataGridView)
        g.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Sel", .HeaderText = "Sel", .FillWeight = 20})
        For Each c In New String() {"Product", "Description", "Quantity", "Unit Price", "Disc. %", "VAT %"}
            g.Columns.Add(c, c)
            g.Columns(c).ReadOnly = True
        Next
        g.Columns("Description").FillWeight = 250
    End Sub

    Friend Shared Sub xMostra(ByVal g As DataGridView, ByVal d As Dictionary(Of String, Object))
        g.Rows.Add(True, Trim(d("A_PRODUCT")), Trim(d("A_DESC_1")), d("A_QUANT"), d("A_UNIT"), d("A_DESCT"), d("A_IVA"))
    End Sub

    ''' <summary>The fields of the current PCFMOV line that a copy carries over.</summary>
    Friend Shared Function xLeMov() As Dictionary(Of String, Object)
        Dim d As New Dictionary(Of String, Object)
        For Each f In Split("A_PRODUCT,A_DESC_1,A_DESC_2,A_DESC_3,A_DESC_4,A_UN,A_IVA_TP,A_OBS,A_PACK,A_CABO,A_BOBINE,A_ENCNUM,A_ENCLIN,A_ORCAM,A_CLIENC", ",")
            d(f) = sx_GetString(f)
        Next
        For Each f In Split("A_QUANT,A_UNIT,A_DESCT,A_DESCT2,A_DESCT3,A_DESCT4,A_IVA,A_CUSTOS,A_ECOVALOR,A_PESO,A_PESO2", ",")
            d(f) = sx_GetDouble(f)
        Next
        Return d
    End Function

    ''' <summary>The same from the current quotation (PCFITE) or client order (PCFICL) line.</summary>
    Friend Shared Function xLeItem() As Dictionary(Of String, Object)
        Dim d As New Dictionary(Of String, Object)
        For Each f In Split("PRODUCT,DESC_1,DESC_2,DESC_3,DESC_4,UN,IVA_TP,PACK", ",")
            d("A_" & f) = sx_GetString("I_" & f)
        Next
        For Each f In Split("QUANT,UNIT,DESCT,DESCT2,DESCT3,DESCT4,IVA,ECOVALOR", ",")
            d("A_" & f) = sx_GetDouble("I_" & f)
        Next
        d("A_CUSTOS") = sx_GetDouble("I_CUSTO")
        d("A_OBS") = sx_GetString("I_OBS")
        Return d
    End Function

    ''' <summary>
    ''' Adds line d to client document mNum as its next line (two above the highest, the first
    ''' "002"), with the client, type, currency, salesman and date of the document's header, and
    ''' updates the product's stock for stock documents. False when the document is not there.
    ''' </summary>
    Friend Shared Function xAddLine(ByVal mNum As String, ByVal d As Dictionary(Of String, Object)) As Boolean
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        If Not sx_Seek(Trim(mNum)) Then sx_Close() : Return False
        Dim h As New Dictionary(Of String, Object)
        For Each f In Split("CLIENT,STOCK_TP,MOEDA,VEND,DEPT,REGION,CLASS", ",") : h("A_" & f) = sx_GetString("F_" & f) : Next
        h("A_DOC_TP") = sx_GetString("F_TYPE") : h("A_CONTRIB") = sx_GetString("F_SIN") : h("A_DOWN") = sx_GetDouble("F_DOWN")
        h("A_CAMBIO") = IIf(sx_GetDouble("F_CAMBIO") = 0, 1.0, sx_GetDouble("F_CAMBIO"))
        Dim xDate As Date = xx_GetDateString("F_INV_DT")
        sx_Close()
        Dim xLin As Integer = 0
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & Trim(mNum))
        Do While Not sx_Eof() AndAlso sx_GetString("A_TYPE") = "2" AndAlso Trim(sx_GetString("A_NUMBER")) = Trim(mNum)
            If sx_GetString("A_LINHA") <> "999" Then xLin = Math.Max(xLin, CInt(Val(sx_GetString("A_LINHA"))))
            sx_Skip(1)
        Loop
        sx_Close()
        For Each kv In d : h(kv.Key) = kv.Value : Next
        XUSE(fPCFMOV, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("A_TYPE", "2") : sx_PutString("A_NUMBER", Trim(mNum)) : sx_PutString("A_LINHA", Format(xLin + 2, "000"))
        sx_PutDateString("A_DATE", xDate) : sx_PutString("A_STATUS", "A") : sx_PutString("A_TAXA", "C") : sx_PutInteger("A_ROUND", mDec)
        sx_PutString("A_LOC", mArmazemDefeito) : sx_PutString("A_UOPER", mOper) : sx_PutString("A_UTERM", mTermId)
        sx_PutDateString("A_UDATE", Today) : sx_PutString("A_UTIME", Now.ToShortTimeString) : sx_PutString("A_UPROG", "W/128")
        For Each kv In h
            If TypeOf kv.Value Is Double Then sx_PutDouble(kv.Key, kv.Value) Else sx_PutString(kv.Key, kv.Value)
        Next
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
        If h("A_STOCK_TP") = "S" And Trim(h("A_PRODUCT")) <> "" Then xUpdatePro("Add", h("A_PRODUCT"), h("A_DOC_TP"), h("A_QUANT"), mArmazemDefeito, xDate)
        xLog("ADDED", "CLIENT DOCUMENT ITEM", Trim(mNum), h("A_CLIENT"), h("A_PRODUCT"), "", "")
        Return True
    End Function

    ''' <summary>Client order line at mRec delivered mQty more in document mDoc; closed ("C") when all is delivered.</summary>
    Friend Shared Sub xEntrega(ByVal mRec As Integer, ByVal mQty As Double, ByVal mDoc As String)
        XUSE(fPCFICL, "RW")
        sx_Go(mRec)
        sx_Rlock(mRec)
        Dim xDel As Double = sx_GetDouble("I_DELIVERE") + mQty
        sx_PutDouble("I_DELIVERE", xDel)
        sx_PutString("I_DOC", Trim(mDoc))
        sx_PutDateString("I_DOC_DT", Today)
        If xDel >= sx_GetDouble("I_QUANT") Then sx_PutString("I_STATUS", "C")
        sx_Commit()
        sx_Unlock(mRec)
        sx_Close()
    End Sub

    ''' <summary>Shipping document line at mRec invoiced in mDoc.</summary>
    Friend Shared Sub xFactura(ByVal mRec As Integer, ByVal mDoc As String)
        XUSE(fPCFMOV, "RW")
        sx_Go(mRec)
        sx_Rlock(mRec)
        sx_PutString("A_FACTNUM", Trim(mDoc))
        sx_Commit()
        sx_Unlock(mRec)
        sx_Close()
    End Sub

    ''' <summary>
    ''' Pending lines of client order mEnc (or of every open order of client mCli when mEnc is ""),
    ''' with the pending quantity as A_QUANT, into the lists.
    ''' </summary>
    Friend Shared Sub xLeEncomenda(ByVal mEnc As String, ByVal mCli As String, ByVal l As List(Of Dictionary(Of String, Object)), ByVal r As List(Of Integer))
        XUSE(fPCFICL, "SHARE")
        If mEnc <> "" Then
            sx_SetOrder(sx_TagArea("PCFICL5")) : sx_Seek(mEnc)
        Else
            sx_SetOrder(sx_TagArea("PCFICL4")) : sx_Seek("A" & mCli)
        End If
        Do While Not sx_Eof()
            If IIf(mEnc <> "", Trim(sx_GetString("I_NUMBER")) <> mEnc, sx_GetString("I_STATUS") & Trim(sx_GetString("I_CLIENT")) <> "A" & Trim(mCli)) Then Exit Do
            Dim xPend As Double = sx_GetDouble("I_QUANT") - sx_GetDouble("I_DELIVERE")
            If sx_GetString("I_STATUS") = "A" And xPend > 0 Then
                Dim d = xLeItem()
                d("A_QUANT") = xPend : d("A_ENCNUM") = sx_GetString("I_NUMBER") : d("A_ENCLIN") = sx_GetString("I_LINHA")
                l.Add(d) : r.Add(sx_RecNo())
            End If
            sx_Skip(1)
        Loop
        sx_Close()
    End Sub

    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Dim n As String = UCase(Trim(sFromNum.Text))
        xLinhas.Clear() : xRecs.Clear() : Grid1.Rows.Clear()
        If n = "" Then Exit Sub
        If n = Trim(mNumber) And (mFunction = "Fact" Or mFunction = "GR") Then
            MsgBox("A document cannot be copied to itself", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        End If
        Dim xFile, xTag As String
        Select Case mFunction
            Case "Orç" : xFile = fPCFORC : xTag = "PCFORC1"
            Case "Enc" : xFile = fPCFECL : xTag = "PCFECL1"
            Case Else : xFile = fPCFFCT : xTag = "PCFFCT1"
        End Select
        XUSE(xFile, "SHARE")
        sx_SetOrder(sx_TagArea(xTag))
        Dim xOk As Boolean = sx_Seek(n)
        If xOk And mFunction = "GR" Then xOk = (sx_GetString("F_TYPE") = "G")
        sx_Close()
        If Not xOk Then MsgBox(Label1.Text & " " & n & " does not exist", MsgBoxStyle.Exclamation, mSystemName) : Exit Sub
        Select Case mFunction
            Case "Orç"
                XUSE(fPCFITE, "SHARE")
                sx_SetOrder(sx_TagArea("PCFITE1"))
                sx_Seek(n)
                Do While Not sx_Eof() AndAlso Trim(sx_GetString("I_ORCAM")) = n
                    Dim d = xLeItem()
                    d("A_ORCAM") = n
                    xLinhas.Add(d) : xRecs.Add(sx_RecNo())
                    sx_Skip(1)
                Loop
                sx_Close()
            Case "Enc"
                xLeEncomenda(n, "", xLinhas, xRecs)
            Case Else
                XUSE(fPCFMOV, "SHARE")
                sx_SetOrder(sx_TagArea("PCFMOVB"))
                sx_Seek("2" & n)
                Do While Not sx_Eof() AndAlso sx_GetString("A_TYPE") = "2" AndAlso Trim(sx_GetString("A_NUMBER")) = n
                    If mFunction <> "GR" OrElse Trim(sx_GetString("A_FACTNUM")) = "" Then
                        Dim d = xLeMov()
                        If mFunction = "GR" Then d("A_STOCK_TP") = "N"
                        xLinhas.Add(d) : xRecs.Add(sx_RecNo())
                    End If
                    sx_Skip(1)
                Loop
                sx_Close()
        End Select
        For Each d In xLinhas : xMostra(Grid1, d) : Next
        If xLinhas.Count = 0 Then MsgBox("No items to copy", MsgBoxStyle.Information, mSystemName)
        Me.AcceptButton = btnOK
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Grid1.EndEdit()
        Dim n As Integer = 0
        For i = 0 To xLinhas.Count - 1
            If Grid1.Rows(i).Cells("Sel").Value = True Then
                If Not xAddLine(mNumber, xLinhas(i)) Then MsgBox("Document " & mNumber & " not found", MsgBoxStyle.Critical) : Exit Sub
                If mFunction = "Enc" Then xEntrega(xRecs(i), xLinhas(i)("A_QUANT"), mNumber)
                If mFunction = "GR" Then xFactura(xRecs(i), mNumber)
                n += 1
            End If
        Next
        If n = 0 Then Exit Sub
        xCalcDocCli(mNumber)
        MsgBox(n & " items copied to " & mDocName & " " & Trim(mNumber), MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
