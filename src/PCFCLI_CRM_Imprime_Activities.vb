' Builds and prints a filtered list of marketing activities. On load the form fills the client,
' salesperson and activity-type pickers from shared tables and sets default date ranges and status
' boxes. Print rebuilds a temporary table with xCriaTempFile, then fills it with xExtraiDados,
' which walks the activity table, applies every on-screen filter, looks up each kept activity's
' client and appends a row. It then sets module-level report values and opens CRPrint. sMapType
' presets the same filter controls for standard reports, so it must run before Print to have any
' effect.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFCLI_CRM_Imprime_Activities

    ''' <summary>
    ''' Base path of the temporary report table, without extension; Print sets it and both the
    ''' create and extract steps use it.
    ''' </summary>
    Private w_file As String

    '////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub PCFMAP_CLI_Activities_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//
        '// Load combo contents
        '//
        sClient.Items.Clear()
        ' Each client item is the code followed directly by the name, so the selection filter
        ' later reads the code back as the first 8 characters of the combo text.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sClient.Items.Add(sx_GetString("C_CLIENT") & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop
        sx_Close()
        sClient.MaxDropDownItems = 50
        sClient.DropDownListWidth = 400
        '
        ' Procura vendedor
        '
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        ' MaxVisible is set to the record count so every salesperson row is visible without
        ' scrolling.
        Dim w_reccount As Object = sx_RecCount()
        sVend.MaxVisible = w_reccount
        sx_GoTop()
        Dim i As Object = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(i, 0) = sx_GetString("A_CODE")
            sVend.ItemText(i, 1) = sx_GetString("A_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        Dim w_len As Object = 8
        sx_GoTop()
        ' The seek lands on the first row whose T_TABELA is "K" in PCFTAB1 order, and the loop
        ' stops at the first row with another table code, so only activity types are loaded.
        sx_Seek("K")
        i = 0
        Me.sTypeAct.Clear()
        Do While sx_GetString("T_TABELA") = "K" And sx_Eof() = 0
            Me.sTypeAct.AddRow()
            Me.sTypeAct.ItemText(i, 0) = sx_GetString("T_CODE")
            Me.sTypeAct.ItemText(i, 1) = sx_GetString("T_DESCR")
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()
        '
        ' Initialize date values
        '
        sFrom.Text = DateSerial(Today.Year, Today.Month, 1)
        sTo.Text = Today
        sFromFollow.Text = DateSerial(Today.Year, Today.Month, 1)
        sToFollow.Text = DateAdd(DateInterval.Month, 1, Today)
        sMapName.Text = "List of Activities"
        '
        mMsg = "Este mapa imprime uma lista de Activities de Marketing (Contacts, telefonemas, emails, etc.) que foram registadas no sistema." & Chr(13) & Chr(10) & Chr(13) & Chr(10)
        mMsg = mMsg & "O operador pode seleccionar apenas um cliente (todos os clientes se não seleccionar nenhum), Activities entre duas datas, Activities de um determinado tipo e Activities numa determinada situação." & Chr(13) & Chr(10) & Chr(13) & Chr(10)
        mMsg = mMsg & "O sistema permite seleccionar alguns mapas standard mas o operador é livre de escolher o critério de seleccção que pretende."
        Me.Label4.Text = mMsg
        ' All five status boxes start checked, so no status is excluded until the user or a preset
        ' clears one.
        sA.Checked = True
        sB.Checked = True
        sC.Checked = True
        sD.Checked = True
        sX.Checked = True


    End Sub
    ''' <summary>
    ''' Closes the form without building the report.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '/////////////////////////////////////////////////////////////////////////////////////////////
        Me.Dispose()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        '/////////////////////////////////////////////////////////////////////////////////////////////
        Me.Cursor = Cursors.WaitCursor
        '
        ' Criação do ficheiro temporário
        '
        w_file = mTempFolder & "T0000ACT"
        xCriaTempFile(w_file)      '// Criação do ficheiro temporário
        '
        ' Extracao dos dados
        '
        xExtraiDados()

        mReport = mPath8 & "CR_PCFACT.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "Number"
        mFunction = ""
        ' Title is the map name plus the two activity dates as typed, joined with "entre" and
        ' "and".
        mRepName = Trim(sMapName.Text) & " entre " & sFrom.Text & " and " & sTo.Text
        Me.Cursor = Cursors.Default
        ' When the report file is absent, the method stops with a message and the form stays open.
        If (File.Exists(mReport)) = False Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical, Nothing)
            Exit Sub
        End If
        ' The module-level report values above are all set before the CRPrint dialog is shown; the
        ' form is disposed once that dialog closes.
        Dim objRep As New CRPrint
        objRep.ShowDialog()
        Me.Dispose()
    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////////////
    Function xCriaTempFile(ByRef w_file As String)
        '///////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim i As Integer
        Dim w_reccount As Object
        ' Both the table and its .CDX companion are removed first; File.Delete raises no error
        ' when a file does not exist, so a first run also works.
        File.Delete(w_file & ".DBF")          '// Apaga ficheiro temporário
        File.Delete((w_file & ".CDX"))  '// Apaga ficheiro temporário
        ' 19 equals the number of sx_CreateField calls that follow.
        i = 19
        w_reccount = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, i)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("TIPO_ACT", "C", 3, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("INICIO", "C", 5, 0)
        sx_CreateField("FIM", "C", 5, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("ENTRY_DT", "D", 8, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("CONTACT", "C", 40, 0)
        sx_CreateField("TELEFONE", "C", 20, 0)
        sx_CreateField("EMAIL", "C", 50, 0)
        sx_CreateField("ASSUNTO", "C", 254, 0)
        sx_CreateField("FOLLOW", "D", 8, 0)
        sx_CreateField("STATUS", "C", 8, 0)
        sx_CreateField("STAT_DT", "D", 8, 0)
        sx_CreateField("CAMPANHA", "C", 8, 0)
        sx_CreateField("CAMP_NM", "C", 40, 0)
        sx_CreateField("OPER", "C", 4, 0)
        ' The field layout only takes effect at sx_CreateExec, and the table is closed straight
        ' away so xExtraiDados can reopen it exclusively.
        w_reccount = sx_CreateExec()
        sx_Close()
    End Function
    '///////////////////////////////////////////////////////////////////////////////////////////////////////
    Function xExtraiDados()
        '///////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim w_fileTmp As Object
        Dim w_cliente As Object, w_nome As Object, w_vend As Object
        Dim w_territ As Object
        Dim w_tipoact As Object, w_numero As Object, w_data As Object, w_inicio As Object, w_fim As Object
        Dim w_contact As Object, w_telef As Object, w_email As Object, w_assunto As Object
        Dim w_followdt As Object, w_status As Object, w_camp As Object
        Dim w_select As Object
        '
        ' Format Selection dates
        '
        Dim w_date1 As String
        Dim w_date2 As String
        ' These yyyyMMdd strings are computed but the date tests below compare against the control
        ' text directly.
        w_date1 = Format(sFrom.Text, "yyyyMMdd")
        w_date2 = Format(sTo.Text, "yyyyMMdd")

        '
        ' Open Original and Temporary files
        '
        Dim w_file1 As Object
        w_file1 = XUSE(fPCFMKT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMKT1"))

        Dim w_file2 As Object
        ' The client table is opened here so each selected activity can be matched by seek without
        ' reopening it in the loop.
        w_file2 = XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        '
        ' Open Temporary Report File
        '
        w_fileTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '
        ' Open Original file
        '
        sx_Select(w_file1)
        sx_GoTop()
        Dim w_reccount As Object = 0
        Me.UltraProgressBar1.Visible = True
        ' The bar holds 250 steps and moves one step every 50 records.
        Me.UltraProgressBar1.Maximum = 0
        Me.UltraProgressBar1.Maximum = 250
        Dim w_pos As Object
        '
        ' Create Selection Expression
        '
        Do While sx_Eof() = 0
            w_reccount = w_reccount + 1
            ' Example: record 12500 gives position 250, which reaches the maximum, so the counter
            ' drops to 50 and the bar restarts at 0; record 12550 then shows position 1.
            If w_reccount Mod 50 = 0 Then
                w_pos = CInt(w_reccount / 50)
                If w_pos >= Me.UltraProgressBar1.Maximum Then
                    w_reccount = 50
                    w_pos = 0
                End If
                Me.UltraProgressBar1.Value = w_pos
                Me.UltraProgressBar1.Refresh()
            End If

            ' mCliCode, mVend and mStatus are module-level values overwritten for each record, so
            ' they hold the last record read when the loop ends.
            mCliCode = sx_GetString("K_CLIENT")
            w_tipoact = sx_GetString("K_TYPE_ACT")
            w_numero = sx_GetString("K_NUMBER")
            ' A date whose first character is a space counts as empty and becomes 1/1/1900,
            ' earlier than any From date a preset sets, so it passes only when From is also
            ' 1/1/1900.
            If Mid(sx_GetString("K_DATE"), 1, 1) = Space(1) Then
                w_data = #1/1/1900#
            Else
                w_data = xx_GetDateString("K_DATE")
            End If
            w_inicio = sx_GetString("K_INICIO")
            w_fim = sx_GetString("K_FIM")
            w_nome = sx_GetString("K_NAME")
            mVend = sx_GetString("K_VEND")
            w_contact = sx_GetString("K_CONTACT")
            w_telef = sx_GetString("K_PHONE")
            w_email = sx_GetString("K_EMAIL")
            w_assunto = sx_GetString("K_ASSUNTO1")
            w_select = sx_GetString("K_FLUP_IND")
            w_followdt = xx_GetDateString("K_FOLLOW")
            mStatus = sx_GetString("K_STATUS")
            w_camp = sx_GetString("K_Campaign")
            Dim w_camp_nm = sx_GetString("K_CAMP_NM")
            Dim w_oper = sx_GetString("K_OPER")
            '
            '   SELECCÂO
            '
            Dim w_ok As Object
            ' Every filter below can only clear w_ok; an empty client, type, salesperson or
            ' campaign field means no restriction on that field.
            w_ok = True
            If Len(Trim(sClient.Text)) > 0 Then
                If Mid(sClient.Text, 1, 8) <> mCliCode Then
                    w_ok = False
                End If
            End If
            If Len(Trim(sTypeAct.EditText)) > 0 Then
                If Mid(sTypeAct.EditText, 1, 3) <> w_tipoact Then
                    w_ok = False
                End If
            End If
            If Len(Trim(sVend.EditText)) > 0 Then
                If Mid(sVend.EditText, 1, 3) <> mVend Then
                    w_ok = False
                End If
            End If
            If Len(Trim(sCampaign.EditText)) > 0 Then
                If Mid(sCampaign.EditText, 1, 8) <> w_camp Then
                    w_ok = False
                End If
            End If
            ' Each unchecked status box removes activities with that one-letter status; statuses
            ' other than A, B, C, D and X are never excluded.
            If sA.Checked = False Then
                If mStatus = "A" Then
                    w_ok = False
                End If
            End If
            If sB.Checked = False Then
                If mStatus = "B" Then
                    w_ok = False
                End If
            End If
            If sC.Checked = False Then
                If mStatus = "C" Then
                    w_ok = False
                End If
            End If
            If sD.Checked = False Then
                If mStatus = "D" Then
                    w_ok = False
                End If
            End If
            If sX.Checked = False Then
                If mStatus = "X" Then
                    w_ok = False
                End If
            End If

            ' Both activity date bounds are inclusive: a date equal to From or To is kept.
            If w_data < sFrom.Text Or w_data > sTo.Text Then
                w_ok = False
            End If
            ' The follow-up range only applies to activities whose K_FLUP_IND is "S"; others pass
            ' whatever their follow-up date.
            If w_select = "S" And (w_followdt < sFromFollow.Text Or w_followdt > sToFollow.Text) Then
                w_ok = False
            End If

            If w_ok = True Then
                '
                ' LÊ CLIENTE NO PCFCLI
                '
                sx_Select(w_file2)
                ' The seek uses the PCFCLI1 order set when the table was opened; when the client
                ' is found, its phone and lower-cased C_PHONE3 replace the activity's own phone
                ' and email in the output row.
                sx_Seek(mCliCode)
                If sx_Eof() = 0 Then
                    mCliName = sx_GetString("C_NAME")
                    Dim w_sin = sx_GetString("C_SIN")
                    Dim w_addr_1 As Object = sx_GetString("C_ADDR_1")
                    Dim w_addr_2 As Object = sx_GetString("C_ADDR_2")
                    Dim w_city As Object = sx_GetString("C_CITY")
                    Dim w_postal As Object = sx_GetString("C_POSTAL")
                    Dim w_ptl_nm As Object = sx_GetString("C_PTL_NM")
                    Dim w_country As Object = sx_GetString("C_COUNTRY")
                    w_telef = sx_GetString("C_PHONE1")
                    Dim w_fax = sx_GetString("C_PHONE2")
                    w_email = sx_GetString("C_PHONE3").ToLower()
                    Dim w_mobile = sx_GetString("C_PHONE4")
                Else
                    ' An unknown client keeps the activity's own phone and email and gets an empty
                    ' name.
                    mCliName = ""
                End If
                ' The activity table is made current again before xGetNotes is called with prefix
                ' "K" and the activity number, after mNotesText is cleared.
                sx_Select(w_file1)
                '
                mNotesText = ""
                xGetNotes("K", w_numero)

                ' Each kept activity appends one blank row to the temporary table, which is then
                ' filled field by field; ENTRY_DT and STAT_DT are never written.
                sx_Select(w_fileTmp)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mCliCode)
                sx_PutString("TIPO_ACT", w_tipoact)
                sx_PutString("NUMERO", w_numero)
                sx_PutDateString("DATA", w_data)
                sx_PutString("INICIO", w_inicio)
                sx_PutString("FIM", w_fim)
                sx_PutString("NOME", w_nome)
                sx_PutString("VEND", mVend)
                sx_PutString("CONTACT", w_contact)
                sx_PutString("TELEFONE", w_telef)
                sx_PutString("EMAIL", w_email)
                sx_PutString("ASSUNTO", w_assunto)
                sx_PutDateString("FOLLOW", w_followdt)
                sx_PutString("STATUS", mStatus)
                sx_PutString("CAMPANHA", w_camp)
                sx_PutString("CAMP_NM", w_camp_nm)
                sx_PutString("OPER", w_oper)
            End If
            ' The activity area must be reselected whether or not a row was written, since sx_Skip
            ' moves the current area; otherwise the loop would step through the temporary or
            ' client table instead.
            sx_Select(w_file1)
            sx_Skip(1)
        Loop
        ' Closing all areas releases the exclusive temporary table so the report can read it.
        sx_CloseAll()
        Me.UltraProgressBar1.Value = Me.UltraProgressBar1.Maximum
        Me.UltraProgressBar1.Refresh()


    End Function

    Private Sub sMapType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        '////////////////////////////////////////////////////////////////////////////////////////////////////////
        If Me.sMapType.CheckedIndex = 0 Then 'Activities Pending today
            sFrom.Text = DateSerial(1900, 1, 1)
            sTo.Text = Today
            sFromFollow.Text = Today
            sToFollow.Text = Today
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            sMapName.Text = Me.sMapType.Items(0).DisplayText
        ElseIf Me.sMapType.CheckedIndex = 1 Then 'Activities pending this week
            sFrom.Text = DateSerial(1900, 1, 1)
            sTo.Text = Today
            Dim w_date As Date
            ' DatePart with Monday as first day gives 1 for Monday through 7 for Sunday, so
            ' subtracting one less than that returns this week's Monday; for a Wednesday, 3 gives
            ' a shift of -2 days. The result keeps the current time of day.
            w_date = DateAdd(DateInterval.Day, 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1), Now)
            sFromFollow.Text = w_date
            ' Follow-up window runs Monday to Sunday of the current week.
            sToFollow.Text = DateAdd(DateInterval.Day, 6, w_date)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            sMapName.Text = Me.sMapType.Items(1).DisplayText
        ElseIf Me.sMapType.CheckedIndex = 2 Then 'Activities pending next week
            sFrom.Text = DateSerial(1900, 1, 1)
            sTo.Text = Today
            Dim w_date As Date
            w_date = DateAdd(DateInterval.Day, 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1), Now)
            ' Next week is Monday plus 7 through Monday plus 13.
            sFromFollow.Text = DateAdd(DateInterval.Day, 7, w_date)
            sToFollow.Text = DateAdd(DateInterval.Day, 13, w_date)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = False
            sD.Checked = False
            sX.Checked = False
            sMapName.Text = Me.sMapType.Items(2).DisplayText
        ElseIf Me.sMapType.CheckedIndex = 3 Then 'Activities done 
            ' Activities dated today, any follow-up date between 1900 and 2099, every status box
            ' except A.
            sFrom.Text = Today
            sTo.Text = Today
            sFromFollow.Text = DateSerial(1900, 1, 1)
            sToFollow.Text = DateSerial(2099, 12, 31)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = True
            sD.Checked = True
            sX.Checked = True
            sMapName.Text = Me.sMapType.Items(3).DisplayText
        ElseIf Me.sMapType.CheckedIndex = 4 Then 'Activities done 
            Dim w_date As Date
            w_date = DateAdd(DateInterval.Day, 1 - DatePart(DateInterval.Weekday, Now, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1), Now)
            ' Same status and follow-up settings as the previous preset, but activity dates span
            ' the current Monday to Sunday.
            sFrom.Text = w_date
            sTo.Text = DateAdd(DateInterval.Day, 6, w_date)
            sFromFollow.Text = DateSerial(1900, 1, 1)
            sToFollow.Text = DateSerial(2099, 12, 31)
            sA.Checked = False
            sB.Checked = True
            sC.Checked = True
            sD.Checked = True
            sX.Checked = True
            sMapName.Text = Me.sMapType.Items(4).DisplayText
        End If

    End Sub
End Class
