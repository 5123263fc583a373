' Lists CRM activity records from the fPCFMKT table in a C1FlexGrid and lets the user filter, add,
' edit, delete and change the status of them. xShowActivities is the single reload path: it reads
' the records, narrowed by sx_Query when mFilterAct is not blank, and writes one tab-separated row
' per record, keeping the record number in the last column. Row actions take two steps: a menu or
' toolbar item stores the action name in mAction and arms the grid through mGridActive, then a
' double-click on a row carries out that action against the record number read from that row.
' Filters also take two steps: xShowClientes, xShowSalesmen or xShowCampaigns fill the sSelect
' picker and set mFilterType, and xActivaFilter turns the choice into mFilterAct. New activities
' and edits go through the PCFCLI_CRM_Activity_Tipo1 dialog, after the shared values mSubFunction,
' mActivType and mActivRec are set.
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Public Class PCFCLI_CRM_Lista_Activities

    ''' <summary>
    ''' Arms the double-click handler. Each action menu item sets it to True, and every reload in
    ''' xShowActivities sets it back to False, so after a reload a new action must be chosen before
    ''' a double-click does anything.
    ''' </summary>
    Dim mGridActive As Boolean
    ''' <summary>
    ''' Name of the pending row action, compared as an exact string in Grid1_DoubleClick. A value
    ''' with no matching branch there makes a double-click do nothing.
    ''' </summary>
    Dim mAction As String = ""
    ''' <summary>
    ''' Tells xActivaFilter which filter to build. "Cli", "Ven" and "Cam" take a code from sSelect,
    ''' and "StatA", "StatB" and "StatC" pick a fixed status; any other value leaves mFilterAct as
    ''' it was.
    ''' </summary>
    Dim mFilterType As String = ""
    ''' <summary>
    ''' Current query text passed to sx_Query, where blank means no filter. It survives reloads, so
    ''' the list stays filtered after adds, edits and deletes until miTodos or the "Limpa Filter"
    ''' tool clears it.
    ''' </summary>
    Dim mFilterAct As String = ""

    Private Sub PCFCLI_CRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The picker and its panel start hidden and are shown only while a client, salesperson or
        ' campaign list is offered.
        sSelect.Visible = False
        NicePanel1.Visible = False

        'Define Filter lenght
        sSelect.DropDownListWidth = 400

        ' One row leaves only the fixed header row; data rows are added by xShowActivities.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.ExtendLastCol = True
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.Free
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Both
        ' The focus rectangle and highlight stay off until an action item arms the grid, and
        ' Grid1_DoubleClick switches them off again.
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never

        Grid1.ShowCursor = False
        ' The row actions are reached from this context menu, whose items set mAction.
        Grid1.ContextMenuStrip = ContextMenuStrip1
        Grid1.ExtendLastCol = True

        If mSmallScreen Then
            'Ecrã pequeno
            Me.WindowState = FormWindowState.Maximized
        End If

        'Show Activities List

        Call xShowActivities()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from fPCFMKT and returns True. Each data row is a tab-separated string
    ''' with an empty first field, so grid column 0 stays blank and the fields fill the next columns
    ''' in order: client, name, campaign, number, date, type, salesperson, subject, follow-up date,
    ''' status, status date and record number. Grid1_DoubleClick depends on this order: it reads the
    ''' record number from the last column and writes the status three columns from the end.
    ''' </summary>
    Public Function xShowActivities()
        Dim mRec As String = ""
        Dim I As Integer

        'Inicia Grid
        Grid1.Rows.Count = 1
        ' Redraw stays off while rows are added, so the grid is painted once at the end.
        Grid1.Redraw = False

        'Lê Grid
        XUSE(fPCFMKT, "SHARE")
        ' Rows come out in the order of the PCFMKT1 tag, and the user can re-sort them later
        ' because AllowSorting is Free.
        sx_SetOrder(sx_TagArea("PCFMKT1"))

        ' A blank or all-space filter skips sx_Query, so every record is listed.
        If Trim(mFilterAct) <> "" Then
            sx_Query(mFilterAct)
        End If

        '28/Set/2018 - Nova Função para ir buscar Totais Gerados
        TotRec = sx_RecCount()

        sx_GoTop()
        ' Runs until sx_Eof returns nonzero. Each pass adds exactly one grid row and moves one
        ' record forward with sx_Skip(1).
        Do While sx_Eof() = 0

            ' The leading tab leaves the first grid column empty and moves every field one column
            ' to the right.
            mRec = Chr(9)

            mRec = mRec + sx_GetString("K_CLIENT") + Chr(9)
            mRec = mRec + sx_GetString("K_NAME") + Chr(9)
            mRec = mRec + sx_GetString("K_Campaign") + Chr(9)
            mRec = mRec + sx_GetString("K_NUMBER") + Chr(9)
            mRec = mRec & xx_GetDateString("K_DATE") & Chr(9)
            mRec = mRec + sx_GetString("K_TYPE_ACT") + Chr(9)
            mRec = mRec + sx_GetString("K_VEND") + Chr(9)
            mRec = mRec + sx_GetString("K_ASSUNTO1") + Chr(9)

            'Tem follow-up
            If Mid(sx_GetString("K_FOLLOW"), 1, 1) = Space(1) Then
                ' An empty value still adds its tab, so the later columns stay aligned.
                mRec = mRec + Chr(9)
            Else
                ' A follow-up date whose first character is a space counts as empty. Otherwise the
                ' date is shown only when its year is after 2009: a value in 2005 gives an empty
                ' cell, and one in 2015 is shown. CDate parses the text from xx_GetDateString and
                ' raises an error if that text is not a date the current culture can read.
                If CDate(xx_GetDateString("K_FOLLOW")).Year > 2009 Then
                    mRec = mRec & xx_GetDateString("K_FOLLOW") & Chr(9)
                Else
                    mRec = mRec + Chr(9)
                End If

            End If

            mRec = mRec + sx_GetString("K_STATUS") + Chr(9)

            'Tem status date
            If Mid(sx_GetString("K_STAT_DT"), 1, 1) = Space(1) Then
                mRec = mRec + Chr(9)
            Else
                ' Same rule as the follow-up date. A blank value, or a year of 2009 or earlier,
                ' leaves the status date cell empty.
                If CDate(xx_GetDateString("K_STAT_DT")).Year > 2009 Then
                    mRec = mRec & xx_GetDateString("K_STAT_DT") & Chr(9)
                Else
                    mRec = mRec + Chr(9)
                End If

            End If

            ' The record number goes last, with no trailing tab. Grid1_DoubleClick reads it back
            ' and passes it to sx_Go.
            mRec = mRec & sx_RecNo()

            'Grava Grid
            Grid1.AddItem(mRec)

            sx_Skip(1)
        Loop

        sx_CloseAll()

        Grid1.Redraw = True
        ' Disarms the grid after every reload, including the reloads that follow Modify and
        ' Delete. So each Modify or Delete choice acts on one row only.
        mGridActive = False

        Return True
    End Function


    ''' <summary>
    ''' Carries out the action named in mAction on the double-clicked row. It needs mGridActive to
    ''' be True and a row at or below Grid1.Rows.Fixed, so a double-click on the header does
    ''' nothing. Modify and Delete reload the whole grid, which disarms it. The status actions only
    ''' rewrite the status cell, so the grid stays armed and further double-clicks change more rows
    ''' with the same status.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        Dim Row As Integer
        Dim mAsentName As Object

        If mGridActive And Grid1.Row >= Grid1.Rows.Fixed Then

            ' Record number from the last column. It is kept in the shared mActivRec, used by
            ' sx_Go below and set before the activity dialog opens.
            mActivRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            ' The visual cues are switched off right away, even for the status actions that leave
            ' the grid armed.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            If mAction = "Modify" Then
                ' Modify uses "M" where the add paths use "A". The dialog is created with no
                ' constructor arguments, so this form passes the mode and record only through
                ' these shared values.
                mSubFunction = "M"

                Dim PCFCLI_CRM_Activ_Act As New PCFCLI_CRM_Activity_Tipo1
                PCFCLI_CRM_Activ_Act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            ElseIf mAction = "Delete" Then

                If MsgBox("Apaga esta Activity?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes Then

                    ' The activity file is opened read-write and positioned by record number
                    ' before any field is read.
                    Call XUSE(fPCFMKT, "RW")

                    ' K_NUMBER must be read while positioned here, before sx_Delete. It is the
                    ' link to the memo record removed afterward.
                    sx_Go(mActivRec)

                    'Apaga Dados Memo
                    Dim mAsentMemo As Object

                    'Get PrimaryKey
                    mAsentName = sx_GetString("K_NUMBER")

                    '********************************************
                    '02/Oct/2018 - bUG - lOCK Tem que estar antes de eliminar Record
                    '********************************************

                    sx_Rlock(sx_RecNo())

                    'Eliminar

                    sx_Delete()

                    sx_Close()

                    ' A memo record is found by "K" followed by the activity number: for a number
                    ' N the seek key is "K" & N. At most the one record the seek lands on is
                    ' deleted, and sx_Pack runs only when a match was found.
                    XUSE(fPCFMEM, "EXCLUSIVE")
                    sx_SetOrder(sx_TagArea("PCFMEM1"))
                    sx_Seek("K" + mAsentName)
                    ' An sx_Eof of zero after the seek is taken as a match.
                    If sx_Eof() = 0 Then
                        sx_Delete()
                        sx_Pack()
                    End If

                    sx_Close()

                    'Atualiza Lista 

                    Call xShowActivities()

                End If

            ElseIf mAction = "Open" Then

                ' Every status branch makes the same write under a record lock: the status code,
                ' today's date in K_STAT_DT and mOper in K_OPER. The codes are Open A, Pendente B,
                ' Completo C, Adiado D and Cancelado X.
                XUSE(fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "A")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()
                ' Only the status cell is updated in place, at Cols.Count - 3 given the row layout
                ' from xShowActivities. The status date cell keeps its old text until the next
                ' reload.
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "A")
                Grid1.Refresh()

            ElseIf mAction = "Pendente" Then
                XUSE(fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "B")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "B")
                Grid1.Refresh()

            ElseIf mAction = "Completo" Then
                XUSE(fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "C")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "C")
                Grid1.Refresh()

            ElseIf mAction = "Adiado" Then
                XUSE(fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "D")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "D")
                Grid1.Refresh()

            ElseIf mAction = "Cancelado" Then
                XUSE(fPCFMKT, "RW")
                sx_Go(mActivRec)
                sx_Rlock(sx_RecNo())
                sx_PutString("K_STATUS", "X")
                sx_PutDateString("K_STAT_DT", Today)
                sx_PutString("K_OPER", mOper)
                sx_Close()
                'Refresh
                Grid1.SetData(Grid1.Row, Grid1.Cols.Count - 3, "X")
                Grid1.Refresh()

            ElseIf mAction = "Print One" Then
                ' Print One only shows a message; no record is read.
                MsgBox("Print Details da Activity seleccionada")

            End If
        End If

    End Sub

    Private Sub miPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintList.Click
        Dim PCFCLI_CRM_PrintList_Act As New PCFCLI_CRM_Imprime_Activities
        PCFCLI_CRM_PrintList_Act.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads once the modal campaigns dialog closes.
    ''' </summary>
    Private Sub miCampaigns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCampaigns.Click
        Dim PCFCLI_CRM_Campaigns_Act As New PCFCLI_CRM_Lista_Campaigns
        PCFCLI_CRM_Campaigns_Act.ShowDialog()
        xShowActivities()
    End Sub

    ''' <summary>
    ''' Arms the grid for Modify. The green focus colour and solid focus rectangle mark the current
    ''' row until a double-click resets them.
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Modify"
        mGridActive = True
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Same arming pattern as miModify_Click. The confirmation prompt appears only at double-click
    ''' time.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Delete"
        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miPrintOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintOne.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Print One"
        mGridActive = True
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Empties the activity file with sx_Zap, then removes the memo records reached by seeking "K".
    ''' Both files are opened EXCLUSIVE, and nothing happens unless the user answers Yes. The memo
    ''' loop seeks "K" again after each delete and keeps deleting until sx_Eof is nonzero. sx_Pack
    ''' runs once, after the loop.
    ''' </summary>
    Private Sub miDelTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelTodos.Click
        Dim Resposta As Object
        Dim mRec As Double

        Resposta = MsgBox("Are you sure?", MsgBoxStyle.YesNo)

        If Resposta = MsgBoxResult.Yes Then

            Call XUSE(fPCFMKT, "EXCLUSIVE")
            sx_Zap()
            sx_Close()

            'Apaga Dados Memos
            XUSE(fPCFMEM, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFMEM1"))
            sx_Seek("K")
            Do While sx_Eof = 0
                sx_Delete()
                sx_Seek("K")
            Loop

            sx_Pack()
            sx_Close()

            'Atualiza Lista 

            Call xShowActivities()

        End If

    End Sub

    ''' <summary>
    ''' This handler and the three after it only show a message and reload the list; no records
    ''' change.
    ''' </summary>
    Private Sub miDelCampaign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelCampaign.Click
        MsgBox("Apaga todas as Activities para uma Campaign")

        'Atualiza Lista 

        Call xShowActivities()
    End Sub

    Private Sub miDelOper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelOper.Click
        MsgBox("Apaga todas as Activities para um Operador")

        'Atualiza Lista 

        Call xShowActivities()
    End Sub

    Private Sub miDelCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelCli.Click
        MsgBox("Apaga todas as Activities para um Cliente")

        'Atualiza Lista 

        Call xShowActivities()
    End Sub

    Private Sub miDelData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelData.Click
        MsgBox("Apaga todas as Activities para um período de tempo")

        'Atualiza Lista 

        Call xShowActivities()
    End Sub

    ''' <summary>
    ''' The three "Um" items only fill the picker. The filter is applied later, when sSelect changes
    ''' value.
    ''' </summary>
    Private Sub miUmaCampaign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miUmaCampaign.Click
        Call xShowCampaigns()
    End Sub

    Private Sub miUmSalesperson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miUmSalesperson.Click
        Call xShowSalesmen()
    End Sub

    Private Sub miUmCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miUmCliente.Click
        Call xShowClientes()
    End Sub

    ''' <summary>
    ''' Clears the filter text and hides the picker, then reloads every record.
    ''' </summary>
    Private Sub miTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTodos.Click
        sSelect.Visible = False
        NicePanel1.Visible = False
        mFilterAct = ""

        'Atualiza Lista 
        xShowActivities()
    End Sub

    ''' <summary>
    ''' Tool keys are matched as exact text, accents included. The ten new-activity keys each set
    ''' mSubFunction to "A" with a three-letter type in mActivType, open the dialog and reload. The
    ''' Modify and Delete keys arm the grid like the menu items, but they do not move focus to it.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles UltraToolbarsManager1.ToolClick

        Select Case e.Tool.Key

            Case "Anotação"
                mSubFunction = "A"
                mActivType = "NOT"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Phonema"
                mSubFunction = "A"
                mActivType = "TEL"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Email"
                mSubFunction = "A"
                mActivType = "EML"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Proposta"
                mSubFunction = "A"
                mActivType = "PRO"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Visita"
                mSubFunction = "A"
                mActivType = "VIS"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Reunião"
                mSubFunction = "A"
                mActivType = "REN"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Seguimento"
                mSubFunction = "A"
                mActivType = "SEG"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Reclamação"
                mSubFunction = "A"
                mActivType = "REC"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Problema"
                mSubFunction = "A"
                mActivType = "PRB"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Agenda"
                mSubFunction = "A"
                mActivType = "AGE"
                Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
                Campaign_open_act.ShowDialog()

                'Atualiza Lista 
                Call xShowActivities()

            Case "Modify"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

                mAction = "Modify"
                mGridActive = True


            Case "Delete"
                Grid1.HighLight = HighLightEnum.Always
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

                mAction = "Delete"
                mGridActive = True


            Case "Estatisticas"
                Dim PCFCLI_CRM_Stats_Act As New PCFCLI_CRM_Stats
                PCFCLI_CRM_Stats_Act.ShowDialog()


            Case "Campaigns"
                Dim Campaigns_act As New PCFCLI_CRM_Lista_Campaigns
                Campaigns_act.ShowDialog()

                'Atualiza Lista
                Call xShowActivities()

            Case "Print Lista"
                Dim PCFCLI_CRM_ImpLista_Act As New PCFCLI_CRM_Imprime_Activities
                PCFCLI_CRM_ImpLista_Act.ShowDialog()

            Case "Salesperson"
                Call xShowSalesmen()

            Case "Client"
                Call xShowClientes()

            Case "Campaign"
                Call xShowCampaigns()

            ' Open, Pending and Closed apply status filters A, B and C directly, without the
            ' picker.
            Case "Open"
                mFilterType = "StatA"
                Call xActivaFilter()

            Case "Pending"
                mFilterType = "StatB"
                Call xActivaFilter()

            Case "Closed"
                mFilterType = "StatC"
                Call xActivaFilter()

            Case "Limpa Filter"
                mFilterAct = ""
                sSelect.Visible = False
                NicePanel1.Visible = False
                Call xShowActivities()
            Case "Return"
                ' Return disposes the form directly, with no reload or prompt.
                Me.Dispose()

        End Select

    End Sub

    ''' <summary>
    ''' Fills sSelect with every client, each item being the code, a space and the name. It also
    ''' sets mFilterType to "Cli" and shows the picker with a blank text. xActivaFilter later takes
    ''' the first 8 characters of the chosen item as the client code, so the item format here and
    ''' the Mid width there must agree.
    ''' </summary>
    Function xShowClientes() As Object
        mFilterType = "Cli"
        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Cliente"

        sSelect.Items.Clear()

        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_GoTop()
        Do While sx_Eof() = 0

            sSelect.Items.Add(sx_GetString("C_CLIENT") + " " + sx_GetString("C_NAME"))

            sx_Skip(1)

        Loop
        sx_Close()

        ' Visible list height differs by filter: 30 rows for clients, 6 for salespeople and 10 for
        ' campaigns.
        sSelect.MaxDropDownItems = 30

    End Function

    ''' <summary>
    ''' Same as xShowClientes, but for salespeople from fPCFVEN. xActivaFilter takes the first 4
    ''' characters of the chosen item as the code.
    ''' </summary>
    Function xShowSalesmen() As Object
        mFilterType = "Ven"
        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Salesperson"

        sSelect.Items.Clear()

        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0

            sSelect.Items.Add(sx_GetString("A_CODE") + " " + sx_GetString("A_NAME"))

            sx_Skip(1)

        Loop
        sx_Close()
        sSelect.MaxDropDownItems = 6

    End Function

    ''' <summary>
    ''' Same as xShowClientes, but for campaigns from fPCFCAM. The first 8 characters of the chosen
    ''' item are used as the campaign code.
    ''' </summary>
    Function xShowCampaigns() As Object
        mFilterType = "Cam"
        sSelect.Visible = True
        sSelect.Text = ""
        NicePanel1.Visible = True
        NicePanel1.HeaderText = "Filtra Campaign"

        sSelect.Items.Clear()

        XUSE(fPCFCAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_GoTop()
        Do While sx_Eof() = 0

            sSelect.Items.Add(sx_GetString("C_Campaign") + " " + sx_GetString("C_CAMP_NM"))

            sx_Skip(1)

        Loop
        sx_Close()
        sSelect.MaxDropDownItems = 10

    End Function

    ''' <summary>
    ''' Picking a value hides the picker and applies the filter at once. The mFilterType set by the
    ''' list function decides which field is matched.
    ''' </summary>
    Private Sub sSelect_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSelect.ValueChanged

        sSelect.Visible = False
        NicePanel1.Visible = False
        Call xActivaFilter()

    End Sub

    ''' <summary>
    ''' Turns the picker value or status choice into the text passed to sx_Query, then reloads. For
    ''' a client item "cl000123 Silva", Mid(...,1,8) gives "cl000123", ToUpper and Trim give
    ''' "CL000123", and the filter becomes K_CLIENT = 'CL000123'. Single quotes are removed from the
    ''' code, so they cannot close the quoted value early.
    ''' </summary>
    Function xActivaFilter() As Object
        Dim mFilter1 As Object

        If mFilterType = "Cli" Then

            mFilter1 = Trim(Mid(sSelect.Value, 1, 8).ToUpper()).Replace("'", "")
            mFilterAct = "K_CLIENT = '" & mFilter1 & "'"
        ElseIf mFilterType = "Ven" Then

            mFilter1 = Trim(Mid(sSelect.Value, 1, 4).ToUpper()).Replace("'", "")
            mFilterAct = "K_VEND = '" & mFilter1 & "'"
        ElseIf mFilterType = "Cam" Then

            mFilter1 = Trim(Mid(sSelect.Value, 1, 8).ToUpper()).Replace("'", "")
            mFilterAct = "K_Campaign = '" & mFilter1 & "'"
        ElseIf mFilterType = "StatA" Then
            mFilterAct = "K_STATUS = 'A'"
        ElseIf mFilterType = "StatB" Then
            mFilterAct = "K_STATUS = 'B'"
        ElseIf mFilterType = "StatC" Then
            mFilterAct = "K_STATUS = 'C'"
        End If

        Call xShowActivities()

    End Function

    ''' <summary>
    ''' These status menu items set the same filter types as the Open, Pending and Closed tools.
    ''' </summary>
    Private Sub miAbertos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAbertos.Click
        mFilterType = "StatA"
        Call xActivaFilter()
    End Sub

    Private Sub miPending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPending.Click
        mFilterType = "StatB"
        Call xActivaFilter()
    End Sub

    Private Sub miClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClosed.Click
        mFilterType = "StatC"
        Call xActivaFilter()
    End Sub

    ''' <summary>
    ''' Menu counterparts of the toolbar new-activity keys. Each one sets mSubFunction to "A" and a
    ''' type code before the dialog opens, then reloads. The codes are NOT, TEL, EML, PRO, VIS, REN,
    ''' SEG, REC, PRB and AGE.
    ''' </summary>
    Private Sub miContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miContacto.Click
        mSubFunction = "A"
        mActivType = "NOT"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miTelefonema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTelefonema.Click
        mSubFunction = "A"
        mActivType = "TEL"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEmail.Click
        mSubFunction = "A"
        mActivType = "EML"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miProposta.Click
        mSubFunction = "A"
        mActivType = "PRO"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miVisita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miVisita.Click
        mSubFunction = "A"
        mActivType = "VIS"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miReuniao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miReuniao.Click
        mSubFunction = "A"
        mActivType = "REN"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miSeguimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeguimento.Click
        mSubFunction = "A"
        mActivType = "SEG"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miReclamacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miReclamacao.Click
        mSubFunction = "A"
        mActivType = "REC"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miProblema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miProblema.Click
        mSubFunction = "A"
        mActivType = "PRB"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    Private Sub miAgenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAgenda.Click
        mSubFunction = "A"
        mActivType = "AGE"
        Dim Campaign_open_act As New PCFCLI_CRM_Activity_Tipo1
        Campaign_open_act.ShowDialog()

        'Atualiza Lista 
        Call xShowActivities()
    End Sub

    ''' <summary>
    ''' Arms the grid for a status change. The status is written on the next double-click, and the
    ''' grid stays armed for further rows because no reload follows.
    ''' </summary>
    Private Sub miOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOpen.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Open"
        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miPendente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPendente.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Pendente"
        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miCompleto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCompleto.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Completo"
        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miAdiado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdiado.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Adiado"
        mGridActive = True
        Grid1.Focus()
    End Sub

    Private Sub miCancelado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCancelado.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mAction = "Cancelado"
        mGridActive = True
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the statistics dialog modally, and the list is not reloaded afterward.
    ''' </summary>
    Private Sub miEstatiticas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEstatiticas.Click
        Dim PCFCLI_CRM_Stats_Act As New PCFCLI_CRM_Stats
        PCFCLI_CRM_Stats_Act.ShowDialog()
    End Sub

End Class
