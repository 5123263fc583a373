' Builds a stock listing from the product file and opens a report over it. On load, the form fills
' two family pickers. On print, it creates an empty FoxPro-format temporary table, fills it from
' the product file, and then opens CRPrint on a report chosen from the options. A detail run
' (xCriaTempFile, then xExtraiDados) writes one row per selected product into T0000PR2. A summary
' run (xCriaTempFileSum, then xExtraiDadosSum) writes one row per family prefix, with
' stock-weighted totals, into T0000PR6. The create step must come first because each extraction
' reopens w_file exclusively and uses its TmpCdx1 tag, and results pass to the report through the
' globals mResult, mReport, mSelectedSort and mRepName.
Imports Apollo.ApolloAPI
Public Class PCFMAP_PRO_Imprime_Stocks
    ''' <summary>
    ''' Path, without extension, of the temporary table for the current run. btnPrint_Click sets it
    ''' and both extraction methods read it; the create methods take a parameter of the same name.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Fills sFamFrom and sFamTo with the same family code and name rows in PCFFAM1 order, then
    ''' sets the default options. The family area is closed before the form is used, so each
    ''' extraction reopens the files it needs.
    ''' </summary>
    Private Sub PCFPROSEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        XUSE(RobotNet.fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        Call sx_GoTop()
        ' w_line is the row index shared by both pickers, so row n holds the same family in each.
        Dim w_line
        w_line = 0
        Do While sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.ItemText(CInt(w_line), 0) = sx_GetString("F_CODE")
            sFamFrom.ItemText(CInt(w_line), 1) = sx_GetString("F_NAME")
            sFamTo.AddRow()
            sFamTo.ItemText(CInt(w_line), 0) = sx_GetString("F_CODE")
            sFamTo.ItemText(CInt(w_line), 1) = sx_GetString("F_NAME")
            w_line = w_line + 1
            Call sx_Skip(1)
        Loop
        Call sx_Close()
        ' For one specific mContrib value the exclusion list is pre-filled; the user can still
        ' edit it before printing.
        If mContrib = "502012595" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ,EC"
        End If
        ' Defaults are map type 1 (drop zero stock), all families, the first price column and the
        ' overall stock columns.
        sMapType.CheckedIndex = 1
        sSelType.CheckedIndex = 0
        sPrice.CheckedIndex = 0
        sArm.CheckedIndex = 0
    End Sub
    ''' <summary>
    ''' Chooses a detail or summary extraction. Only if that extraction reports rows through mResult
    ''' does it set the report globals and show CRPrint.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor
        ' The price-control type (index 5) always runs as a detail extraction even with sSumario
        ' ticked, because only the detail table holds per-product PVP and PMC.
        If sSumario.Checked = False Or sMapType.CheckedIndex = 5 Then
            w_file = mTempFolder + "T0000PR2"
            Call xCriaTempFile(w_file)
            Call xExtraiDados()
        Else
            w_file = mTempFolder + "T0000PR6"
            Call xCriaTempFileSum(w_file)
            Call xExtraiDadosSum()
        End If
        Me.Cursor = Cursors.Default
        ' The extraction disables these buttons once its validation passes, so they are re-enabled
        ' here; a validation failure exits before disabling them.
        btnPrint.Enabled = True
        btnReturn.Enabled = True
        If mResult = "1" Then
            ' The price-control type is always extracted to the detail file, which this report
            ' reads, even when sSumario is ticked again after sMapType_ValueChanged cleared it.
            If sMapType.CheckedIndex = 5 Then
                mReport = mPath8 + "CR_PCFPRO8.rpt"
                mSelectedSort = "FAM"
            Else
                If sSumario.Checked = False Then
                    mReport = mPath8 + "CR_PCFPRO2.rpt"
                    mSelectedSort = "FAM"
                Else
                    mReport = mPath8 + "CR_PCFPRO6.rpt"
                    mSelectedSort = "FAM_COD"
                End If
            End If
            ' Clears the sub-report, filter and sequence globals so values from an earlier report
            ' run do not carry into CRPrint.
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = False
            ' The report title comes from sMapName, which sArm_ValueChanged rewrites for each
            ' warehouse.
            mRepName = Trim(sMapName.Text)
            Me.Cursor = Cursors.Default
            ' A missing .rpt stops here with the temporary table already filled; nothing is
            ' removed.
            If System.IO.File.Exists(mReport) = False Then
                MsgBox("Report " + mReport + " does not exist", MsgBoxStyle.Critical)
                Exit Sub
            Else
                ' The form is disposed before CRPrint opens, so CRPrint can rely only on the
                ' globals set above and not on this form's controls.
                Me.Dispose()
                Dim frm As CRPrint
                frm = New CRPrint
                frm.ShowDialog()
                frm.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recreates the detail table from nothing: it deletes the old files, defines and creates six
    ''' fields, then reopens the table exclusively to build tag TmpCdx1 and closes it again, leaving
    ''' it empty for xExtraiDados.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        ' File.Delete raises no error when the file is absent, so a first run with no old table
        ' goes ahead.
        System.IO.File.Delete(w_file + ".DBF")
        Dim cdx As String = w_file + ".CDX"
        System.IO.File.Delete(cdx)
        Dim w_fstruct, w_fcriou As Object
        Dim w_fieldcount As Integer
        w_fieldcount = 6
        ' sx_CreateNew is given the field count up front, which must match the six sx_CreateField
        ' calls before sx_CreateExec writes the file.
        w_fcriou = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_fieldcount)
        w_fstruct = sx_CreateField("PRODUTO", "C", 12, 0)
        w_fstruct = sx_CreateField("NOME", "C", 40, 0)
        w_fstruct = sx_CreateField("FAM", "C", 40, 0)
        w_fstruct = sx_CreateField("STOCK", "N", 10, 0)
        ' PVP and PMC keep mDec decimals, while STOCK is stored with no decimals in ten positions.
        w_fstruct = sx_CreateField("PVP", "N", 12, mDec)
        w_fstruct = sx_CreateField("PMC", "N", 12, mDec)
        w_fstruct = sx_CreateExec()
        w_fstruct = sx_Close()
        w_fstruct = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Ordering on FAM+PRODUTO reads rows back grouped by the family label and then by product
        ' code.
        w_fstruct = sx_IndexTag(cdx, "TmpCdx1", "FAM+PRODUTO", 0, 0, "")
        w_fstruct = sx_Close()
    End Function
    ''' <summary>
    ''' Follows the same create, close, reopen and index sequence as xCriaTempFile, but for the
    ''' summary table: a family code, the family label and two stock-weighted totals, indexed on FAM
    ''' alone.
    ''' </summary>
    Public Function xCriaTempFileSum(ByRef w_file As String)
        System.IO.File.Delete(w_file + ".DBF")
        Dim cdx As String = w_file + ".CDX"
        System.IO.File.Delete(cdx)
        Dim w_fstruct, w_fcriou As Object
        Dim w_fieldcount As Integer
        w_fieldcount = 4
        w_fcriou = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_fieldcount)
        ' FAM_COD is five wide, the same as the five-character limit the extraction puts on a
        ' typed family length.
        w_fstruct = sx_CreateField("FAM_COD", "C", 5, 0)
        w_fstruct = sx_CreateField("FAM", "C", 40, 0)
        w_fstruct = sx_CreateField("PVP", "N", 12, mDec)
        w_fstruct = sx_CreateField("PMC", "N", 12, mDec)
        w_fstruct = sx_CreateExec()
        w_fstruct = sx_Close()
        w_fstruct = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        w_fstruct = sx_IndexTag(cdx, "TmpCdx1", "FAM", 0, 0, "")
        w_fstruct = sx_Close()
    End Function

    ''' <summary>
    ''' Validates the family selection, then walks every product record once. For each it works out
    ''' stock, price and family label, decides inclusion and appends included products to the
    ''' temporary table. Afterwards it removes excluded prefixes and sets mResult to "1" only when
    ''' rows remain.
    ''' </summary>
    Public Function xExtraiDados()
        Dim w_classlen, w_exclen, w_stk, w_qtd, w_keep, w_stkini, w_stkcon
        Dim w_inati, w_istk, w_pr1, w_pr2, w_pr3, w_pr4, w_pr5, w_pr6, w_pr, w_mar, w_order, w_stkmin
        ' w_classlen is how many leading characters of a product code count as its family:
        ' mClassLen for all families, the typed length for a range, or the first entry's length
        ' for a list.
        If sSelType.CheckedIndex = 0 Then
            w_classlen = mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then
            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / until", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            ' Equal lengths are required because the range test compares prefixes of w_classlen
            ' characters as plain strings.
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / until têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            ' This is a string comparison: with From "AB" and To "AD", the prefixes "AB", "AC" and
            ' "AD" pass the later range test.
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia until", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            w_classlen = Len(Trim(sFamFrom.EditText))
        ElseIf sSelType.CheckedIndex = 2 Then
            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            ' Only the first list entry sets the prefix length. For "AB,CD" the comma is at
            ' position 3, so w_classlen is 2, and every entry is taken to be that long.
            If InStr(sFam.Text, ",", 0) > 0 Then
                w_classlen = InStr(sFam.Text, ",", 0) - 1
            Else
                w_classlen = Len(Trim(sFam.Text))
                ' The five-character cap applies only to a single-entry list; with a comma, the
                ' first entry's length is taken as it stands.
                If w_classlen > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    mResult = "0"
                    Exit Function
                End If
            End If
        End If
        ' The exclusion prefix length is found the same way, so "AL,BK" gives w_exclen 2. An empty
        ' list gives 0, and the clean-up pass below is then skipped.
        If InStr(sExclude.Text, ",", 0) > 0 Then
            w_exclen = InStr(sExclude.Text, ",", 0) - 1
        Else
            w_exclen = Len(Trim(sExclude.Text))
            If w_exclen > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        ' Buttons are disabled only after validation, so every early exit above leaves them
        ' usable.
        btnPrint.Enabled = False
        btnReturn.Enabled = False

        Dim s, w_area_cli, w_area_art, w_area_fam, w_area_tmp
        Dim w_articulo, w_descr, w_exist, w_desl, w_fam
        Dim w_id, w_ocorre, w_incl, w_first
        Dim w_tipo_doc, w_cod_doc1, w_cod_doc2
        Dim w_cont1, w_cont2, w_class, w_flag, w_pvp, w_pmc
        Dim w_pos, w_tmp, w_cond_stk, w_cond_doc, w_cond_desc, w_cond_txt
        ' Three work areas stay open together. Each read or write below first selects the right
        ' one with sx_Select, because the sx_Get and sx_Put calls act on the current area.
        w_area_cli = XUSE(RobotNet.fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_area_fam = XUSE(RobotNet.fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        ' Opens the table made by xCriaTempFile exclusively, so no other holder may have it open.
        w_area_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        s = sx_Select(w_area_cli)
        Call sx_GoTop()
        Dim w_Tcont
        Dim w_Tincl
        Dim w_faseaux, w_fase
        w_Tcont = 0
        w_Tincl = 0
        w_fase = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_fase
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        Do While sx_Eof() = 0
            w_Tcont = w_Tcont + 1
            ' Progress is counted in blocks of 50 records against a 250-block bar. After 12,500
            ' records the phase label advances and the counter resets to 50, so the next update,
            ' at record 100 of the new phase, shows block 2.
            If w_Tcont Mod 50 = 0 Then
                w_faseaux = CInt(w_Tcont / 50)
                If w_faseaux >= UltraProgressBar1.Maximum Then
                    w_Tcont = 50
                    w_faseaux = 0
                    w_fase = w_fase + 1
                    lblFase.Text = "Fase " & w_fase
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_faseaux
                UltraProgressBar1.Refresh()
            End If

            mProduct = sx_GetString("P_PRODUCT")
            w_descr = sx_GetString("P_NAME")
            ' Stock is the opening quantity plus the movement quantity: index 0 reads the overall
            ' columns, and indexes 1 to 10 read the INIT and QUAN columns named in each branch.
            If sArm.CheckedIndex = 0 Then
                w_stk = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ElseIf sArm.CheckedIndex = 1 Then
                w_stk = sx_GetDouble("P_INIT_A") + sx_GetDouble("P_QUAN_A")
            ElseIf sArm.CheckedIndex = 2 Then
                w_stk = sx_GetDouble("P_INIT_B") + sx_GetDouble("P_QUAN_B")
            ElseIf sArm.CheckedIndex = 3 Then
                w_stk = sx_GetDouble("P_INIT_C") + sx_GetDouble("P_QUAN_C")
            ElseIf sArm.CheckedIndex = 4 Then
                w_stk = sx_GetDouble("P_INIT_D") + sx_GetDouble("P_QUAN_D")
            ElseIf sArm.CheckedIndex = 5 Then
                w_stk = sx_GetDouble("P_INIT_E") + sx_GetDouble("P_QUAN_E")
            ElseIf sArm.CheckedIndex = 6 Then
                w_stk = sx_GetDouble("P_INIT_F") + sx_GetDouble("P_QUAN_F")
            ElseIf sArm.CheckedIndex = 7 Then
                w_stk = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_G")
            ElseIf sArm.CheckedIndex = 8 Then
                w_stk = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_H")
            ElseIf sArm.CheckedIndex = 9 Then
                w_stk = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_I")
            ElseIf sArm.CheckedIndex = 10 Then
                w_stk = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_J")
            End If

            ' There is no Else, and w_pvp is not reset per record, so an sPrice index outside 0 to
            ' 5 leaves the value from the previous product.
            Select Case sPrice.CheckedIndex
                Case 0
                    w_pvp = sx_GetDouble("P_VEN1E")
                Case 1
                    w_pvp = sx_GetDouble("P_VEN2E")
                Case 2
                    w_pvp = sx_GetDouble("P_VEN3E")
                Case 3
                    w_pvp = sx_GetDouble("P_VEN4E")
                Case 4
                    w_pvp = sx_GetDouble("P_VEN5E")
                Case 5
                    w_pvp = sx_GetDouble("P_VEN6E")
            End Select

            w_pmc = sx_GetDouble("P_EPMC")
            w_order = sx_GetDouble("P_ORDER")
            w_stkmin = sx_GetDouble("P_STK_MIN")
            ' The family key is the first w_classlen characters of the product code. It is looked
            ' up in the family file to build a label such as "AB - name", falling back to the bare
            ' key when no family matches.
            w_keep = Mid(mProduct, 1, w_classlen)
            s = sx_Select(w_area_fam)
            Call sx_Seek(w_keep)
            If sx_Eof() = 0 Then
                w_fam = Trim(w_keep) + " - " + sx_GetString("F_NAME")
            Else
                w_fam = w_keep
            End If
            ' The product area is selected again so the filters, the later reads and the final
            ' skip act on the product record.
            s = sx_Select(w_area_cli)
            w_incl = True
            ' The range test compares prefixes as strings. The list test searches for the prefix
            ' anywhere in the whole list text, so the list is never split on commas.
            If sSelType.CheckedIndex = 1 Then
                If w_keep < Trim(sFamFrom.EditText) Or w_keep > Trim(sFamTo.EditText) Then
                    w_incl = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                If InStr(Trim(sFam.Text), w_keep, 0) = 0 Then
                    w_incl = False
                End If
            End If
            ' Type 0 keeps every stock value. Type 1 drops zero stock, type 2 keeps only negative
            ' stock, type 3 keeps stock below P_ORDER, type 4 keeps stock below P_STK_MIN, and
            ' type 5 is the price check below.
            If sMapType.CheckedIndex = 1 Then
                If w_stk = 0 Then
                    w_incl = False
                End If
            ElseIf sMapType.CheckedIndex = 2 Then
                If w_stk >= 0 Then
                    w_incl = False
                End If
            ElseIf sMapType.CheckedIndex = 3 Then
                If w_stk >= w_order Then
                    w_incl = False
                End If
            ElseIf sMapType.CheckedIndex = 4 Then
                If w_stk >= w_stkmin Then
                    w_incl = False
                End If
            ElseIf sMapType.CheckedIndex = 5 Then
                w_pmc = sx_GetDouble("P_EPMC")
                Select Case sPrice.CheckedIndex
                    Case 0
                        w_pvp = sx_GetDouble("P_VEN1E")
                    Case 1
                        w_pvp = sx_GetDouble("P_VEN2E")
                    Case 2
                        w_pvp = sx_GetDouble("P_VEN3E")
                    Case 3
                        w_pvp = sx_GetDouble("P_VEN4E")
                    Case 4
                        w_pvp = sx_GetDouble("P_VEN5E")
                    Case 5
                        w_pvp = sx_GetDouble("P_VEN6E")
                End Select
                ' Products lacking either price are dropped. Otherwise the markup of sale price
                ' over PMC, in percent, is compared with sLim: PVP 115 and PMC 100 give 15.00,
                ' kept at the default limit 15, while PVP 120 gives 20.00 and is dropped.
                If w_pmc <> 0 And w_pvp <> 0 Then
                    If Round(((w_pvp * 100) / w_pmc) - 100, 2) > sLim.Text Then
                        w_incl = False
                    End If
                Else
                    w_incl = False
                End If
            End If

            ' Each included product becomes one committed row in the temporary area, after which
            ' the product area is selected again for the skip.
            If w_incl = True Then
                w_Tincl = w_Tincl + 1
                s = sx_Select(w_area_tmp)
                Call sx_AppendBlank()
                Call sx_PutString("PRODUTO", mProduct)
                Call sx_PutString("NOME", w_descr)
                Call sx_PutString("FAM", w_fam)
                Call sx_PutDouble("STOCK", w_stk)
                Call sx_PutDouble("PVP", w_pvp)
                Call sx_PutDouble("PMC", w_pmc)
                Call sx_Commit()
            End If
            s = sx_Select(w_area_cli)
            Call sx_Skip(1)
        Loop
        ' All areas are closed so the temporary table can be reopened exclusively for the
        ' clean-up.
        Call sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        'Limpa temp file
        If Trim(sExclude.Text) <> "" Then
            ' Deletes rows whose first w_exclen characters of PRODUTO appear anywhere in the
            ' exclusion text. With "AL,BK", product "ALX01" yields "AL" and is removed.
            Dim w_excl As String = Trim(sExclude.Text)
            w_area_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Call sx_SetOrder(sx_TagArea("TmpCdx1"))
            Call sx_SetDeleted(-1)
            Call sx_GoTop()
            Do While sx_Eof() = 0
                w_keep = Mid(sx_GetString("PRODUTO"), 1, w_exclen)
                If InStr(w_excl, w_keep, 0) > 0 Then
                    Call sx_Delete()
                End If
                Call sx_Skip(1)
            Loop
            ' sx_Pack removes the deleted rows, so sx_RecCount then gives the remaining rows, and
            ' that count replaces w_Tincl for mResult and the message.
            Call sx_Pack()
            w_Tincl = sx_RecCount()
            Call sx_Close()
        End If
        ' mResult "1" is what lets btnPrint_Click go on to the report; with zero rows it stays "0"
        ' and no report opens.
        If w_Tincl = 0 Then
            mResult = "0"
        Else
            mResult = "1"
        End If

        MsgBox("Extraiu " + Str(w_Tincl) + " registos", MsgBoxStyle.Information)
    End Function

    ''' <summary>
    ''' Uses the same validation and set-up as xExtraiDados, but groups consecutive product records
    ''' that share a family prefix. It writes one row per group holding the sums of stock times PMC
    ''' and stock times sale price over the included products.
    ''' </summary>
    Public Function xExtraiDadosSum()
        Dim w_classlen, w_exclen, w_stk, w_qtd, w_keep, w_stkini, w_stkcon
        Dim w_inati, w_istk, w_pr1, w_pr2, w_pr3, w_pr4, w_pr5, w_pr6, w_pr, w_mar, w_order, w_stkmin, w_pvp2
        If sSelType.CheckedIndex = 0 Then
            w_classlen = mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then
            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / until", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / until têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia until", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            w_classlen = Len(Trim(sFamFrom.EditText))
        ElseIf sSelType.CheckedIndex = 2 Then
            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
            If InStr(sFam.Text, ",", 0) > 0 Then
                w_classlen = InStr(sFam.Text, ",", 0) - 1
            Else
                w_classlen = Len(Trim(sFam.Text))
                If w_classlen > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    mResult = "0"
                    Exit Function
                End If
            End If
        End If
        If InStr(sExclude.Text, ",", 0) > 0 Then
            w_exclen = InStr(sExclude.Text, ",", 0) - 1
        Else
            w_exclen = Len(Trim(sExclude.Text))
            If w_exclen > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        btnPrint.Enabled = False
        btnReturn.Enabled = False

        Dim s, w_area_cli, w_area_art, w_area_fam, w_area_tmp
        Dim w_articulo, w_descr, w_exist, w_desl, w_fam
        Dim w_id, w_ocorre, w_incl, w_first
        Dim w_tipo_doc, w_cod_doc1, w_cod_doc2
        Dim w_cont1, w_cont2, w_class, w_flag, w_pvp, w_pmc
        Dim w_pos, w_tmp, w_cond_stk, w_cond_doc, w_cond_desc, w_cond_txt
        w_area_cli = XUSE(RobotNet.fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_area_fam = XUSE(RobotNet.fPCFFAM, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFFAM1"))
        w_area_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))
        s = sx_Select(w_area_cli)
        Call sx_GoTop()
        Dim w_Tcont
        Dim w_Tincl
        Dim w_faseaux, w_fase
        w_Tcont = 0
        w_Tincl = 0
        w_fase = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_fase
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        Do While sx_Eof() = 0

            ' The outer loop starts a group at the current product and the inner loop consumes
            ' each following record with the same prefix. A family therefore yields a single row
            ' only when the PCFPRO1 order keeps its prefix contiguous.
            w_keep = Mid(sx_GetString("P_PRODUCT"), 1, w_classlen)
            s = sx_Select(w_area_fam)
            Call sx_Seek(w_keep)
            If sx_Eof() = 0 Then
                w_fam = Trim(w_keep) + " - " + sx_GetString("F_NAME")
            Else
                w_fam = w_keep
            End If
            ' Totals restart at zero for each group.
            w_pmc = 0
            w_pvp = 0
            s = sx_Select(w_area_cli)
            ' The family lookup above left the family area current, which is why the product area
            ' is selected before this loop; the loop then stays in it.
            Do While Mid(sx_GetString("P_PRODUCT"), 1, w_classlen) = w_keep And sx_Eof() = 0

                w_Tcont = w_Tcont + 1
                If w_Tcont Mod 50 = 0 Then
                    w_faseaux = CInt(w_Tcont / 50)
                    If w_faseaux >= UltraProgressBar1.Maximum Then
                        w_Tcont = 50
                        w_faseaux = 0
                        w_fase = w_fase + 1
                        lblFase.Text = "Fase " & w_fase
                        lblFase.Refresh()
                    End If
                    UltraProgressBar1.Value = w_faseaux
                    UltraProgressBar1.Refresh()
                End If

                ' The family filter is applied to each record, so a group outside the filter still
                ' reaches the append below with both totals at zero.
                w_incl = True
                If sSelType.CheckedIndex = 1 Then
                    If w_keep < Trim(sFamFrom.EditText) Or w_keep > Trim(sFamTo.EditText) Then
                        w_incl = False
                    End If
                ElseIf sSelType.CheckedIndex = 2 Then
                    If InStr(Trim(sFam.Text), w_keep, 0) = 0 Then
                        w_incl = False
                    End If
                End If
                If sArm.CheckedIndex = 0 Then
                    w_stk = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                ElseIf sArm.CheckedIndex = 1 Then
                    w_stk = sx_GetDouble("P_INIT_A") + sx_GetDouble("P_QUAN_A")
                ElseIf sArm.CheckedIndex = 2 Then
                    w_stk = sx_GetDouble("P_INIT_B") + sx_GetDouble("P_QUAN_B")
                ElseIf sArm.CheckedIndex = 3 Then
                    w_stk = sx_GetDouble("P_INIT_C") + sx_GetDouble("P_QUAN_C")
                ElseIf sArm.CheckedIndex = 4 Then
                    w_stk = sx_GetDouble("P_INIT_D") + sx_GetDouble("P_QUAN_D")
                ElseIf sArm.CheckedIndex = 5 Then
                    w_stk = sx_GetDouble("P_INIT_E") + sx_GetDouble("P_QUAN_E")
                ElseIf sArm.CheckedIndex = 6 Then
                    w_stk = sx_GetDouble("P_INIT_F") + sx_GetDouble("P_QUAN_F")
                ElseIf sArm.CheckedIndex = 7 Then
                    w_stk = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_G")
                ElseIf sArm.CheckedIndex = 8 Then
                    w_stk = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_H")
                ElseIf sArm.CheckedIndex = 9 Then
                    w_stk = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_I")
                ElseIf sArm.CheckedIndex = 10 Then
                    w_stk = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_J")
                End If
                w_order = sx_GetDouble("P_ORDER")
                w_stkmin = sx_GetDouble("P_STK_MIN")
                ' Types 1 to 4 use the same stock conditions as xExtraiDados; type 5 is not tested
                ' here because btnPrint_Click always sends it to the detail run.
                If sMapType.CheckedIndex = 1 Then
                    If w_stk = 0 Then
                        w_incl = False
                    End If
                ElseIf sMapType.CheckedIndex = 2 Then
                    If w_stk >= 0 Then
                        w_incl = False
                    End If
                ElseIf sMapType.CheckedIndex = 3 Then
                    If w_stk >= w_order Then
                        w_incl = False
                    End If
                ElseIf sMapType.CheckedIndex = 4 Then
                    If w_stk >= w_stkmin Then
                        w_incl = False
                    End If
                End If
                If w_incl = True Then
                    Dim w_pmcp
                    w_pmcp = sx_GetDouble("P_EPMC")
                    Select Case sPrice.CheckedIndex
                        Case 0
                            w_pvp2 = sx_GetDouble("P_VEN1E")
                        Case 1
                            w_pvp2 = sx_GetDouble("P_VEN2E")
                        Case 2
                            w_pvp2 = sx_GetDouble("P_VEN3E")
                        Case 3
                            w_pvp2 = sx_GetDouble("P_VEN4E")
                        Case 4
                            w_pvp2 = sx_GetDouble("P_VEN5E")
                        Case 5
                            w_pvp2 = sx_GetDouble("P_VEN6E")
                    End Select
                    ' Totals are weighted by stock: 10 units at PMC 2.50 and sale price 4.00 add
                    ' 25.00 to PMC and 40.00 to PVP, and negative stock subtracts.
                    w_pmc = w_pmc + w_stk * w_pmcp
                    w_pvp = w_pvp + w_stk * w_pvp2
                    ' w_Tincl counts included products, not summary rows, and it alone decides
                    ' mResult when the exclusion list is empty.
                    w_Tincl = w_Tincl + 1
                End If
                Call sx_Skip(1)
            Loop

            ' One row is appended per group whether or not any product in it was included.
            s = sx_Select(w_area_tmp)
            Call sx_AppendBlank()
            Call sx_PutString("FAM_COD", w_keep)
            Call sx_PutString("FAM", w_fam)
            Call sx_PutDouble("PVP", w_pvp)
            Call sx_PutDouble("PMC", w_pmc)
            Call sx_Commit()
            s = sx_Select(w_area_cli)
        Loop
        Call sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        'Limpa temp file
        If Trim(sExclude.Text) <> "" Then
            Dim w_excl As String = Trim(sExclude.Text)
            w_area_tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Call sx_SetOrder(sx_TagArea("TmpCdx1"))
            Call sx_SetDeleted(-1)
            Call sx_GoTop()
            Do While sx_Eof() = 0
                ' This pass tests the stored family code rather than the product code, using the
                ' same prefix length w_exclen.
                w_keep = Mid(sx_GetString("FAM_COD"), 1, w_exclen)
                If InStr(w_excl, w_keep, 0) > 0 Then
                    Call sx_Delete()
                End If
                Call sx_Skip(1)
            Loop
            Call sx_Pack()
            ' After packing, the count becomes the number of summary rows that remain.
            w_Tincl = sx_RecCount()
            Call sx_Close()
        End If
        If w_Tincl = 0 Then
            mResult = "0"
        Else
            mResult = "1"
        End If

        MsgBox("Extraiu " + Str(w_Tincl) + " registos", MsgBoxStyle.Information)
    End Function


    ''' <summary>
    ''' Return closes the form without extracting or printing.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Enables only the inputs the chosen selection mode reads: the range pickers for 1, the typed
    ''' list for 2, and neither for 0.
    ''' </summary>
    Private Sub sSelType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSelType.ValueChanged
        If sSelType.CheckedIndex = 0 Then
            sFamFrom.Enabled = False
            sFamTo.Enabled = False
            sFam.ReadOnly = True
        ElseIf sSelType.CheckedIndex = 1 Then
            sFamFrom.Enabled = True
            sFamTo.Enabled = True
            sFam.ReadOnly = True
        ElseIf sSelType.CheckedIndex = 2 Then
            sFamFrom.Enabled = False
            sFamTo.Enabled = False
            sFam.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the title that btnPrint_Click copies into mRepName; index 0 gives the title for all
    ''' warehouses together.
    ''' </summary>
    Private Sub sArm_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sArm.ValueChanged
        If sArm.CheckedIndex = 0 Then
            sMapName.Text = "List of Stocks"
        ElseIf sArm.CheckedIndex = 1 Then
            sMapName.Text = "List of Stocks - Armazém A"
        ElseIf sArm.CheckedIndex = 2 Then
            sMapName.Text = "List of Stocks - Armazém B"
        ElseIf sArm.CheckedIndex = 3 Then
            sMapName.Text = "List of Stocks - Armazém C"
        ElseIf sArm.CheckedIndex = 4 Then
            sMapName.Text = "List of Stocks - Armazém D"
        ElseIf sArm.CheckedIndex = 5 Then
            sMapName.Text = "List of Stocks - Armazém E"
        ElseIf sArm.CheckedIndex = 6 Then
            sMapName.Text = "List of Stocks - Armazém F"
        ElseIf sArm.CheckedIndex = 7 Then
            sMapName.Text = "List of Stocks - Armazém G"
        ElseIf sArm.CheckedIndex = 8 Then
            sMapName.Text = "List of Stocks - Armazém H"
        ElseIf sArm.CheckedIndex = 9 Then
            sMapName.Text = "List of Stocks - Armazém I"
        ElseIf sArm.CheckedIndex = 10 Then
            sMapName.Text = "List of Stocks - Armazém J"
        End If
    End Sub

    ''' <summary>
    ''' Price-control mode (5) clears sSumario so the run starts as a detail extraction, and shows
    ''' sLim with a default markup limit of 15 percent. Other modes hide sLim, and its value then
    ''' goes unused.
    ''' </summary>
    Private Sub sMapType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 5 Then
            sSumario.Checked = False
            sLim.Visible = True
            sLim.Text = 15
        Else
            sLim.Visible = False
        End If
    End Sub

End Class
