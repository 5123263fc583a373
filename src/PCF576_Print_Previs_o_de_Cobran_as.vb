Imports Apollo.ApolloAPI

''' <summary>
''' Forecast of collections: what is still to come in, by month or week of its due date, in
''' T0000576 printed by CR_PCF576.rpt. Open documents (PCFFCT status B: invoices, debit notes, credit
''' notes negative) at their balance and due date (F_PREV_DT, or invoice date + F_DAYS_PP), post-dated
''' cheques (PCFREC type P, not returned) at their deposit date and bills (PCFLCL status A to D) at
''' their due date. Documents already due before the period come first as "Overdue" when asked for.
''' </summary>
Public Class PCF576_Print_Previsão_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    Protected Overrides ReadOnly Property TableName As String
        Get
            Return "T0000576"
        End Get
    End Property

    Protected Overrides ReadOnly Property ReportFile As String
        Get
            Return "CR_PCF576.rpt"
        End Get
    End Property

    Protected Overrides Sub xPrepara()
        Me.Text = "Forecast of Collections"
        lblType.Text = "Periods"
        cboType.Items.AddRange(New Object() {"M - Months", "W - Weeks"})
        chkOpt.Text = "Include documents overdue before the start date"
        chkOpt.Visible = True
        chkOpt.Checked = True
        dtpFrom.Value = Today
        dtpTo.Value = Today.AddMonths(3)
        lblInfo.Text = "Open documents, post-dated cheques and bills by the date they are due."
    End Sub

    Private Function Periodo(ByVal d As Date) As String
        If d < dtpFrom.Value.Date Then Return "0000 Overdue"
        If pcCode(cboType.Text) = "W" Then Return Format(d.AddDays(-((d.DayOfWeek + 6) Mod 7)), "yyyy/MM/dd") & " week"
        Return Format(d, "yyyy/MM")
    End Function

    Private Function Quer(ByVal d As Date, ByVal mCod As String) As Boolean
        If d > dtpTo.Value.Date Then Return False
        If d < dtpFrom.Value.Date AndAlso Not chkOpt.Checked Then Return False
        Return Client() = "" OrElse Trim(mCod) = Client()
    End Function

    Protected Overrides Function xExtrai(ByVal w_file As String) As Integer
        xCreateTable(w_file, "PERIODO,C,20,0;ORIGEM,C,20,0;CLIENT,C,8,0;NAME,C,35,0;DOCUM,C,8,0;DATA,D,8,0;VENC_DT,D,8,0;VALOR,N,14,2")
        Dim aT = sx_Use(w_file, "T0000576", OPEN_EXCLUSIVE, SDEFOX)
        Dim n As Integer = 0
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCTA"))
        For Each t As String In New String() {"F", "D", "C"}
            sx_Seek("B" & t)
            Do While sx_Eof() = 0 AndAlso sx_GetString("F_STATUS") = "B" AndAlso sx_GetString("F_TYPE") = t
                Dim c As Double = sx_GetDouble("F_CAMBIO"), d As Date = rcDueDate()
                Dim v As Double = dxRound((sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")) * IIf(c > 0, c, 1) * IIf(t = "C", -1, 1), 2)
                If v <> 0 AndAlso Quer(d, sx_GetString("F_CLIENT")) Then
                    xDefineDocName(t)
                    Row(aT, "PERIODO", Periodo(d), "ORIGEM", mDocName & "", "CLIENT", sx_GetString("F_CLIENT"), "NAME", sx_GetString("F_NAME"),
                        "DOCUM", sx_GetString("F_NUMBER"), "DATA", CDate(xx_GetDateString("F_INV_DT")), "VENC_DT", d, "VALOR", v)
                    n += 1
                End If
                sx_Skip(1)
            Loop
        Next
        sx_Close()
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC6"))
        sx_Seek("P")
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_TYPE") = "P"
            Dim d As Date = xx_GetDateString("R_VENC_DT")
            ' A cheque is money to come only until its deposit date.
            If sx_GetString("R_STATUS") <> "D" AndAlso d >= Today AndAlso Quer(d, sx_GetString("R_CLIENT")) Then
                Row(aT, "PERIODO", Periodo(d), "ORIGEM", "Post-dated cheque", "CLIENT", sx_GetString("R_CLIENT"), "NAME", sx_GetString("R_NAME"),
                    "DOCUM", sx_GetString("R_DOCUM"), "DATA", CDate(xx_GetDateString("R_ENTRY_DT")), "VENC_DT", d, "VALOR", sx_GetDouble("R_VALUE"))
                n += 1
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        XUSE(fPCFLCL, "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim d As Date = xx_GetDateString("L_VENC_DT"), st As String = sx_GetString("L_STATUS")
            If Trim(st) <> "" AndAlso InStr("ABCD", st) > 0 AndAlso d >= Today AndAlso Quer(d, sx_GetString("L_CLIENT")) Then
                Row(aT, "PERIODO", Periodo(d), "ORIGEM", "Bill of exchange", "CLIENT", sx_GetString("L_CLIENT"), "NAME", "",
                    "DOCUM", sx_GetString("L_NUMBER"), "DATA", CDate(xx_GetDateString("L_ENTRY_DT")), "VENC_DT", d,
                    "VALOR", dxRound(sx_GetDouble("L_VALUE") * IIf(sx_GetDouble("L_CAMBIO") > 0, sx_GetDouble("L_CAMBIO"), 1), 2))
                n += 1
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        Return n
    End Function

End Class
