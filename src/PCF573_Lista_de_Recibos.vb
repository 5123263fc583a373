Imports Apollo.ApolloAPI

''' <summary>
''' List of receipts: the documents each receipt of a period settled (PCFRPG lines, R_DATE in the
''' period), of one client or all, in T0000573 printed by CR_PCF573.rpt grouped by receipt.
''' </summary>
Public Class PCF573_Lista_de_Recibos
    Inherits PCF500_Lista_Recebimentos

    ''' <summary>
    ''' TableName and ReportFile point the base list at this report's work table and report file.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String
        Get
            Return "T0000573"
        End Get
    End Property

    Protected Overrides ReadOnly Property ReportFile As String
        Get
            Return "CR_PCF573.rpt"
        End Get
    End Property

    Protected Overrides Sub xPrepara()
        Me.Text = "List of Receipts"
        cboType.Items.AddRange(New Object() {"All", "R - Cheque / cash", "P - Post-dated cheque", "L - Bill of exchange", "C - Credit note"})
        lblInfo.Text = "Receipts of the period with the documents each one settled."
    End Sub

    Protected Overrides Function xExtrai(ByVal w_file As String) As Integer
        ' Each settled document line gets its own row, so a receipt that settled three documents
        ' gives three rows sharing one RECNUM.
        xCreateTable(w_file, "RECNUM,C,8,0;DATA,D,8,0;CLIENT,C,8,0;NAME,C,35,0;TIPO,C,1,0;TIPONM,C,20,0;DOC_TP,C,1,0;DOCNAME,C,20,0;" &
                     "DOCUM,C,8,0;DOC_DT,D,8,0;MOEDA,C,3,0;TOTLIQ,N,14,2;AMOUNT,N,14,2")
        Dim aT = sx_Use(w_file, "T0000573", OPEN_EXCLUSIVE, SDEFOX)
        Dim mCli As String = Client(), mTp As String = Choice(), n As Integer = 0
        ' Client names are cached by the untrimmed R_CLIENT code, so each client is looked up only
        ' once per run.
        Dim mNames As New Dictionary(Of String, String)
        Dim aP = XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        ' There is no seek here: every PCFRPG record is read, and InPeriod tests R_DATE on each
        ' one.
        sx_GoTop()
        Do While sx_Eof() = 0
            Dim c As String = sx_GetString("R_CLIENT")
            If InPeriod(sx_GetString("R_DATE")) AndAlso (mCli = "" OrElse Trim(c) = mCli) AndAlso (mTp = "" OrElse sx_GetString("R_TYPE") = mTp) Then
                ' After a name lookup PCFRPG is selected again, so the fields read next come from
                ' it.
                If Not mNames.ContainsKey(c) Then mNames(c) = rcClientName(c) & "" : sx_Select(aP)
                ' This is called before Row because DOCNAME takes mDocName for this line's
                ' document type.
                xDefineDocName(sx_GetString("R_DOC_TP"))
                ' Credit note lines are negated, so a 100.00 invoice line and a 30.00 credit note
                ' line in one receipt add up to 70.00.
                Row(aT, "RECNUM", sx_GetString("R_RECNUM"), "DATA", CDate(xx_GetDateString("R_DATE")), "CLIENT", c, "NAME", mNames(c),
                    "TIPO", sx_GetString("R_TYPE"), "TIPONM", rcTypeName(sx_GetString("R_TYPE")), "DOC_TP", sx_GetString("R_DOC_TP"),
                    "DOCNAME", mDocName & "", "DOCUM", sx_GetString("R_DOCUM"), "DOC_DT", CDate(xx_GetDateString("R_DOC_DT")),
                    "MOEDA", sx_GetString("R_MOEDA_F"), "TOTLIQ", sx_GetDouble("R_TOTLIQ"),
                    "AMOUNT", IIf(sx_GetString("R_DOC_TP") = "C", -1, 1) * sx_GetDouble("R_AMOUNT"))
                n += 1
            End If
            sx_Skip(1)
        Loop
        Return n
    End Function

End Class
