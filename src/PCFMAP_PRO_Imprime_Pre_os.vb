' Builds a price-list report. On load, the form fills the family pickers and the price-column
' choices, and loads six column labels for the current operator from PCFOPE. On print,
' xCriaTempFile recreates an empty temporary DBF indexed on FAM+PRODUTO. xExtraiDados then walks
' PCFPRO, filters products by family and stock, writes six chosen prices per product and can
' delete excluded code prefixes. btnPrint_Click sets w_file before both calls and reads the
' outcome from mResult; only on "1" are the labels saved back and the report launched.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_PRO_Imprime_Preços
    ''' <summary>
    ''' Base path of the temporary table, without extension; both the .DBF and the .CDX names are
    ''' built from it.
    ''' </summary>
    Private w_file As String

    Private Sub PCFPRO_Imprime_Preços_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer


        ' Both family grids get identical rows in PCFFAM1 order, with code in column 0 and name in
        ' column 1; the shared counter i keeps each row index aligned in the two grids.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        sx_GoTop()
        i = 0
        Do While sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.ItemText(i, 0) = sx_GetString("F_CODE")
            sFamFrom.ItemText(i, 1) = sx_GetString("F_NAME")
            sFamTo.AddRow()
            sFamTo.ItemText(i, 0) = sx_GetString("F_CODE")
            sFamTo.ItemText(i, 1) = sx_GetString("F_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' For one specific mContrib value a fixed exclusion list is preset; otherwise sExclude
        ' keeps whatever text it already had.
        If mContrib = "502012595" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ"
        End If

        sStock.Checked = True
        ' Index 0 selects all families, which is also the mode where xExtraiDados asks for no
        ' family input.
        sSelType.CheckedIndex = 0


        ' Entry 0 is blank, and choosing it for a column means xExtraiDados writes no price into
        ' that PRC field. The array has nine slots but only 0 to 7 are filled and added.
        Dim wListaPrecos(8) As String
        wListaPrecos(0) = "       "
        wListaPrecos(1) = "Price 1"
        wListaPrecos(2) = "Price 2"
        wListaPrecos(3) = "Price 3"
        wListaPrecos(4) = "Price 4"
        wListaPrecos(5) = "Price 5"
        wListaPrecos(6) = "Price 6"
        wListaPrecos(7) = "PMC"

        'limpa
        sField1.Items.Clear()
        sField2.Items.Clear()
        sField3.Items.Clear()
        sField4.Items.Clear()
        sField5.Items.Clear()
        sField6.Items.Clear()

        For i = 0 To 7
            sField1.Items.Add(wListaPrecos(i))
            sField2.Items.Add(wListaPrecos(i))
            sField3.Items.Add(wListaPrecos(i))
            sField4.Items.Add(wListaPrecos(i))
            sField5.Items.Add(wListaPrecos(i))
            sField6.Items.Add(wListaPrecos(i))
        Next i

        ' Defaults map column n to Price n; PMC is offered but not preselected.
        sField1.Text = wListaPrecos(1)
        sField2.Text = wListaPrecos(2)
        sField3.Text = wListaPrecos(3)
        sField4.Text = wListaPrecos(4)
        sField5.Text = wListaPrecos(5)
        sField6.Text = wListaPrecos(6)




        ' The operator table is opened exclusive and reindexed before seeking, and it is closed on
        ' both branches.
        XUSE(fPCFOPE, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Reindex()
        ' The key is mOper padded and cut to exactly four characters, e.g. "AB" becomes "AB  " and
        ' "ABCDE" becomes "ABCD".
        sx_Seek(Mid(mOper & Space(4), 1, 4))
        If sx_Found() <> 0 Then
            sCol1.Text = sx_GetString("O_LABEL1")
            sCol2.Text = sx_GetString("O_LABEL2")
            sCol3.Text = sx_GetString("O_LABEL3")
            sCol4.Text = sx_GetString("O_LABEL4")
            sCol5.Text = sx_GetString("O_LABEL5")
            sCol6.Text = sx_GetString("O_LABEL6")
            sx_Close()
        Else
            sx_Close()
            ' With no operator record the labels are cleared, and btnPrint_Click will later find
            ' no record to update either.
            sCol1.Text = ""
            sCol2.Text = ""
            sCol3.Text = ""
            sCol4.Text = ""
            sCol5.Text = ""
            sCol6.Text = ""
        End If

        sMapName.Text = "List of Preços"

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' w_file must be set here before xCriaTempFile and xExtraiDados, which both reach the
        ' table through it; mTempFolder is joined directly, so it must already end with a path
        ' separator.
        w_file = mTempFolder & "T0000PR1"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' mResult is "1" only when xExtraiDados passed validation and finished the extraction; on
        ' "0" the form stays open and only the cursor is restored.
        If mResult = "1" Then
            'grava opções
            mCol1 = Trim(sCol1.Text)
            mCol2 = Trim(sCol2.Text)
            mCol3 = Trim(sCol3.Text)
            mCol4 = Trim(sCol4.Text)
            mCol5 = Trim(sCol5.Text)
            mCol6 = Trim(sCol6.Text)
            XUSE(fPCFOPE, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_Reindex()
            sx_Seek(Mid(mOper + Space(4), 1, 4))
            If sx_Found() <> 0 Then
                sx_PutString("O_LABEL1", mCol1)
                sx_PutString("O_LABEL2", mCol2)
                sx_PutString("O_LABEL3", mCol3)
                sx_PutString("O_LABEL4", mCol4)
                sx_PutString("O_LABEL5", mCol5)
                sx_PutString("O_LABEL6", mCol6)
                sx_Close()
            Else
                sx_Close()
            End If

            ' The report is configured through module-level variables rather than parameters; the
            ' sort is FAM, matching the temp table's index tag.
            mReport = mPath8 & "CR_PCFPRO1.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = "FAM"
            mRepName = Trim(sMapName.Text)
            Me.Cursor = Cursors.Default


            ' xExtraiDados disabled both buttons, so they are re-enabled here to let the user
            ' retry or leave when the report file is missing.
            If Not File.Exists(mReport) Then
                MsgBox("Report " & mReport & " does not exist", _
                    MsgBoxStyle.Critical, Nothing)
                btnPrint.Enabled = True
                btnReturn.Enabled = True
                Exit Sub
            End If
            ' This form is disposed before the print dialog opens; the dialog is modal, and its
            ' own Dispose runs after it closes.
            Me.Dispose()
            Dim frmPrint As New CRPrint
            frmPrint.ShowDialog()
            frmPrint.Dispose()

        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Removes any previous .DBF and .CDX of the same base name and creates the table with the
    ''' columns below. It then reopens the table exclusively only to build the TmpCdx1 tag, and
    ''' leaves it closed, so xExtraiDados must reopen it.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_temp As String
        Dim w_result

        File.Delete(w_file + ".DBF")
        w_temp = w_file + ".CDX"
        File.Delete(w_temp)

        w_result = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 9)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        ' FAM is 55 characters because it holds the family code plus " - " and the family name,
        ' not just the code.
        sx_CreateField("FAM", "C", 55, 0)
        ' Price columns have a 12-character numeric width with mDec decimals.
        sx_CreateField("PRC1", "N", 12, mDec)
        sx_CreateField("PRC2", "N", 12, mDec)
        sx_CreateField("PRC3", "N", 12, mDec)
        sx_CreateField("PRC4", "N", 12, mDec)
        sx_CreateField("PRC5", "N", 12, mDec)
        sx_CreateField("PRC6", "N", 12, mDec)
        sx_CreateExec()
        sx_Close()
        w_result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Ordering by FAM+PRODUTO groups the rows by family label, then by product code.
        w_result = sx_IndexTag(w_temp, "TmpCdx1", "FAM+PRODUTO", 0, 0, "")
        sx_Close()
    End Function

    Function xExtraiDados()

        Dim w_usePCFPRO As Short, w_usePCFFAM As Short
        Dim w_useTemp As Short, w_select As Boolean
        Dim w_reccount As Integer
        Dim w_Fam As Object, w_Exclude As Object

        ' w_Fam ends up as the number of leading product-code characters treated as the family.
        ' Each failed check sets mResult to "0" and returns before any table is opened or any
        ' button is disabled.
        If sSelType.CheckedIndex = 0 Then
            w_Fam = mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then
            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / until", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                mResult = "0"
                Exit Function
            End If
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / until têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                mResult = "0"
                Exit Function
            End If
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia until", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                mResult = "0"
                Exit Function
            End If
            ' Range mode uses the common length of both bounds, e.g. "01" to "09" gives 2, so each
            ' product's first two characters are compared as text.
            w_Fam = Len(Trim(sFamFrom.EditText))
        ElseIf sSelType.CheckedIndex = 2 Then
            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                mResult = "0"
                Exit Function
            End If
            ' In list mode the length of the first entry sets the prefix length, e.g. "AB,CD"
            ' gives InStr 3 and w_Fam 2; a single entry is limited to 5 characters.
            If InStr(sFam.Text, ",") > 0 Then
                w_Fam = InStr(sFam.Text, ",") - 1
            Else
                w_Fam = Len(Trim(sFam.Text))
                If w_Fam > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                    mResult = "0"
                    Exit Function
                End If
            End If
        End If

        ' The exclusion prefix length is found the same way, e.g. the preset list gives 2; an
        ' empty list gives 0 and the exclusion pass below is skipped.
        If InStr(sExclude.Text, ",") > 0 Then
            w_Exclude = InStr(sExclude.Text, ",") - 1
        Else
            w_Exclude = Len(Trim(sExclude.Text))
            If w_Exclude > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                mResult = "0"
                Exit Function
            End If
        End If

        btnPrint.Enabled = False
        btnReturn.Enabled = False
        ' Three work areas stay open at once and the loop switches among them with sx_Select; each
        ' sx_SetOrder applies to the area opened just before it.
        w_usePCFPRO = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_usePCFFAM = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        w_useTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(w_usePCFPRO)
        sx_GoTop()
        w_reccount = 0
        Dim w_rec As Object = 0
        Dim w_Fase As Object = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_Fase
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        ' The bar runs from 0 to 250 and moves once per 50 products. When it would reach 250,
        ' after 12,500 products in a phase, it restarts and the Fase label goes up by one.
        UltraProgressBar1.Maximum = 250        ' VALOR DA BARRA = 250
        Do While sx_Eof() = 0
            w_rec = w_rec + 1
            If w_rec Mod 50 = 0 Then

                Dim w_percent As Object = CInt(w_rec / 50)
                If w_percent >= UltraProgressBar1.Maximum Then
                    ' Resetting to 50 rather than 0 means the next update, 50 records later at
                    ' w_rec 100, shows value 2.
                    w_rec = 50
                    w_percent = 0
                    w_Fase = w_Fase + 1
                    lblFase.Text = "Fase " & w_Fase
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = w_percent
                UltraProgressBar1.Refresh()
            End If
            mProduct = sx_GetString("P_PRODUCT")
            Dim w_Nome As Object = sx_GetString("P_NAME")
            ' The stock filter below rejects a product when this sum of opening stock and quantity
            ' is zero.
            Dim w_stock As Object = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ' The family key is the first w_Fam characters of the product code; for a shorter code
            ' Mid returns the whole code.
            Dim w_Family As Object = Mid(mProduct, 1, w_Fam)
            sx_Select(w_usePCFFAM)
            sx_Seek(w_Family)
            Dim w_Fam1 As Object
            ' When the seek leaves the cursor before end of file, the family name is appended for
            ' the FAM column; otherwise FAM holds only the raw prefix.
            If sx_Eof() = 0 Then
                w_Fam1 = Trim(w_Family) & " - " & sx_GetString("F_NAME")
            Else
                w_Fam1 = w_Family
            End If
            ' The product area must be current again before reading prices and before the skip at
            ' the end of the loop.
            sx_Select(w_usePCFPRO)
            Dim w_Prc1 As Object = sx_GetDouble("P_VEN1E")
            Dim w_Prc2 As Object = sx_GetDouble("P_VEN2E")
            Dim w_Prc3 As Object = sx_GetDouble("P_VEN3E")
            Dim w_Prc4 As Object = sx_GetDouble("P_VEN4E")
            Dim w_Prc5 As Object = sx_GetDouble("P_VEN5E")
            Dim w_Prc6 As Object = sx_GetDouble("P_VEN6E")
            Dim w_PMC As Object = sx_GetDouble("P_EPMC")
            w_select = True
            If sSelType.CheckedIndex = 1 Then
                ' Bounds are inclusive and compared as text, e.g. prefix "05" passes for "01" to
                ' "09".
                If w_Family < Trim(sFamFrom.EditText) Or w_Family > Trim(sFamTo.EditText) Then
                    w_select = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                ' A family is accepted when its prefix occurs anywhere in the list text, as a
                ' substring match on the whole comma-separated string.
                If InStr(Trim(sFam.Text), w_Family) = 0 Then
                    w_select = False
                End If
            End If
            If sStock.Checked = True And w_stock = 0 Then
                w_select = False
            End If
            ' Only selected products are appended to the temp table; w_reccount counts them.
            If w_select = True Then
                w_reccount = w_reccount + 1
                sx_Select(w_useTemp)
                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("NOME", w_Nome)
                sx_PutString("FAM", w_Fam1)

                ' Each of the six PRC columns is filled from whichever source its combo names. A
                ' blank or unmatched text makes no put call, so the column keeps the value left by
                ' sx_AppendBlank.
                If sField1.Text = "Price 1" Then
                   sx_PutDouble("PRC1", w_Prc1)
                ElseIf sField1.Text = "Price 2" Then
                   sx_PutDouble("PRC1", w_Prc2)
                ElseIf sField1.Text = "Price 3" Then
                   sx_PutDouble("PRC1", w_Prc3)
                ElseIf sField1.Text = "Price 4" Then
                   sx_PutDouble("PRC1", w_Prc4)
                ElseIf sField1.Text = "Price 5" Then
                   sx_PutDouble("PRC1", w_Prc5)
                ElseIf sField1.Text = "Price 6" Then
                   sx_PutDouble("PRC1", w_Prc6)
                ElseIf sField1.Text = "PMC" Then
                  sx_PutDouble("PRC1", w_PMC)
                End If

                If sField2.Text = "Price 1" Then
                   sx_PutDouble("PRC2", w_Prc1)
                ElseIf sField2.Text = "Price 2" Then
                   sx_PutDouble("PRC2", w_Prc2)
                ElseIf sField2.Text = "Price 3" Then
                   sx_PutDouble("PRC2", w_Prc3)
                ElseIf sField2.Text = "Price 4" Then
                   sx_PutDouble("PRC2", w_Prc4)
                ElseIf sField2.Text = "Price 5" Then
                   sx_PutDouble("PRC2", w_Prc5)
                ElseIf sField2.Text = "Price 6" Then
                   sx_PutDouble("PRC2", w_Prc6)
                ElseIf sField2.Text = "PMC" Then
                  sx_PutDouble("PRC2", w_PMC)
                End If

                If sField3.Text = "Price 1" Then
                   sx_PutDouble("PRC3", w_Prc1)
                ElseIf sField3.Text = "Price 2" Then
                   sx_PutDouble("PRC3", w_Prc2)
                ElseIf sField3.Text = "Price 3" Then
                   sx_PutDouble("PRC3", w_Prc3)
                ElseIf sField3.Text = "Price 4" Then
                   sx_PutDouble("PRC3", w_Prc4)
                ElseIf sField3.Text = "Price 5" Then
                   sx_PutDouble("PRC3", w_Prc5)
                ElseIf sField3.Text = "Price 6" Then
                   sx_PutDouble("PRC3", w_Prc6)
                ElseIf sField3.Text = "PMC" Then
                  sx_PutDouble("PRC3", w_PMC)
                End If

                If sField4.Text = "Price 1" Then
                   sx_PutDouble("PRC4", w_Prc1)
                ElseIf sField4.Text = "Price 2" Then
                   sx_PutDouble("PRC4", w_Prc2)
                ElseIf sField4.Text = "Price 3" Then
                   sx_PutDouble("PRC4", w_Prc3)
                ElseIf sField4.Text = "Price 4" Then
                   sx_PutDouble("PRC4", w_Prc4)
                ElseIf sField4.Text = "Price 5" Then
                   sx_PutDouble("PRC4", w_Prc5)
                ElseIf sField4.Text = "Price 6" Then
                   sx_PutDouble("PRC4", w_Prc6)
                ElseIf sField4.Text = "PMC" Then
                  sx_PutDouble("PRC4", w_PMC)
                End If

                If sField5.Text = "Price 1" Then
                   sx_PutDouble("PRC5", w_Prc1)
                ElseIf sField5.Text = "Price 2" Then
                   sx_PutDouble("PRC5", w_Prc2)
                ElseIf sField5.Text = "Price 3" Then
                   sx_PutDouble("PRC5", w_Prc3)
                ElseIf sField5.Text = "Price 4" Then
                   sx_PutDouble("PRC5", w_Prc4)
                ElseIf sField5.Text = "Price 5" Then
                   sx_PutDouble("PRC5", w_Prc5)
                ElseIf sField5.Text = "Price 6" Then
                   sx_PutDouble("PRC5", w_Prc6)
                ElseIf sField5.Text = "PMC" Then
                  sx_PutDouble("PRC5", w_PMC)
                End If

                If sField6.Text = "Price 1" Then
                   sx_PutDouble("PRC6", w_Prc1)
                ElseIf sField6.Text = "Price 2" Then
                   sx_PutDouble("PRC6", w_Prc2)
                ElseIf sField6.Text = "Price 3" Then
                   sx_PutDouble("PRC6", w_Prc3)
                ElseIf sField6.Text = "Price 4" Then
                   sx_PutDouble("PRC6", w_Prc4)
                ElseIf sField6.Text = "Price 5" Then
                   sx_PutDouble("PRC6", w_Prc5)
                ElseIf sField6.Text = "Price 6" Then
                   sx_PutDouble("PRC6", w_Prc6)
                ElseIf sField6.Text = "PMC" Then
                  sx_PutDouble("PRC6", w_PMC)
                End If
            End If
            ' Switching back to the product table makes the skip advance PCFPRO rather than the
            ' temp table.
            sx_Select(w_usePCFPRO)
            sx_Skip(1)
        Loop
        ' All work areas are closed here, which is why the temp table is reopened for the
        ' exclusion pass.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        If Trim(sExclude.Text) <> "" Then
            Dim w_exclude1 As String = Trim(sExclude.Text)
            w_useTemp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            ' Deleted records are hidden while scanning, and sx_Pack below removes them
            ' physically.
            sx_SetDeleted(True)
            sx_GoTop()
            Do While sx_Eof() = 0
                ' A product is excluded when its first w_Exclude characters occur anywhere in the
                ' trimmed exclusion list, e.g. "BK" in the preset list.
                Dim w_prod As Object = Mid(sx_GetString("PRODUTO"), 1, w_Exclude)
                If InStr(w_exclude1, w_prod) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            sx_Pack()
            ' After packing, the count covers only the rows left for the report, replacing the
            ' count from the extraction loop.
            w_reccount = sx_RecCount()
            sx_Close()
        End If
        MsgBox("Extraiu " & Str(w_reccount) & " registos", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        ' Success flag read by btnPrint_Click.
        mResult = "1"
    End Function

    ''' <summary>
    ''' Only the inputs of the chosen selection mode are editable: the range grids for index 1, the
    ''' family list for index 2 and neither for index 0.
    ''' </summary>
    Private Sub sSelType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSelType.ValueChanged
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


    Private Sub TabPage3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabPage3.Click

    End Sub
End Class
