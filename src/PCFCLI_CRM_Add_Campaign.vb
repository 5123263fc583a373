' Builds a marketing campaign. On load it fills the salesperson, client type, region and activity
' type combos from xBase tables, proposes the next campaign number and creates an empty temporary
' table. Extracting scans every client, applies the chosen filters and appends the matches to the
' temporary table. Show_Clientes mirrors that table into Grid1, with the record number in the last
' column so grid edits can be written back. Generating copies the selected rows into the campaign
' client table, appends a campaign header, creates one numbered activity per selected client, then
' saves the item count and the last activity number. Table access goes through sx_ calls that act
' on the currently selected work area, so each step selects its area before reading or writing.
Imports Microsoft.Office.Interop
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Apollo.ApolloAPI
Imports VFP = Apollo.ApolloAPI
Public Class PCFCLI_CRM_Add_Campaign
    ''' <summary>
    ''' Path of the temporary campaign table without an extension. It is set on load from
    ''' mTempFolder and shared by every method that opens the temp table; .DBF and .CDX are added
    ''' where the files are created or deleted.
    ''' </summary>
    Dim w_file1 As String

    Private Sub PCFCLI_CRM_Add_Campaign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The campaign date defaults to today and the limit to 15 days later; generation copies
        ' both into the header and into every activity.
        sDate.Text = Today
        sLimit.Text = DateAdd(DateInterval.Day, 15, Today)
        sFollowUp.Checked = True
        xLoadTiposCliente()
        xLoadRegioes()
        xLoadTiposActivity()
        'Store Salespersons on combo
        XUSE(fPCFVEN, "SHARE")
        ' Column 0 holds the four-character code later compared with the client's C_VEND, and
        ' column 1 the name; MaxVisible equals the record count so all rows show.
        sVend.AllHeaderCaptions = "Cod;Salesperson"
        Dim Vends = sx_RecCount()
        sVend.MaxVisible = Vends
        sx_GoTop()
        Dim l As Object = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(l, 0) = sx_GetString("A_CODE")
            sVend.ItemText(l, 1) = sx_GetString("A_NAME")
            l = l + 1
            sx_Skip(1)
        Loop
        sx_Close()
        'Calculate new campaign number
        XUSE(fPCFCAM, "SHARE")
        ' Under the PCFCAM1 order the bottom record holds the highest campaign number. On an empty
        ' table Eof is set after GoBottom, so numbering starts at CA-00001.
        sx_SetOrder(sx_TagArea("PCFCAM1"))
        sx_GoBottom()
        If sx_Eof() <> 0 Then
            sNumber.Text = "CA-00001"
        Else
            Dim NextNum As String = sx_GetString("C_Campaign")
            Dim zx
            ' The five digits after the three-character prefix are incremented and re-padded by
            ' adding 100001 and dropping the leading 1: CA-00007 gives 7, then 100008, then
            ' CA-00008.
            zx = CInt(Mid(NextNum, 4, 5))
            NextNum = Mid(NextNum, 1, 3) & Mid((100001 + zx), 2, 5)
            sNumber.Text = NextNum
        End If
        sx_Close()
        sCampName.Focus()
        ' The temp table is recreated on each load, so any earlier extraction is discarded;
        ' Generate and Print stay disabled until an extraction finds clients.
        w_file1 = mTempFolder & "T0000CAI"
        xCriaTemp()
        Gauge2.Visible = False
        btnGera.Enabled = False
        btnPrint.Enabled = False
        ' The purchase window starts on 1 January of the current year, except in January, when it
        ' starts on 1 January of the previous year.
        If Today.Month = 1 Then
            sAfter.Text = "1/1/" & (Today.Year - 1).ToString
        Else
            sAfter.Text = "1/1/" & Today.Year.ToString
        End If
        ' Ten columns: column 0 takes the empty leading field of each row, column 1 is the
        ' selection flag and the only editable one, columns 2 to 8 show client data, and column 9
        ' holds the temp record number used by Grid1_AfterEdit.
        Grid1.Cols.Count = 10
        Grid1.Cols(1).AllowEditing = True
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = False
        Grid1.Cols(4).AllowEditing = False
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(6).AllowEditing = False
        Grid1.Cols(7).AllowEditing = False
        Grid1.Cols(8).AllowEditing = False
        Grid1.Cols(9).AllowEditing = False


    End Sub
    ''' <summary>
    ''' Writes a grid selection change straight back to the temp table. The record number in the
    ''' last column locates the row, and the edited value in column 1 becomes SEL "0" when it equals
    ''' False and "1" otherwise. The record is locked around the write and the table closed
    ''' afterwards, because other methods reopen it exclusively.
    ''' </summary>
    Private Sub Grid1_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        Dim x = e.Row
        Dim RecNum = Grid1.GetData(x, Grid1.Cols.Count - 1)
        Dim Flag = Grid1.GetData(x, 1)
        Dim nR = sx_Use(w_file1, "Temp", OPEN_READWRITE, SDEFOX)
        sx_Go(RecNum)
        sx_Rlock(sx_RecNo())
        If Flag = False Then
            sx_PutString("SEL", "0")
        Else
            sx_PutString("SEL", "1")
        End If
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()
    End Sub
    ''' <summary>
    ''' Deletes any previous temp table and index, then defines eleven fields (the count passed to
    ''' sx_CreateNew matches the sx_CreateField calls) and creates the file. Field names here must
    ''' match those read by Show_Clientes, xExtract and btnGera_Click.
    ''' </summary>
    Function xCriaTemp()
        File.Delete(w_file1 & ".DBF")
        File.Delete(w_file1 & ".CDX")
        Dim l
        Dim c As Integer
        c = 11
        l = sx_CreateNew(w_file1 & ".DBF", "Tmp", SDEFOX, c)
        sx_CreateField("SEL", "C", 1, 0)
        sx_CreateField("Campaign", "C", 8, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("Group", "C", 3, 0)
        sx_CreateField("REGIAO", "C", 3, 0)
        sx_CreateField("CONTACT", "C", 40, 0)
        sx_CreateField("Telephone", "C", 40, 0)
        sx_CreateField("EMAIL", "C", 40, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateExec()
        sx_Close()
    End Function

    ''' <summary>
    ''' Marks every temp row unselected, then redraws the grid so column 1 reflects the table.
    ''' </summary>
    Private Sub miDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDeselect.Click
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            sx_PutString("SEL", "0")
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_Close()
        Show_Clientes()
    End Sub

    ''' <summary>
    ''' Works like miDeselect_Click but sets every SEL to "1".
    ''' </summary>
    Private Sub miSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelect.Click
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()
        Do While sx_Eof() = 0
            sx_PutString("SEL", "1")
            sx_Skip(1)
        Loop
        sx_Commit()
        sx_Close()
        Show_Clientes()
    End Sub

    ''' <summary>
    ''' After confirmation, zaps the temp table and resets the buttons so a new extraction can be
    ''' run; Generate and Print stay off until rows exist again.
    ''' </summary>
    Private Sub miClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClearList.Click
        If MsgBox("Apaga a lista de Clientes no ecrã?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_Zap()
            sx_Close()
            Show_Clientes()
            btnExtract.Enabled = True
            btnGera.Enabled = False
            btnPrint.Enabled = False
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds Grid1 from the temp table. Setting Rows.Count to 1 keeps only the header, then each
    ''' record becomes one tab-separated row. The leading tab leaves column 0 empty and the record
    ''' number goes last so edits can find their record; the field order here must match the column
    ''' layout set on load.
    ''' </summary>
    Private Sub Show_Clientes()
        Dim l
        Dim ccx As String
        Dim nResto As Integer
        ccx = ""
        Grid1.Rows.Count = 1
        mTmp = sx_Use(w_file1, "Temp", l, SDEFOX)
        TotRec = sx_RecCount()
        If TotRec > 0 Then
            sx_GoTop()
            Do While sx_Eof() = 0
                ccx = Chr(9)
                ccx = ccx & sx_GetString("SEL") & Chr(9)
                ccx = ccx & sx_GetString("CLIENTE") & Chr(9)
                ccx = ccx & sx_GetString("NOME") & Chr(9)
                ccx = ccx & sx_GetString("TIPO") & Chr(9)
                ccx = ccx & sx_GetString("Group") & Chr(9)
                ccx = ccx & sx_GetString("REGIAO") & Chr(9)
                ccx = ccx & sx_GetString("CONTACT") & Chr(9)
                ccx = ccx & sx_GetString("VEND") & Chr(9)
                ccx = ccx & sx_RecNo()
                Grid1.AddItem(ccx)
                sx_Skip(1)
                nResto = nResto + 1
            Loop
        End If
        sx_Close()
        Grid1.Refresh()
        Grid1.Focus()
    End Sub
    ''' <summary>
    ''' Scans every client in PCFCLI and keeps those passing all filters in turn: salesperson,
    ''' client type, region, minimum invoiced total since the after date, and a purchase in the
    ''' given product family. An empty filter field skips that test, and each test runs only while
    ''' ok is still True. Kept clients are appended to the open temp table with SEL "1", and the
    ''' final count decides which buttons are enabled.
    ''' </summary>
    Function xExtract()
        Dim mCli, mFct, nRecs, w_Assunto1, flg, w_cont As Object
        Dim mTot, lo As Integer
        Dim w_name, cTelefone, cEmail
        lo = 0
        mTot = 0
        Gauge2.Visible = True
        ' The client, invoice and movement work areas stay open for the whole scan; the invoice
        ' and movement orders are set here because the seeks below depend on them.
        mCli = XUSE(fPCFCLI, "SHARE")
        mFct = XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        mMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV4"))
        'Select Number of records
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Select(mCli)
        nRecs = sx_RecCount()
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = nRecs
        sx_GoTop()
        Do While sx_Eof() = 0
            lo = lo + 1
            ' The gauge is redrawn only every 50 clients to limit repaint work.
            If (lo Mod 50) = 0 Then
                Gauge2.LinearGauges("Default").Pointers("Default").Value = lo
                Gauge2.Refresh()
            End If
            w_cont = sx_GetString("C_CLIENT")
            mVend = sx_GetString("C_VEND")
            w_Assunto1 = sx_GetString("C_TYPE")
            flg = sx_GetString("C_REGION")
            Dim ok As Boolean = True
            If ok = True Then
                If Trim(sVend.EditText) <> "" Then
                    ' Codes are compared as four characters: the combo text is padded with spaces
                    ' and cut to four, so "12" matches a C_VEND of "12  ".
                    If mVend <> Mid(sVend.EditText & Space(4), 1, 4) Then ok = False
                End If
            End If
            If ok = True Then
                If Trim(sTypeCli.EditText) <> "" Then
                    ' Only the first character of the chosen client type is compared with C_TYPE.
                    If w_Assunto1 <> Mid(sTypeCli.EditText, 1, 1) Then ok = False
                End If
            End If
            If ok = True Then
                If Trim(sRegion.EditText) <> "" Then
                    If flg <> Mid(sRegion.EditText & Space(4), 1, 4) Then ok = False
                End If
            End If
            'Faturação menos de XXX Euros neste ano civil - para.
            If ok = True Then
                If Val(sCompras.Text) > 0 Then
                    Dim fat As Double = 0
                    sx_Select(mFct)
                    ' The key is the client code followed by the after date in DTOS form. With
                    ' soft seek on, a missing key lands on the next higher one, so the scan starts
                    ' at the client's first invoice on or after that date. Soft seek is switched
                    ' off again right after.
                    Dim zx = w_cont & DTOS(sAfter.Text)
                    sx_SetSoftSeek(-1)
                    sx_Seek(zx)
                    sx_SetSoftSeek(0)
                    ' Only records of type F add their F_TOTLIQ; the loop stops at the first
                    ' record of another client or at end of file.
                    Do While sx_GetString("F_CLIENT") = w_cont And sx_Eof() = 0
                        If sx_GetString("F_TYPE") = "F" Then
                            fat = fat + sx_GetDouble("F_TOTLIQ")
                        End If
                        sx_Skip(1)
                    Loop
                    ' Example: with 500 in sCompras and invoices of 200 and 120 since the after
                    ' date, fat is 320 and the client is dropped.
                    If fat < sCompras.Text Then
                        ok = False
                    End If
                End If
            End If
            'familia
            If ok = True Then
                If Len(Trim(sFamilias.Text)) > 0 Then
                    Dim flag1 As Boolean = False
                    sx_Select(mMov)
                    ' Compras do cliente .
                    sx_Seek("2" & w_cont)
                    ' Walks the client's type "2" movements from the seek. A type F line whose
                    ' product code, cut to mClassLen characters, contains the family text sets the
                    ' flag and jumps to the bottom, so the following skip ends the loop.
                    Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = w_cont And sx_Eof() = 0
                        If sx_GetString("A_DOC_TP") = "F" Then
                            If InStr(Mid(sx_GetString("A_PRODUCT"), 1, mClassLen), Trim(sFamilias.Text)) > 0 Then
                                flag1 = True
                                sx_GoBottom()
                            End If
                        End If
                        sx_Skip(1)
                    Loop
                    If flag1 = False Then ok = False 'não tem compras desta familia
                End If
            End If
            '
            If ok = True Then
                'Write on Temp
                sx_Select(mCli)
                ' Name, contact, phone and e-mail come from the client record, with the e-mail
                ' taken from C_PHONE3. VEND is the salesperson chosen on screen, not the client's
                ' own code.
                w_name = sx_GetString("C_NAME")
                Dim w_Contact = (sx_GetString("C_CONTACT"))
                cTelefone = sx_GetString("C_PHONE1")
                cEmail = sx_GetString("C_PHONE3")
                sx_Select(mTmp)
                sx_AppendBlank()
                sx_PutString("SEL", "1")
                sx_PutString("Campaign", sNumber.Text)
                sx_PutString("CLIENTE", w_cont)
                sx_PutString("NOME", w_name)
                sx_PutString("VEND", sVend.EditText)
                sx_PutString("CONTACT", w_Contact)
                sx_PutString("Telephone", cTelefone)
                sx_PutString("EMAIL", cEmail)
                sx_Commit()
                mTot = mTot + 1

            End If
            sx_Select(mCli)
            sx_Skip(1)
        Loop
        ' Closing all areas also closes the temp table, which Show_Clientes reopens on its own.
        sx_CloseAll()
        Show_Clientes()
        Gauge2.Visible = False
        MsgBox("Extraiu " & mTot & " clientes")
        If mTot = 0 Then 'se nao encontrou clientes
            btnExtract.Enabled = True
            btnGera.Enabled = False
            btnPrint.Enabled = False
        Else
            btnExtract.Enabled = False
            btnGera.Enabled = True
            btnPrint.Enabled = True
        End If
    End Function
    ''' <summary>
    ''' Refills the client type combo from PCFTIP with code and name. It clears the combo first, so
    ''' a reload after editing types does not duplicate rows, and it ends by reloading the region
    ''' combo as well.
    ''' </summary>
    Function xLoadTiposCliente()
        Dim l, j, nTot
        'Store Client Types on combo
        l = XUSE(fPCFTIP, "SHARE")
        Dim c = sx_RecCount()
        sTypeCli.AllHeaderCaptions = "Cod;Type"
        nTot = sx_RecCount()
        sTypeCli.MaxVisible = nTot
        sx_GoTop()
        j = 0
        sTypeCli.Clear()
        Do While sx_Eof() = 0
            sTypeCli.AddRow()
            sTypeCli.ItemText(j, 0) = sx_GetString("T_CODE")
            sTypeCli.ItemText(j, 1) = sx_GetString("T_NAME")
            j = j + 1
            sx_Skip(1)
        Loop
        sx_Close()
        xLoadRegioes()
    End Function
    ''' <summary>
    ''' Refills the region combo from PCFREG the same way; column 0 is the code matched against
    ''' C_REGION during extraction.
    ''' </summary>
    Function xLoadRegioes()
        Dim l, j, nTot
        'Store Regions on combo
        l = XUSE(fPCFREG, "SHARE")
        Dim c = sx_RecCount()
        sRegion.AllHeaderCaptions = "Cod;Region"
        nTot = sx_RecCount()
        sRegion.MaxVisible = nTot
        sx_GoTop()
        j = 0
        sRegion.Clear()
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(j, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(j, 1) = sx_GetString("R_NAME")
            j = j + 1
            sx_Skip(1)
        Loop
        sx_Close()
    End Function
    ''' <summary>
    ''' Loads activity types from PCFTAB, whose rows for this list have T_TABELA "K". The seek on
    ''' "K" under PCFTAB1 reaches the first such row, and the loop stops at the first row of another
    ''' table. The combo then defaults to "NOT".
    ''' </summary>
    Function xLoadTiposActivity()
        Dim l, j, nTot
        'Activity types, table "K"
        l = XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        nTot = 8 'MinKey
        sx_GoTop()
        sx_Seek("K")
        j = 0
        sTypeAct.Clear()
        Do While (sx_GetString("T_TABELA") = "K" And sx_Eof() = 0)
            sTypeAct.AddRow()
            sTypeAct.ItemText(j, 0) = sx_GetString("T_CODE")
            sTypeAct.ItemText(j, 1) = sx_GetString("T_DESCR")
            j = j + 1
            sx_Skip(1)
        Loop
        sx_Close()
        sTypeAct.EditText = "NOT"
    End Function
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing closes the form; the temp table files remain until the next load deletes them.
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Campaign number, name and salesperson are required before extracting; the salesperson is
    ''' also written into every extracted row.
    ''' </summary>
    Private Sub btnExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtract.Click
        If Trim(sNumber.Text) = "" Then
            MsgBox("Nº de Campaign tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sCampName.Text) = "" Then
            MsgBox("Nome de Campaign tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sVend.EditText) = "" Then
            MsgBox("Código de Salesperson tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xExtract()
        Show_Clientes()
    End Sub

    ''' <summary>
    ''' After confirmation, checks that number, name, salesperson and activity type are filled. It
    ''' then writes the campaign in stages that depend on each other: client rows in PCFCAI, the
    ''' PCFCAM header whose record number is kept, and one PCFMKT activity per selected row. The
    ''' header's C_ITEMS and the last activity number in PCFCNF are written only after all
    ''' activities exist.
    ''' </summary>
    Private Sub btnGera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGera.Click
        If MsgBox("Cria Activities para os Clientes seleccionados?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If Trim(sNumber.Text) = "" Then
                MsgBox("Nº de Campaign tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sCampName.Text) = "" Then
                MsgBox("Nome de Campaign tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sVend.EditText) = "" Then
                MsgBox("Código de Salesperson tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sTypeAct.EditText) = "" Then
                MsgBox("Tipo de Activity tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            '=====================================================================
            '1st Create Campaign client records on PCFCAI and Master Campaign record on PCFCAM
            '=====================================================================
            Dim w_Client, w_Name, w_Contact, w_Campaign, w_SEL As Object
            Dim WOper = 0
            ' Only temp rows with SEL "1" are copied; rows unselected in the grid are skipped here
            ' and again when activities are created.
            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Dim cam = XUSE(fPCFCAI, "RW")
            sx_Select(mTmp)
            sx_GoTop()
            Do While sx_Eof() = 0
                w_SEL = sx_GetString("SEL")
                If w_SEL = "1" Then
                    w_Campaign = sx_GetString("Campaign")
                    w_Client = sx_GetString("CLIENTE")
                    w_Name = sx_GetString("NOME")
                    mVend = sx_GetString("VEND")
                    w_Contact = sx_GetString("CONTACT")
                    sx_Select(cam)
                    sx_AppendBlank()
                    sx_PutString("C_SEL", w_SEL)
                    sx_PutString("C_Campaign", w_Campaign)
                    sx_PutString("C_CLIENT", w_Client)
                    sx_PutString("C_NAME", w_Name)
                    sx_PutString("C_VEND", mVend)
                    sx_PutString("C_CONTACT", w_Contact)
                    sx_Commit()
                    sx_Select(mTmp)
                    WOper = WOper + 1
                End If
                sx_Skip(1)
            Loop
            sx_CloseAll()
            'New Campaign Header Master - LOAD BASIC INFO
            Dim c = XUSE(fPCFCAM, "RW")
            sx_AppendBlank()
            sx_PutString("C_Campaign", sNumber.Text)
            sx_PutDateString("C_DATE", sDate.Text)
            sx_PutDateString("C_LIMIT", sLimit.Text)
            sx_PutString("C_CAMP_NM", sCampName.Text)
            sx_PutString("C_TIPO_CLI", sTypeCli.EditText)
            sx_PutString("C_REGION", sRegion.EditText)
            sx_PutString("C_VEND", sVend.EditText)
            sx_PutString("C_OPER", mOper)
            sx_PutString("C_STATUS", "A")
            sx_PutString("C_TIPO_ACT", sTypeAct.EditText)
            If sFollowUp.Checked = True Then
                sx_PutString("C_FOLLOW", "S")
            Else
                sx_PutString("C_FOLLOW", "N")
            End If
            sx_PutString("C_DESCR", sDescr.Text)
            sx_PutDouble("C_COMPRAS", Val(sCompras.Text))
            sx_PutDateString("C_AFTER", sAfter.Text)
            sx_PutString("C_FAMILIAS", sFamilias.Text)

            ' The header's record number is kept so C_ITEMS can be written to this same record
            ' once the activities have been counted.
            Dim RecNum = sx_RecNo()
            sx_Commit()
            sx_Close()
            '=====================================================================
            '2nd Create Activities on PCFMKT
            '=====================================================================
            'Get next number
            XUSE(fPCFCNF, "SHARE")
            sx_GoTop()
            Dim ANum = sx_GetString("R_ACTIVNUM")
            ' The counter in the first PCFCNF record must be eight characters, three prefix
            ' characters and five digits; anything else restarts at ACT00000.
            If Len(Trim(ANum)) <> 8 Then
                ANum = "ACT00000"
            End If
            Dim ANumPref = Mid(ANum, 1, 3)
            Dim ANumSuf As Integer = CType(Mid(ANum, 4, 5), Integer)
            sx_Close()
            Dim ItNum, wTel, wMail
            ItNum = 0
            mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Dim mkt = XUSE(fPCFMKT, "RW")
            sx_Select(mTmp)
            sx_GoTop()
            'New Record
            Do While sx_Eof() = 0
                w_SEL = sx_GetString("SEL")
                If w_SEL = "1" Then
                    ' Each activity number is the current suffix plus one, padded to five digits:
                    ' from ACT00041 the first is ACT00042 and the next ACT00043.
                    Dim NextActNumber As String = ANumPref & Mid(100001 + ANumSuf, 2, 5)
                    w_Campaign = sx_GetString("Campaign")
                    w_Client = sx_GetString("CLIENTE")
                    w_Name = sx_GetString("NOME")
                    mVend = sx_GetString("VEND")
                    w_Contact = sx_GetString("CONTACT")
                    wTel = sx_GetString("Telephone")
                    wMail = sx_GetString("EMAIL")
                    sx_Select(mkt)
                    sx_AppendBlank()
                    sx_PutString("K_CLIENT", w_Client)
                    sx_PutString("K_NAME", w_Name)
                    sx_PutString("K_TYPE_ACT", sTypeAct.EditText)
                    sx_PutString("K_NUMBER", NextActNumber)
                    sx_PutString("K_Campaign", w_Campaign)
                    sx_PutString("K_CAMP_NM", sCampName.Text)
                    sx_PutString("K_ASSUNTO1", sCampName.Text)
                    sx_PutDateString("K_DATE", sDate.Text)
                    sx_PutDateString("K_PEDE_DT", sDate.Text)
                    sx_PutDateString("K_LIMITE", sLimit.Text)
                    sx_PutDateString("K_ENTRY_DT", Today)
                    sx_PutString("K_VEND", sVend.EditText)
                    sx_PutString("K_CONTACT", w_Contact)
                    sx_PutString("K_PHONE", wTel)
                    sx_PutString("K_EMAIL", wMail)
                    ' With follow-up on, the follow date is the campaign limit date; otherwise
                    ' mNoDate is stored.
                    If sFollowUp.Checked = True Then
                        sx_PutString("K_FLUP_IND", "S")
                        sx_PutDateString("K_FOLLOW", sLimit.Text)
                    Else
                        sx_PutString("K_FLUP_IND", "N")
                        sx_PutDateString("K_FOLLOW", mNoDate)
                    End If
                    sx_PutString("K_STATUS", "B")
                    sx_PutDateString("K_STAT_DT", Today)
                    sx_PutString("K_OPER", mOper)
                    sx_Commit()
                    ' The campaign description is passed to xSaveNotes with "K" and this
                    ' activity's number.
                    xSaveNotes("K", NextActNumber, Trim(sDescr.Text))
                    ItNum = ItNum + 1
                    ANumSuf = ANumSuf + 1
                End If
                sx_Select(mTmp)
                sx_Skip(1)
            Loop
            sx_CloseAll()
            Dim p = XUSE(fPCFCAM, "RW")
            ' Reopens the header written above and stores how many activities were created.
            sx_Go(RecNum)
            sx_PutDouble("C_ITEMS", ItNum)
            sx_Commit()
            sx_Close()
            'Store last used activity number
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(1)
            ' ANumSuf already equals the suffix of the last number used, so adding 100000 instead
            ' of 100001 stores that number. After creating ACT00042 to ACT00044 from ACT00041,
            ' ANumSuf is 44 and ACT00044 is saved. With no selected rows the counter is stored
            ' unchanged.
            sx_PutString("R_ACTIVNUM", ANumPref & Mid(100000 + ANumSuf, 2, 5))
            sx_Commit()
            sx_Close()
            Show_Clientes()
            MsgBox("Criou " & Str(ItNum) & " novas Activities", MsgBoxStyle.Information)
            ' Generate is disabled after one run, so the button cannot write the same campaign a
            ' second time.
            btnGera.Enabled = False
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        MsgBox("Print Details desta Campaign Not Implemented Yet")
    End Sub

    Private Sub btnTypeActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTypeActivity.Click
        ' mTabela is set to "K", the same letter xLoadTiposActivity reads, before the table dialog
        ' opens; the activity list is reloaded once it closes.
        mTabela = "K"
        Dim z As New PCFTAB_Tabelas
        z.ShowDialog()
        xLoadTiposActivity()
    End Sub

    Private Sub btnTypeCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTypeCli.Click
        ' Reloads client types, and with them the regions, after the dialog closes, so edits made
        ' there appear in the combos.
        Dim z As New PCFTAB_Tipos_Cli
        z.ShowDialog()
        xLoadTiposCliente()
    End Sub

    Private Sub btnRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegion.Click
        ' Reloads the region combo after the dialog closes.
        Dim zzz As New PCFTAB_Regions
        zzz.ShowDialog()
        xLoadRegioes()
    End Sub

End Class
