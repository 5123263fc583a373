Imports Apollo.ApolloAPI

''' <summary>
''' List of collections: the payments received (PCFREC) of a period, of one client or all, of one
''' type or all, in T0000572 printed by CR_PCF572.rpt (by date, totals of value and discount).
''' Returned payments (R_STATUS "D", PCF582) are left out unless asked for.
''' </summary>
Public Class PCF572_Lista_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    Protected Overrides Sub xPrepara()
        Me.Text = "List of Collections"
        cboType.Items.AddRange(New Object() {"All", "R - Cheque / cash", "P - Post-dated cheque", "L - Bill of exchange", "C - Credit note", "+ - Provisional receipt"})
        chkOpt.Text = "Include returned payments"
        chkOpt.Visible = True
        lblInfo.Text = "Payments received between the dates (date of receipt)."
    End Sub

    Protected Overrides Function xExtrai(ByVal w_file As String) As Integer
        ' The work table is created again on each extraction, and TOTAL is VALOR plus DESCONTO for
        ' the row.
        xCreateTable(w_file, "TIPO,C,1,0;TIPONM,C,20,0;RECNUM,C,8,0;CLIENT,C,8,0;NAME,C,35,0;DATA,D,8,0;VENC_DT,D,8,0;DOCUM,C,8,0;" &
                     "BANK,C,6,0;MODO,C,3,0;VALOR,N,14,2;DESCONTO,N,14,2;TOTAL,N,14,2;SIT,C,10,0;REF,C,60,0")
        Dim aT = sx_Use(w_file, "T0000572", OPEN_EXCLUSIVE, SDEFOX)
        Dim mCli As String = Client(), mTp As String = Choice(), n As Integer = 0
        Dim aR = XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC5"))
        ' Soft seek lands on the first receipt dated on or after the start date even when none has
        ' that exact date. It is switched off at once so that later exact seeks behave normally.
        sx_SetSoftSeek(True) : sx_Seek(DTOS(dtpFrom.Value.Date)) : sx_SetSoftSeek(False)
        ' PCFREC5 is walked in entry-date order, and DTOS strings (yyyyMMdd) compare in the same
        ' order as dates, so the loop stops at the first receipt after the end date.
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_ENTRY_DT") <= DTOS(dtpTo.Value.Date)
            Dim mRet As Boolean = sx_GetString("R_STATUS") = "D"
            ' An empty client or type means no filter on that field. Returned payments pass only
            ' when chkOpt is checked, and are then marked Returned in SIT.
            If (mCli = "" OrElse Trim(sx_GetString("R_CLIENT")) = mCli) AndAlso (mTp = "" OrElse sx_GetString("R_TYPE") = mTp) AndAlso (chkOpt.Checked OrElse Not mRet) Then
                Dim v As Double = sx_GetDouble("R_VALUE"), d As Double = sx_GetDouble("R_DESC"), mName As String = Trim(sx_GetString("R_NAME"))
                ' When the payment has no name, the client's name is looked up. PCFREC is then
                ' selected again so the R_ fields read next still come from it.
                If mName = "" Then mName = rcClientName(sx_GetString("R_CLIENT")) : sx_Select(aR)
                Row(aT, "TIPO", sx_GetString("R_TYPE"), "TIPONM", rcTypeName(sx_GetString("R_TYPE")), "RECNUM", sx_GetString("R_RECNUM"),
                    "CLIENT", sx_GetString("R_CLIENT"), "NAME", mName & "", "DATA", CDate(xx_GetDateString("R_ENTRY_DT")),
                    "VENC_DT", CDate(xx_GetDateString("R_VENC_DT")), "DOCUM", sx_GetString("R_DOCUM"), "BANK", sx_GetString("R_BANK"),
                    "MODO", sx_GetString("R_MODO"), "VALOR", v, "DESCONTO", d, "TOTAL", v + d, "SIT", IIf(mRet, "Returned", ""), "REF", Trim(sx_GetString("R_REF")))
                n += 1
            End If
            sx_Skip(1)
        Loop
        ' The number of rows written is returned.
        Return n
    End Function

End Class
