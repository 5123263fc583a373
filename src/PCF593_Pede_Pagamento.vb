Imports Apollo.ApolloAPI

''' <summary>
''' Payment request to client mCliCode: a letter listing the client's open documents (PCFFCT status
''' B, PCFFCT5 = status + client; credit notes negative), all or only those past their due date, with
''' the text typed here. Printed from T0000593 by CR_PCF593.rpt.
''' </summary>
Public Class PCF593_Pede_Pagamento

    ''' <summary>
    ''' Setting chkDue to True before xLoad makes the first list show only documents already past
    ''' due, plus credit notes.
    ''' </summary>
    Private Sub PCF593_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblClient.Text = Trim(mCliCode) & " - " & Trim(mCliName)
        txtText.Text = "Dear Customer, according to our records the documents below are still unpaid. We kindly ask you to settle " &
                       "them at your earliest convenience. If payment has already been made, please disregard this letter."
        pcCols(gridDocs, "cDoc|Document|120", "cNum|Number|80", "cDat|Date|80", "cVen|Due|80", "nDias|Days late|70", "nVal|Total|100", "nRec|Received|100", "nSal|Balance|100")
        chkDue.Checked = True
        xLoad()
    End Sub

    ''' <summary>
    ''' The guard skips loading while the grid has no columns yet, so a change that fires before
    ''' pcCols has run in Load adds no rows.
    ''' </summary>
    Private Sub chkDue_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDue.CheckedChanged
        If gridDocs.Columns.Count > 0 Then xLoad()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch. It walks PCFFCT in PCFFCT5 order from the key "B" plus the
    ''' client code and stops at the first record whose status or client differs. Each row's signed
    ''' balance is also added to the total shown in lblTot.
    ''' </summary>
    Private Sub xLoad()
        gridDocs.Rows.Clear()
        Dim mTot As Double = 0
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" & Trim(mCliCode))
        Do While sx_Eof() = 0 AndAlso sx_GetString("F_STATUS") = "B" AndAlso Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode)
            ' Credit notes ("C") get sign -1, so their total and received amounts subtract. A
            ' credit note of 50 with nothing received gives a balance of -50, and an invoice of
            ' 500 with 200 received gives 300, for a requested total of 250.
            Dim t As String = sx_GetString("F_TYPE"), d As Date = rcDueDate(), s As Double = IIf(t = "C", -1, 1)
            Dim v As Double = s * sx_GetDouble("F_TOTLIQ"), r As Double = s * sx_GetDouble("F_RECVD")
            ' InStr returns 1 for an empty type, so the blank check is what keeps untyped records
            ' out. Balances that round to zero cents are skipped. With chkDue checked, only
            ' documents due before today are kept, but credit notes are always kept.
            If InStr("FDC", t) > 0 AndAlso Trim(t) <> "" AndAlso Math.Round(v - r, 2) <> 0 AndAlso (Not chkDue.Checked OrElse d < Today OrElse t = "C") Then
                ' xDefineDocName sets mDocName, which the next line reads, so it must run first.
                xDefineDocName(t)
                ' Days late is never negative. A due date 10 days ago gives 10, and a future one
                ' gives 0.
                gridDocs.Rows.Add(mDocName, Trim(sx_GetString("F_NUMBER")), CDate(xx_GetDateString("F_INV_DT")).ToShortDateString, d.ToShortDateString,
                                  Math.Max(0, DateDiff(DateInterval.Day, d, Today)), Format(v, "#,##0.00"), Format(r, "#,##0.00"), Format(v - r, "#,##0.00"))
                mTot += v - r
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        lblTot.Text = "Total requested " & Format(mTot, "###,###,##0.00")
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If gridDocs.Rows.Count = 0 Then MsgBox("No open documents to request.", MsgBoxStyle.Information) : Exit Sub
        ' The temporary table is rebuilt on each print. Its field names must match the sx_Put
        ' calls below and the fields CR_PCF593.rpt reads.
        Dim w_file As String = mTempFolder & "T0000593"
        xCreateTable(w_file, "CLIENT,C,8,0;NAME,C,35,0;ADDR_1,C,35,0;ADDR_2,C,35,0;CITY,C,25,0;POSTAL,C,10,0;PTL_NM,C,25,0;COUNTRY,C,20,0;" &
                     "DATA,D,8,0;TEXTO,C,254,0;DOCNAME,C,20,0;DOCUM,C,8,0;DOC_DT,C,10,0;VENC_DT,C,10,0;DIAS,N,5,0;VALOR,N,14,2;" &
                     "RECEBIDO,N,14,2;SALDO,N,14,2")
        Dim mAddr As New Dictionary(Of String, String)
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(Trim(mCliCode))
        For Each f As String In New String() {"CLIENT", "NAME", "ADDR_1", "ADDR_2", "CITY", "POSTAL", "PTL_NM", "COUNTRY"}
            ' Each key is both a field of the temporary table and, prefixed with "C_", a PCFCLI
            ' field. If the client is not found, the address fields are left empty.
            mAddr(f) = IIf(sx_Eof() = 0, sx_GetString("C_" & f), "")
        Next
        sx_Close()
        sx_Use(w_file, "T0000593", OPEN_EXCLUSIVE, SDEFOX)
        For Each r As DataGridViewRow In gridDocs.Rows
            sx_AppendBlank()
            For Each kv In mAddr
                sx_PutString(kv.Key, kv.Value)
            Next
            ' TEXTO is 254 characters wide, so longer letter text is cut.
            sx_PutDateString("DATA", Today) : sx_PutString("TEXTO", Strings.Left(txtText.Text, 254))
            sx_PutString("DOCNAME", r.Cells("cDoc").Value) : sx_PutString("DOCUM", r.Cells("cNum").Value)
            sx_PutString("DOC_DT", r.Cells("cDat").Value) : sx_PutString("VENC_DT", r.Cells("cVen").Value)
            ' Grid amounts are stored as formatted text such as "1,234.50", so dxNum turns them
            ' back into numbers.
            sx_PutDouble("DIAS", r.Cells("nDias").Value) : sx_PutDouble("VALOR", dxNum(r.Cells("nVal").Value))
            sx_PutDouble("RECEBIDO", dxNum(r.Cells("nRec").Value)) : sx_PutDouble("SALDO", dxNum(r.Cells("nSal").Value))
            sx_Commit()
        Next
        sx_Close()
        rcReport("CR_PCF593.rpt", "Payment Request - " & Trim(mCliName))
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
