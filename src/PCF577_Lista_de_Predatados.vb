Imports Apollo.ApolloAPI

''' <summary>
''' List of post-dated cheques: the payments of type P (PCFREC) whose deposit date R_VENC_DT is in
''' the period, of one client or all, in T0000577 printed by CR_PCF577.rpt by deposit date.
''' </summary>
Public Class PCF577_Lista_de_Predatados
    Inherits PCF500_Lista_Recebimentos

    ''' <summary>
    ''' TableName and ReportFile point the base list at this report's work table and report file.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String
        Get
            Return "T0000577"
        End Get
    End Property

    Protected Overrides ReadOnly Property ReportFile As String
        Get
            Return "CR_PCF577.rpt"
        End Get
    End Property

    Protected Overrides Sub xPrepara()
        Me.Text = "Post-dated Cheques"
        chkOpt.Text = "Include returned cheques"
        chkOpt.Visible = True
        ' The period defaults to today through three months ahead.
        dtpFrom.Value = Today
        dtpTo.Value = Today.AddMonths(3)
        lblInfo.Text = "Post-dated cheques received, by the date they can be deposited."
    End Sub

    Protected Overrides Function xExtrai(ByVal w_file As String) As Integer
        xCreateTable(w_file, "RECNUM,C,8,0;CLIENT,C,8,0;NAME,C,35,0;DATA,D,8,0;VENC_DT,D,8,0;DOCUM,C,8,0;BANK,C,6,0;DESCR,C,60,0;" &
                     "VALOR,N,14,2;SIT,C,10,0")
        Dim aT = sx_Use(w_file, "T0000577", OPEN_EXCLUSIVE, SDEFOX)
        Dim mCli As String = Client(), n As Integer = 0
        Dim aR = XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC6"))
        ' Seek P lands on the first type P payment in PCFREC6, and the loop ends at the first
        ' record of another type.
        sx_Seek("P")
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_TYPE") = "P"
            Dim mRet As Boolean = sx_GetString("R_STATUS") = "D"
            ' The period filters the deposit date R_VENC_DT, not the date the cheque was received.
            ' Returned cheques pass only when chkOpt is checked.
            If InPeriod(sx_GetString("R_VENC_DT")) AndAlso (mCli = "" OrElse Trim(sx_GetString("R_CLIENT")) = mCli) AndAlso (chkOpt.Checked OrElse Not mRet) Then
                Dim mName As String = Trim(sx_GetString("R_NAME"))
                ' A blank R_NAME falls back to the client's name, and PCFREC is selected again
                ' before more fields are read.
                If mName = "" Then mName = rcClientName(sx_GetString("R_CLIENT")) & "" : sx_Select(aR)
                Dim d As Date = xx_GetDateString("R_VENC_DT")
                ' SIT is Returned when the cheque was returned. Otherwise it comes from the date
                ' alone: a deposit date before today gives Deposited, and today or later gives To
                ' deposit.
                Row(aT, "RECNUM", sx_GetString("R_RECNUM"), "CLIENT", sx_GetString("R_CLIENT"), "NAME", mName,
                    "DATA", CDate(xx_GetDateString("R_ENTRY_DT")), "VENC_DT", d, "DOCUM", sx_GetString("R_DOCUM"), "BANK", sx_GetString("R_BANK"),
                    "DESCR", Trim(sx_GetString("R_DESCR")), "VALOR", sx_GetDouble("R_VALUE"),
                    "SIT", IIf(mRet, "Returned", IIf(d < Today, "Deposited", "To deposit")))
                n += 1
            End If
            sx_Skip(1)
        Loop
        Return n
    End Function

End Class
