' Lists pending warehouse request lines from the PCFPED table in a grid and lets the user suspend,
' reactivate, reprioritise, delete or print the request picked there. Most actions take two steps.
' A menu item or button stores an action name in mSubFunction2 and sets mGridActive. A
' double-click on a row then runs that action in xDecideWhatToDo, using the record number kept in
' the row's last column. Actions that change data call xLoad_Data again, which rebuilds the grid
' and clears mSubFunction2. The print actions fill shared report settings before opening the
' CRPrint dialog.
Imports Apollo.ApolloAPI

Public Class PCFL83_Requests_ao_Armazém
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Request number of the row being acted on. It is the seek key in the PCFPED1 order and the
    ''' filter key read later by xExtraiDados.
    ''' </summary>
    Private mPedNum As String
    ''' <summary>
    ''' Base path of the temporary report table. It is set in the Print Ped branch before
    ''' xCriaTempFile and xExtraiDados run, and xExtraiDados reads this field rather than taking a
    ''' parameter.
    ''' </summary>
    Dim w_file As String

    Private Sub Requests_ao_Armazém_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps only the header row, so the grid stays empty until xLoad_Data adds the rows.
        Grid5.Rows.Count = 1
        Grid5.AllowEditing = False
        ' The table is opened exclusively because the reindex and pack below need sole access.
        ' Pack also physically removes records marked deleted elsewhere, for example by the date
        ' purge in miZapAnteriores_Click.
        Dim myReturn = XUSE(fPCFPED, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFPED1"))
        sx_Reindex()
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Request lines with a blank priority level are marked deleted here, then removed for
            ' good by the pack that follows.
            If Trim(sx_GetString("P_NIVEL")) = "" Then
                sx_Delete()
            End If
            sx_Skip(1)
        Loop
        sx_Pack()
        sx_Close()
        xLoad_Data()
        Grid5.Focus()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from every PCFPED record in PCFPED1 order. It also corrects each record's
    ''' stored zone as it goes, which is why the table is opened read-write even though this is
    ''' mainly a display routine.
    ''' </summary>
    Public Function xLoad_Data()
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.ShowCursor = True
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Clears the old rows, so a reload after an action shows the table's current state and not
        ' a mix of old and new rows.
        Grid5.Rows.Count = 1
        Dim myReturn = XUSE(fPCFPED, "RW")
        sx_SetOrder(sx_TagArea("PCFPED1"))
        sx_GoTop()
        Dim W_Ficha As String
        Dim w_sit
        Do While sx_Eof() = 0
            If sx_GetString("P_PED_STA") = "A" Or sx_GetString("P_PED_STA") = "X" Then
                w_sit = Space(1)
            Else
                w_sit = Space(1)
            End If
            Dim w_zona
            Dim w_zona2
            Dim w_local_sug As String
            w_local_sug = sx_GetString("P_LOC_SUGE")
            w_zona = sx_GetString("P_ZONA")
            ' The zone is recalculated from the suggested location, and P_ZONA is rewritten only
            ' when it differs. This keeps the displayed and stored zone in step with xFindZona.
            w_zona2 = xFindZona(w_local_sug)
            If w_zona2 <> w_zona Then
                sx_PutString("P_ZONA", w_zona2)
                sx_Commit()
            End If
            ' The row starts with a tab, so the first grid column stays empty and the data starts
            ' in the second column.
            W_Ficha = Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_NIVEL") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_PED_NUM") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_PED_STA") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_ENCNUM") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_ENCLIN") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_LOCAL") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_PRODUCT") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_Pack") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_DESC") & Chr(9)
            ' The quantity is shown with thousands separators and no decimals; for example
            ' 1234567.4 displays as 1,234,567.
            W_Ficha = W_Ficha & Format(sx_GetDouble("P_QTY_PED"), "##,###,##0") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_ZONA") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_CLIENT") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_CLINAME") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_BOB_SUGE") & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_LOC_SUGE") & Chr(9)
            W_Ficha = W_Ficha & xx_GetDateString("P_PED_DT") & " " & sx_GetString("P_PED_HR") & Chr(9)
            W_Ficha = W_Ficha & xx_GetDateString("P_PROC_DT") & " " & sx_GetString("P_PROC_HR") & Chr(9)
            W_Ficha = W_Ficha & w_sit & Chr(9)
            W_Ficha = W_Ficha & sx_GetString("P_PROC_OP") & Chr(9)
            ' The physical record number goes last with no trailing tab. xDecideWhatToDo reads it
            ' back from the last column to reposition on the record with sx_Go.
            W_Ficha = W_Ficha & sx_RecNo()
            Grid5.AddItem(W_Ficha)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid5.Refresh()
        ' Clearing the pending action means a later double-click does nothing until the user picks
        ' another action.
        mSubFunction2 = ""
        Me.Focus()
        Grid5.Focus()
    End Function

    ''' <summary>
    ''' Only arms the action. The actual status change happens when the user double-clicks a row in
    ''' xDecideWhatToDo.
    ''' </summary>
    Private Sub miSuspend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSuspend.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Suspende"
    End Sub

    Private Sub miReactiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miReactiva.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Reactiva"
    End Sub
   
    Private Sub Grid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Runs the action stored in mSubFunction2 against the double-clicked row. It first jumps to
    ''' that row's record by record number, then reads the request number from it. The status,
    ''' priority and delete branches apply to every line with that number, found by seeking in
    ''' PCFPED1 and walking forward while the number matches. Those branches reload the grid. The
    ''' print branches do not, so their mode stays armed for further double-clicks.
    ''' </summary>
    Public Function xDecideWhatToDo()
        If mGridActive = True Then
            Dim w_rec
            ' The last column holds the record number written by xLoad_Data.
            w_rec = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            If mSubFunction2 = "Suspende" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                ' Seeking moves to the first line of the request, so lines that sit before the
                ' clicked row in index order are changed too.
                sx_Seek(mPedNum)
                ' The loop stops at the first record with a different request number or at end of
                ' file, which relies on PCFPED1 keeping a request's lines together.
                Do While sx_GetString("P_PED_NUM") = mPedNum And sx_Eof() = 0
                    sx_PutString("P_PED_STA", "X")
                    sx_Commit()
                    sx_Skip(1)
                Loop
                sx_Close()
                xLoad_Data()
            ElseIf mSubFunction2 = "Reactiva" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                sx_Seek(mPedNum)
                Do While mPedNum = sx_GetString("P_PED_NUM") And sx_Eof() = 0
                    sx_PutString("P_PED_STA", "A")
                    sx_Commit()
                    sx_Skip(1)
                Loop
                sx_Close()
                xLoad_Data()
            ElseIf mSubFunction2 = "Print Ped" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                mNivel = sx_GetString("P_NIVEL")
                mCliCode = sx_GetString("P_CLIENT")
                mLocalX = sx_GetString("P_LOCAL")
                sx_Close()
                ' The temporary table is recreated for each print, so it only holds the lines of
                ' the chosen request.
                w_file = mTempFolder & "T0000L34"
                xCriaTempFile(w_file)
                xExtraiDados()
                mReport = mPath8 & "CR_PCFL34PA.rpt"
                mPrtFilter = ""
                mSubRep = ""
                mChangeSeq = False
                ' Maps levels 1, 2 and 3 to the report title. Any other level leaves mRepName as
                ' it was last set.
                If mNivel = "1" Then
                    mRepName = "Request " & mPedNum & " (Priority Alta)"
                ElseIf mNivel = "2" Then
                    mRepName = "Request " & mPedNum & " (Priority Normal)"
                ElseIf mNivel = "3" Then
                    mRepName = "Request " & mPedNum & " (Priority Baixa)"
                End If
                Dim CRPrint_ As New CRPrint
                CRPrint_.ShowDialog()
            ElseIf mSubFunction2 = "Print Eti Teste" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                mNivel = sx_GetString("P_NIVEL")
                sx_Close()
                mReport = mPath8 & "CR_PCFLBL_Teste.rpt"
                ' This label report is limited by a record filter on the request number instead of
                ' using a temporary table.
                mPrtFilter = "{PCFPED.P_PED_NUM}='" & mPedNum & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "List of labels para Teste"
                Dim CRPrint_ As New CRPrint
                CRPrint_.ShowDialog()
            ElseIf mSubFunction2 = "Delete" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                sx_Seek(mPedNum)
                ' After each delete the code seeks the request number again instead of skipping,
                ' so the next matching line is found from the top of the key.
                Do While sx_Eof() = 0
                    sx_Delete()
                    sx_Seek(mPedNum)
                Loop
                sx_Close()
                xLoad_Data()
            ElseIf mSubFunction2 = "Pri1" Or mSubFunction2 = "Pri2" Or mSubFunction2 = "Pri3" Then
                Dim myReturn = XUSE(fPCFPED, "RW")
                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(w_rec)
                mPedNum = sx_GetString("P_PED_NUM")
                sx_Seek(mPedNum)
                Do While mPedNum = sx_GetString("P_PED_NUM") And sx_Eof() = 0
                    ' The new level is the fourth character of the action name; for example "Pri2"
                    ' gives Mid("Pri2", 4, 1) = "2".
                    sx_PutString("P_NIVEL", Mid(mSubFunction2, 4, 1))
                    sx_Commit()
                    sx_Skip(1)
                Loop
                sx_Close()
                xLoad_Data()
            End If
        End If
    End Function
    ''' <summary>
    ''' Prints the pending-requests report directly, with no filter and no row selection.
    ''' </summary>
    Private Sub miPrintLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintLista.Click
        mReport = mPath8 & "CR_PCFPED.rpt"
        mPrtFilter = ""
        mSubRep = ""
        mChangeSeq = False
        mRepName = "List of Requests Pending"
        Dim CRPrint_ As New CRPrint
        CRPrint_.ShowDialog()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes the window.
        MyBase.Dispose()
    End Sub

    Private Sub miVazias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miVazias.Click
        mReport = mPath8 & "CR_PCFLBL_Vazias.rpt"
        ' The report is limited to bobines with status A whose initial quantity minus cuts is
        ' zero, and whose code starts with "12", "0" or "E".
        mPrtFilter = "({PCFBOB.B_STATUS}='A') and ({PCFBOB.B_QTY_INI} - {PCFBOB.B_CORTES}=0) and (mid({PCFBOB.B_BOBINE},1,2) = '12' or mid({PCFBOB.B_BOBINE},1,1) = '0' or mid({PCFBOB.B_BOBINE},1,1) = 'E')"
        mSubRep = ""
        mChangeSeq = False
        mRepName = "List of Bobines Vazias"
        Dim CRPrint_ As New CRPrint
        CRPrint_.ShowDialog()
    End Sub

    Private Sub btnLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLabels.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Eti Teste"
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Ped"
    End Sub

    Private Sub miPrintPed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintPed.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Ped"
    End Sub
    ''' <summary>
    ''' Builds an empty table with an index at the given path, for xExtraiDados to fill. Any
    ''' existing table and index file of that name is deleted first; File.Delete does not fail when
    ''' the file is absent. The parameter hides the class field of the same name.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim w_cria, w_local, cdx As Object, w_field_count As Integer, k As Object
        System.IO.File.Delete(w_file & ".DBF")
        cdx = w_file & ".CDX"
        System.IO.File.Delete(cdx)
        ' This count must match the number of sx_CreateField calls below, which is 38.
        w_field_count = 38
        w_local = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_field_count)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLINAME", "C", 35, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("LINHA", "C", 3, 0)
        sx_CreateField("LOCAL", "C", 2, 0)
        sx_CreateField("LOC_NM", "C", 40, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("DESC2", "C", 40, 0)
        sx_CreateField("DESC3", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("STOCK", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("UN", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("TAXAIVA", "N", 2, 0)
        sx_CreateField("DESCT1", "N", 10, 2)
        sx_CreateField("DESCT2", "N", 10, 2)
        sx_CreateField("DESCT3", "N", 10, 2)
        sx_CreateField("DESCT4", "N", 10, 2)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("TOT", "N", 12, 2)
        sx_CreateField("BOBINE", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateField("ENCCLI", "C", 20, 0)
        sx_CreateField("TRANSP", "C", 1, 0)
        sx_CreateField("BOBDEST", "C", 10, 0)
        sx_CreateExec()
        sx_Close()
        ' The new table is reopened exclusively just to build the compound index tag that
        ' xExtraiDados selects. The index orders rows by client, then date as yyyymmdd text, then
        ' product.
        k = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        k = sx_IndexTag(cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")
        sx_Close()
    End Function

    ''' <summary>
    ''' Copies every PCFPED line of the request in mPedNum into the temporary table at w_file. Three
    ''' tables stay open at once and are switched with sx_Select. For each line, the location name
    ''' is looked up in PCFALT by client plus location, and the row is appended to the temporary
    ''' table. Many of the temporary table's fields are left blank. It depends on xCriaTempFile
    ''' having created the table and index first, and it closes every open table when done.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_pcfped
        Dim w_pcfalt
        w_pcfped = XUSE(fPCFPED, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPED1"))
        w_pcfalt = XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        Dim w_temp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Each sx_GetString reads from the currently selected table, so the PCFPED area must be
        ' selected before seeking and reading.
        sx_Select(w_pcfped)
        sx_Seek(mPedNum)
        Do While sx_GetString("P_PED_NUM") = mPedNum And sx_Eof() = 0
            mNumber = sx_GetString("P_ENCNUM")
            mNivel = sx_GetString("P_NIVEL")
            Dim w_cliente = sx_GetString("P_CLIENT")
            mCliName = sx_GetString("P_CLINAME")
            mProduct = sx_GetString("P_PRODUCT")
            Dim w_desc = sx_GetString("P_DESC")
            Dim w_pack = sx_GetString("P_Pack")
            Dim w_bob_suge = sx_GetString("P_BOB_SUGE")
            Dim w_loc_suge = sx_GetString("P_LOC_SUGE")
            mQuant = sx_GetDouble("P_QTY_PED")
            Dim w_enccli = sx_GetString("P_ENCCLI")
            mLocalX = sx_GetString("P_LOCAL")
            Dim w_data As Date
            ' A date field whose first character is a space is treated as empty and replaced with
            ' xNodate, so ToShortDateString below always has a valid date.
            If Mid(sx_GetString("P_PED_DT"), 1, 1) = Space(1) Then
                w_data = xNodate
            Else
                w_data = xx_GetDateString("P_PED_DT")
            End If
            Dim w_transp = sx_GetString("P_TRANSP")
            Dim w_bobdest = sx_GetString("P_BOB_DEST")

            sx_Select(w_pcfalt)
            ' The lookup key is the client code joined with the location code. When no match is
            ' found, the location name is left blank.
            sx_Seek(w_cliente & mLocalX)
            If sx_Eof() = 0 Then
                mLocNmX = sx_GetString("A_LOC_NM")
            Else
                mLocNmX = ""
            End If
            sx_Select(w_temp)
            sx_AppendBlank()
            sx_PutString("NUMERO", mNumber)
            sx_PutString("CLIENTE", w_cliente)
            sx_PutString("CLINAME", mCliName)
            sx_PutString("PRODUTO", mproduct)
            sx_PutString("DESC", w_desc)
            sx_PutString("EMBALA", w_pack)
            ' The suggested bobine and suggested location are stored in the DESC2 and DESC3
            ' columns.
            sx_PutString("DESC2", w_bob_suge)
            sx_PutString("DESC3", w_loc_suge)
            sx_PutDateString("DATA", w_data.ToShortDateString)
            sx_PutDouble("QUANT", mQuant)
            sx_PutString("ENCCLI", w_enccli)
            sx_PutString("LOCAL", mLocalX)
            sx_PutString("LOC_NM", mLocNmX)
            sx_PutString("TRANSP", w_transp)
            sx_PutString("BOBDEST", w_bobdest)
            sx_Commit()
            ' The request table must be selected again before skipping, or the skip would move the
            ' temporary table instead.
            sx_Select(w_pcfped)
            sx_Skip(1)
        Loop
        sx_CloseAll()
    End Function

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Delete"
    End Sub

    Private Sub miPri1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri1.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri1"
    End Sub

    Private Sub miPri2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri2.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri2"
    End Sub

    Private Sub miPri3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri3.Click
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri3"
    End Sub

    Private Sub miZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click
        ' The user must confirm before the whole request table is emptied.
        Dim w_zap = MsgBox("LIMPA O FICHEIRO DE RequestS AO ARMAZÉM - Are you sure?", MsgBoxStyle.YesNo)
        If w_zap = MsgBoxResult.Yes Then
            ' Zap needs exclusive access to the table. The grid is then reloaded and shows no
            ' rows.
            Dim myReturn = XUSE(fPCFPED, "EXCLUSIVE")
            sx_Zap()
            sx_CloseAll()
            xLoad_Data()
        End If
    End Sub

    Private Sub miZapAnteriores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZapAnteriores.Click
        Dim w_rec
        Dim w_zap = MsgBox("LIMPA O FICHEIRO DE RequestS AO ARMAZÉM - Are you sure?", MsgBoxStyle.YesNo)
        If w_zap = MsgBoxResult.Yes Then
            ' Marks as deleted every line whose request date is before today. The records are
            ' physically removed later by the pack in the form's Load handler.
            Dim myReturn = XUSE(fPCFPED, "RW")
            sx_SetOrder(sx_TagArea("PCFPED1"))
            sx_Go(w_rec)
            mPedNum = sx_GetString("P_PED_NUM")
            sx_GoTop()
            Do While sx_Eof() = 0
                If xx_GetDateString("P_PED_DT") < Today Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            sx_Close()
            xLoad_Data()
        End If
    End Sub

    ''' <summary>
    ''' Deletes a fixed DBF file if it exists and tells the user the result. The other Psion
    ''' handlers below do the same for their own file names.
    ''' </summary>
    Private Sub miDelSymbol1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion1.Click
        Dim w_sym = "f:\pcffiles\PDTX11.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub miDelSymbol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion2.Click
        Dim w_sym = "f:\pcffiles\PDTX21.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub miDelSymbol3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion3.Click
        Dim w_sym = "f:\pcffiles\PDTX31.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub Psion4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion4.Click
        Dim w_sym = "f:\pcffiles\PDTX41.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub Psion5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion5.Click
        Dim w_sym = "f:\pcffiles\PDTX51.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub Psion6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion6.Click
        Dim w_sym = "f:\pcffiles\PDTX61.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

    Private Sub Psion9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion9.Click
        Dim w_sym = "f:\pcffiles\PDTX91.DBF"
        If System.IO.File.Exists(w_sym) Then
            System.IO.File.Delete(w_sym)
            MsgBox("Apagou o " & w_sym, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_sym & " does not exist")
        End If
    End Sub

End Class
