Imports Apollo.ApolloAPI

''' <summary>
''' Bills of exchange account of client mCliCode (record mPointerP2 of PCFCLI): the bills of the
''' bill book PCFLCL (written by CALVALIX510_Cobrança for a payment by bill) with their status and
''' totals. The status of a bill is changed here: A in portfolio, B discounted at the bank, C sent
''' for collection, D renewed, P paid; X unpaid returns the payment the bill made (rcUndoReceipt:
''' the documents are open again and the amount is debited to the current account).
''' </summary>
Public Class PCF550_Conta_Letras

    Private ReadOnly mStatus() As String = {"A - In portfolio", "B - Discounted at bank", "C - Sent for collection", "D - Renewed", "P - Paid", "X - Unpaid"}

    Private Sub PCF550_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If dxNum(mPointerP2) > 0 Then xLoadClientData(mPointerP2)
        lblClient.Text = Trim(mCliCode) & " - " & Trim(mCliName)
        cboStatus.Items.AddRange(mStatus)
        cboStatus.SelectedIndex = 0
        pcCols(gridLet, "cNum|Bill|80", "cEnt|Issued|80", "cVen|Due|80", "nVal|Value|100", "cMoe|Cur.|40", "cSit|Status|150", "cRef|Reference|200", "nRec|Rec|10")
        gridLet.Columns("nRec").Visible = False
        gridLet.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        xLoad()
    End Sub

    Private Function xStatusName(ByVal s As String) As String
        For Each x In mStatus
            If Strings.Left(x, 1) = s Then Return x
        Next
        Return s
    End Function

    Private Sub xLoad()
        gridLet.Rows.Clear()
        Dim t(5) As Double, mVenc As Double
        XUSE(fPCFLCL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFLCL1"))
        sx_Seek(Trim(mCliCode))
        Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("L_CLIENT")) = Trim(mCliCode)
            Dim s As String = sx_GetString("L_STATUS"), v As Double = sx_GetDouble("L_VALUE"), d As Date = xx_GetDateString("L_VENC_DT")
            gridLet.Rows.Add(Trim(sx_GetString("L_NUMBER")), CDate(xx_GetDateString("L_ENTRY_DT")).ToShortDateString, d.ToShortDateString,
                             Format(v, "###,###,##0.00"), sx_GetString("L_MODO"), xStatusName(s), Trim(sx_GetString("L_REF")), sx_RecNo())
            Dim k As Integer = InStr("ABCDPX", s) - 1
            If k >= 0 AndAlso Trim(s) <> "" Then t(k) += v
            If k >= 0 AndAlso k <= 3 AndAlso Trim(s) <> "" AndAlso d < Today Then mVenc += v
            sx_Skip(1)
        Loop
        sx_Close()
        lblTot.Text = "Portfolio " & Format(t(0), "#,##0.00") & "   Discounted " & Format(t(1), "#,##0.00") & "   Collection " & Format(t(2), "#,##0.00") &
                      "   Renewed " & Format(t(3), "#,##0.00") & vbCrLf & "Paid " & Format(t(4), "#,##0.00") & "   Unpaid " & Format(t(5), "#,##0.00") &
                      "   Due and not settled " & Format(mVenc, "#,##0.00")
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If gridLet.CurrentRow Is Nothing Then MsgBox("Choose a bill first.", MsgBoxStyle.Exclamation) : Exit Sub
        Dim mRec As Integer = CInt(gridLet.CurrentRow.Cells("nRec").Value), mNew As String = Strings.Left(cboStatus.Text, 1)
        XUSE(fPCFLCL, "SHARE")
        sx_Go(mRec)
        Dim mOld As String = sx_GetString("L_STATUS"), mNum As String = sx_GetString("L_NUMBER")
        sx_Close()
        If mOld = mNew Then Exit Sub
        If mOld = "X" Then MsgBox("An unpaid bill was already returned; collect it again as a new payment.", MsgBoxStyle.Exclamation) : Exit Sub
        If mNew = "X" Then
            If MsgBox("Bill " & Trim(mNum) & " unpaid: the documents it paid become open again and its amount is debited to the client. Go on?",
                      MsgBoxStyle.YesNo + MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
            ' The payment the bill made (type L, R_DOCUM the bill number).
            Dim mPay As Integer = 0
            XUSE(fPCFREC, "SHARE")
            sx_SetOrder(sx_TagArea("PCFREC1"))
            sx_Seek(Trim(mCliCode))
            Do While sx_Eof() = 0 AndAlso Trim(sx_GetString("R_CLIENT")) = Trim(mCliCode)
                If sx_GetString("R_TYPE") = "L" AndAlso Trim(sx_GetString("R_DOCUM")) = Trim(mNum) AndAlso sx_GetString("R_STATUS") <> "D" Then mPay = sx_RecNo()
                sx_Skip(1)
            Loop
            sx_Close()
            If mPay > 0 Then rcUndoReceipt(mPay, True, Today, "Unpaid bill " & Trim(mNum))
        End If
        XUSE(fPCFLCL, "RW")
        sx_Go(mRec)
        sx_Rlock(sx_RecNo()) : sx_PutString("L_STATUS", mNew) : sx_Commit()
        sx_Close()
        xLoad()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
