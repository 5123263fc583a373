Imports Apollo.ApolloAPI

''' <summary>
''' Totals of collections: the payments received (PCFREC) of a period, of one client or all, summed
''' by month, day or client and by type (count, value, discount), in T0000575 printed by
''' CR_PCF575.rpt. Returned payments (R_STATUS "D") are left out unless asked for.
''' </summary>
Public Class PCF575_Print_Total_de_Cobranças
    Inherits PCF500_Lista_Recebimentos

    Protected Overrides ReadOnly Property TableName As String
        Get
            Return "T0000575"
        End Get
    End Property

    Protected Overrides ReadOnly Property ReportFile As String
        Get
            Return "CR_PCF575.rpt"
        End Get
    End Property

    Protected Overrides Sub xPrepara()
        Me.Text = "Totals of Collections"
        lblType.Text = "Totals by"
        cboType.Items.AddRange(New Object() {"M - Month", "D - Day", "C - Client"})
        chkOpt.Text = "Include returned payments"
        chkOpt.Visible = True
        dtpFrom.Value = New Date(Today.Year, 1, 1)
        lblInfo.Text = "Payments received between the dates, totalled by type."
    End Sub

    Protected Overrides Function xExtrai(ByVal w_file As String) As Integer
        ' Key: period + type; value: count, value, discount.
        Dim mTot As New SortedDictionary(Of String, Double())
        ' Any choice other than D (day) or C (client) totals by month, including M.
        Dim mCli As String = Client(), mBy As String = pcCode(cboType.Text)
        XUSE(fPCFREC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFREC5"))
        ' Soft seek starts at the first receipt on or after the start date, and the loop's DTOS
        ' string test stops after the end date.
        sx_SetSoftSeek(True) : sx_Seek(DTOS(dtpFrom.Value.Date)) : sx_SetSoftSeek(False)
        Do While sx_Eof() = 0 AndAlso sx_GetString("R_ENTRY_DT") <= DTOS(dtpTo.Value.Date)
            ' Provisional receipts (type +) are always left out here. Returned payments are left
            ' out unless chkOpt is checked.
            If (mCli = "" OrElse Trim(sx_GetString("R_CLIENT")) = mCli) AndAlso (chkOpt.Checked OrElse sx_GetString("R_STATUS") <> "D") AndAlso sx_GetString("R_TYPE") <> "+" Then
                Dim d As Date = xx_GetDateString("R_ENTRY_DT"), p As String
                Select Case mBy
                    Case "D" : p = Format(d, "yyyy/MM/dd")
                    ' The client code is padded to 8 characters before the name, so client groups
                    ' sort by code.
                    Case "C" : p = Strings.Left(sx_GetString("R_CLIENT") & Space(8), 8) & " " & Trim(sx_GetString("R_NAME"))
                    Case Else : p = Format(d, "yyyy/MM")
                End Select
                Dim k As String = Strings.Left(p & Space(50), 50) & sx_GetString("R_TYPE")
                ' A new key starts with count 0, value 0 and discount 0.
                If Not mTot.ContainsKey(k) Then mTot(k) = New Double() {0, 0, 0}
                mTot(k)(0) += 1 : mTot(k)(1) += sx_GetDouble("R_VALUE") : mTot(k)(2) += sx_GetDouble("R_DESC")
            End If
            sx_Skip(1)
        Loop
        ' PCFREC is closed before the work table is created, and the totals exist only in mTot
        ' until they are written.
        sx_Close()
        xCreateTable(w_file, "PERIODO,C,50,0;TIPO,C,1,0;TIPONM,C,20,0;QTD,N,6,0;VALOR,N,14,2;DESCONTO,N,14,2;TOTAL,N,14,2")
        Dim aT = sx_Use(w_file, "T0000575", OPEN_EXCLUSIVE, SDEFOX)
        For Each kv In mTot
            Dim t As String = Mid(kv.Key, 51, 1)
            Row(aT, "PERIODO", Trim(Strings.Left(kv.Key, 50)), "TIPO", t, "TIPONM", rcTypeName(t), "QTD", kv.Value(0), "VALOR", kv.Value(1),
                "DESCONTO", kv.Value(2), "TOTAL", kv.Value(1) + kv.Value(2))
        Next
        ' This returns the number of grouped rows, not the number of payments counted.
        Return mTot.Count
    End Function

End Class
