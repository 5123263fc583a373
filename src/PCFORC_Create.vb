Imports Apollo.ApolloAPI

''' <summary>
''' Creates a client order from quotation mOrcam (chosen in PCF132_Copy_Orçamento): a PCFECL header
''' with the quotation's client, currency and salesperson, one PCFICL line per PCFITE line, totals
''' by xCalcEncCli; the quotation becomes "C" (accepted). The new order is left in mPointer1/mNumber.
''' </summary>
Public Class PCFORC_Create
    Private mOrcRecNo As Integer

    Private Sub PCFORC_Create_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC1"))
        sx_Seek(Trim(mOrcam))
        If sx_Eof() <> 0 Then
            sx_Close() : MsgBox("Quotation " & mOrcam & " does not exist", MsgBoxStyle.Exclamation) : btnCreate.Enabled = False : Exit Sub
        End If
        mOrcRecNo = sx_RecNo()
        lblTitle.Text = "Quotation " & Trim(mOrcam)
        lblInfo.Text = Trim(sx_GetString("K_CLIENT")) & " - " & Trim(sx_GetString("K_NAME")) & vbCrLf & _
            "Date " & Format(xx_GetDateString("K_ORC_DT"), "d") & "   Total " & Format(sx_GetDouble("K_TOTLIQ"), "##,###,##0.00")
        If sx_GetString("K_STATUS") = "C" Then lblInfo.Text = lblInfo.Text & vbCrLf & "(already accepted)"
        sRef.Text = Trim(sx_GetString("K_REF"))
        sPrev.Text = Format(Today.AddDays(Math.Max(sx_GetDouble("K_PRAZOENT"), 0)), "d")
        sx_Close()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        If Not IsDate(sPrev.Text) Then MsgBox("Invalid date", MsgBoxStyle.Exclamation) : sPrev.Focus() : Exit Sub
        Dim dPrev As Date = CDate(sPrev.Text)
        ' Quotation header
        XUSE(fPCFORC, "SHARE")
        sx_Go(mOrcRecNo)
        Dim mCli As String = sx_GetString("K_CLIENT"), mName As String = sx_GetString("K_NAME"), mCont As String = sx_GetString("K_CONTACT")
        Dim xVend As String = sx_GetString("K_VEND"), xMoeda As String = sx_GetString("K_MOEDA"), xCambio As Double = sx_GetDouble("K_CAMBIO")
        sx_Close()
        If xCambio <= 0 Then xCambio = 1
        ' Next order number
        XUSE(fPCFECL, "RW")
        Dim mLast As Double = 0
        sx_GoTop()
        Do While sx_Eof() = 0
            mLast = Math.Max(mLast, Val(sx_GetString("E_NUMBER"))) : sx_Skip(1)
        Loop
        mNumber = Format(mLast + 1, "00000000")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("E_NUMBER", mNumber) : sx_PutString("E_CLIENT", mCli) : sx_PutString("E_NAME", mName)
        sx_PutString("E_CONTACT", mCont) : sx_PutString("E_VEND", xVend) : sx_PutString("E_MOEDA", xMoeda)
        sx_PutDouble("E_CAMBIO", xCambio) : sx_PutString("E_ENCNUM", sRef.Text) : sx_PutString("E_STATUS", "A")
        sx_PutString("E_TAXA", "C") : sx_PutDouble("E_ROUND", IIf(mDec = 0, 2, mDec)) : sx_PutString("E_LOCAL", mArmazemDefeito)
        sx_PutDateString("E_DATE", Today) : sx_PutDateString("E_PREVISTA", dPrev)
        sx_PutDouble("E_PRAZO", (dPrev - Today).Days)
        sx_Commit()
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
            mLinha += 2
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            For i As Integer = 0 To s.Length - 1 : sx_PutString(s(i), v(i)) : Next
            For i As Integer = 0 To n.Length - 1 : sx_PutDouble(n(i), v(s.Length + i)) : Next
            sx_PutString("I_NUMBER", mNumber) : sx_PutString("I_LINHA", Format(mLinha, "000")) : sx_PutString("I_CLIENT", mCli)
            sx_PutString("I_VEND", xVend) : sx_PutString("I_MOEDA", xMoeda) : sx_PutDouble("I_CAMBIO", xCambio)
            sx_PutString("I_TAXA", "C") : sx_PutDouble("I_ROUND", IIf(mDec = 0, 2, mDec)) : sx_PutString("I_STATUS", "A")
            sx_PutString("I_FLAG", "C") : sx_PutString("I_ENCCLI", sRef.Text) : sx_PutString("I_LOCAL", mArmazemDefeito)
            sx_PutDateString("I_DATE", Today) : sx_PutDateString("I_PREVISTA", dPrev) : sx_PutDouble("I_DELIVERE", 0)
            sx_Commit()
            sx_Unlock(sx_RecNo())
        Next
        sx_Close()
        xCalcEncCli(mNumber)
        ' The quotation is accepted.
        XUSE(fPCFORC, "RW")
        sx_Go(mOrcRecNo) : sx_Rlock(mOrcRecNo) : sx_PutString("K_STATUS", "C") : sx_Commit() : sx_Unlock(mOrcRecNo)
        sx_Close()
        mCliCode = mCli : mCliName = mName
        MsgBox("Order " & mNumber & " created from quotation " & Trim(mOrcam) & " (" & mLines.Count & " items)", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
