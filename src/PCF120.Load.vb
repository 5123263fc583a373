' Shows one stored document with its item lines. The user can step between documents, open dialogs
' to add items or see totals, and close the document when leaving. Load builds the product table
' and grid layouts and reads the client's class and credit values. It then calls Get_PcfMov_Items,
' which reads the document header at record mPointer1, fills Grid1 from the item records and
' decides which edit controls are allowed. The next and previous buttons only move mPointer1 and
' call that reload again. Each file access here opens a shared file, positions it, reads and
' closes it before another file is opened.
Imports Apollo.ApolloAPI

Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: DT1 columns and grid layouts are set before any data is read, the client
    ''' record is read before the document items, and xOpenProd runs last with a filter chosen from
    ''' the client file's record count.
    ''' </summary>
    Private Sub PCFL23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call xSetTooltips()

        ' DT1 gets string, numeric and record number columns; values longer than 16 characters for
        ' Product or 35 for Name are rejected by the table.
        Dim DC As DataColumn
        DC = New DataColumn("Product", Type.GetType("System.String"))
        DC.MaxLength = 16
        DT1.Columns.Add(DC)

        DC = New DataColumn("Name", Type.GetType("System.String"))
        DC.MaxLength = 35
        DT1.Columns.Add(DC)

        DC = New DataColumn("Stock", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price1", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price2", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price3", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price4", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price5", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Price6", Type.GetType("System.Double"))
        DT1.Columns.Add(DC)

        DC = New DataColumn("Recno", Type.GetType("System.Int32"))
        DT1.Columns.Add(DC)

        ' Grid1 starts with only its header row, is read-only with whole-row selection and shows
        ' no focus; the menu handlers below turn the focus display on.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row

        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Grid2 columns are addressed by the same names as the DT1 columns, with Recno hidden from
        ' view.
        Grid2.DisplayLayout.Bands.Item(0).Columns("Product").Width = 75
        Grid2.DisplayLayout.Bands.Item(0).Columns("Name").Width = 235
        Grid2.DisplayLayout.Bands.Item(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price1").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price2").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price3").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price4").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price5").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Price6").Width = 70
        Grid2.DisplayLayout.Bands.Item(0).Columns("Recno").Hidden = True

        '11-03-2010
        If mDec = 5 Then
            ' With mDec = 5 the six price columns show five decimals, e.g. 1234.5 as 1,234.50000;
            ' any other mDec gives two decimals, 1,234.50.
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price1").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price2").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price3").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price4").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price5").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price6").Format = "##,##0.00000"
        Else
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price2").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price3").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price4").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price5").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands.Item(0).Columns("Price6").Format = "###,##0.00"
        End If


        ' Only columns 1 and 7 of Grid3 accept editing, and column 7 is tinted light yellow.
        Grid3.Cols(0).AllowEditing = False
        Grid3.Cols(1).AllowEditing = True '07-02-2011: TRUE antes, para poder escrever folha de encomenda maior do que 2 Letras
        Grid3.Cols(2).AllowEditing = False
        Grid3.Cols(3).AllowEditing = False
        Grid3.Cols(4).AllowEditing = False
        Grid3.Cols(5).AllowEditing = False
        Grid3.Cols(6).AllowEditing = False
        Grid3.Cols(7).AllowEditing = True '09-10-2015
        Grid3.Cols(7).Style.BackColor = Color.LightYellow '03-10-2015
        Grid3.Cols(8).AllowEditing = False
        Grid3.Cols(9).AllowEditing = False


        ' The client is sought by mCliCode through the PCFCLI1 order; when no match is found only
        ' mCliClass is blanked, and the credit values keep whatever they held before.
        XUSE(fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            '10-04-2011: classe do cliente
            mCliClass = sx_GetString("C_CLASS")
            sx_GetString("C_NIVEL")
            sx_GetString("C_TYPE")
            sx_GetString("C_SIN")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
        Else
            mCliClass = "" 'cliente não existe
        End If
        sx_Close()

        ' Get_PcfMov_Items does nothing when mPointer1 is 0, so no document is shown unless it was
        ' set beforehand.
        Call Get_PcfMov_Items()

        '2022
        Call xShowEncs()

        ' The client file is reopened only to count its records: fewer than 100 selects the "All"
        ' filter for xOpenProd, otherwise an empty filter is passed, e.g. 99 records give "All"
        ' and 100 give "".
        XUSE(fPCFCLI, "SHARE")
        Dim mCount As Object
        mCount = sx_RecCount()
        sx_Close()

        If mCount < 100 Then
            mFilter = "All"
        Else
            mFilter = ""
        End If

        '10-10-2017
        Call xOpenProd(mFilter)

        ' The header is set here as well as in Get_PcfMov_Items, so it is filled even when no
        ' document was loaded.
        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mCliName)
        Me.Cursor = Cursors.Default
        Grid1.AllowDrop = True
        Grid1.ContextMenu = Context120

        If mSmallScreen Then
            WindowState = System.Windows.Forms.FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Adding is refused when the first four characters of DTOS(mInvDt) compare as text above
    ''' "2010" and the status is not "A"; e.g. "2011" with status "C" is refused, while a date up to
    ''' 2010 passes whatever its status. Items are reloaded after the PCF122 dialog closes so new
    ''' lines appear.
    ''' </summary>
    Private Sub m1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Add.Click

        '10-01-2011
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            'Document closed: cannot be changed.
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim ff As New ElteVan.PCF122
        ff.ShowDialog()

        Call Get_PcfMov_Items()

    End Sub

    ''' <summary>
    ''' View, modify, delete and memorize only prepare Grid1: they turn on its focus highlight, give
    ''' it focus, set mGridActive and store the chosen action text in mFunction; no record is
    ''' changed in these handlers.
    ''' </summary>
    Private Sub m1View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1View.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View Item"

    End Sub

    ''' <summary>
    ''' Modifying uses the same closed-document check as adding before the grid is readied.
    ''' </summary>
    Private Sub m1Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mod.Click

        '10-01-2011
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            'Document closed: cannot be changed.
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If


        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"

    End Sub

    ''' <summary>
    ''' Deleting is blocked by the same closed-document check.
    ''' </summary>
    Private Sub m1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Del.Click

        '10-01-2011
        If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
            'Document closed: cannot be changed.
            MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete Item"

    End Sub

    ''' <summary>
    ''' The totals dialog is modal and nothing is reloaded after it closes.
    ''' </summary>
    Private Sub m1Tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Tot.Click
        Dim Ft As New ElteVan.PCFL29_Totais
        Ft.ShowDialog()
    End Sub

    ''' <summary>
    ''' Memorize has no closed-document check, unlike add, modify and delete.
    ''' </summary>
    Private Sub m1Mem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Memorize Product code"


    End Sub

    Private Sub m1Prod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m1Prod.Click

        Dim ff As New ElteVan.PCFPRO_Novo
        ff.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads the header of the document at mPointer1 into the form's state, fills Grid1 with that
    ''' document's item lines, runs xCalcDocCli, then enables or disables edit controls from the
    ''' status and the firm closing date. Both mFctRec and mPointer1 end up holding the header's
    ''' record number.
    ''' </summary>
    Private Sub Get_PcfMov_Items()
        Dim mTotLiq, mDesc, mDesc2, mDesc3, mDesc4, mOrc, mTot As Object
        Dim mDesconto As Object
        Dim mReq As String
        Dim mItmLin As Integer
        Dim mRec As Object

        ' A pointer of 0 means no document is selected; the grid and controls are left as they
        ' are.
        If mPointer1 = 0 Then
            Exit Sub
        End If

        'scroll file pointer
        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)

        mNumber = sx_GetString("F_NUMBER")
        mCliCode = sx_GetString("F_CLIENT")
        mCliName = sx_GetString("F_NAME")
        mStatus = sx_GetString("F_STATUS")
        mType = sx_GetString("F_TYPE")
        mStockTp = sx_GetString("F_STOCK_TP")
        mInvDt = XX_GetDateString("F_INV_DT")
        mTotLiq = sx_GetDouble("F_TOTLIQ") 'old: #0.00#
        mFctRec = sx_RecNo()
        mPointer1 = sx_RecNo()
        sx_Close()

        '11-01-2011
        If mStatus = "A" Then 'Active - OK to change
            ' Only status "A" shows the add and pending buttons and enables the item menu and
            ' Grid3's menu. This sets btnAdd.Visible, while the closing-date check below sets
            ' btnAdd.Enabled separately.
            btnAdd.Visible = True
            btnPending.Visible = True

            m1Add.Enabled = True
            m1Mod.Enabled = True
            m1Del.Enabled = True
            m1Copy.Enabled = True

            Grid3.ContextMenuStrip.Enabled = True
        Else
            btnAdd.Visible = False
            btnPending.Visible = False

            m1Add.Enabled = False
            m1Mod.Enabled = False
            m1Del.Enabled = False
            m1Copy.Enabled = False

            Grid3.ContextMenuStrip.Enabled = False
        End If

        'define doc name
        mLoadingGrid = True
        ' mLoadingGrid brackets the whole fill: it is set here and cleared only after the last row
        ' is added and the grid refreshed. xDefineDocName runs before the header text that uses
        ' mDocName.
        Call xDefineDocName(mType)

        NicePanel2.HeaderText = mDocName & " " & Trim(mNumber) & " - " & Trim(mCliName)
        ' Resetting to one row drops the previous document's lines, leaving only the header row.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row


        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        '___________________________________________________________________
        'start loading items
        XUSE(fPCFMOV, "SHARE")
        ' Items are found through the PCFMOVB order by seeking "2" plus the document number. The
        ' loop stops at the first record whose type is not "2" or whose number differs, or at end
        ' of file, so it relies on that order keeping a document's lines together.
        sx_SetOrder(sx_TagArea("PCFMOVB"))
        sx_Seek("2" & mNumber)
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0

            ' mTot is quantity times unit price before any discount, e.g. 4 × 2.50 gives 10.00
            ' even when a 10% discount is listed.
            mTot = sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT")
            mDesc = sx_GetDouble("A_DESCT")
            mDesc2 = sx_GetDouble("A_DESCT2")
            mDesc3 = sx_GetDouble("A_DESCT3")
            mDesc4 = sx_GetDouble("A_DESCT4")
            mDesconto = ""

            ' Zero discounts are left out and the others are joined with "+", so 10 and 5 give
            ' "10.0+5.0", and 0 and 5 give "5.0".
            If mDesc <> 0 Then
                mDesconto = Trim(Format(mDesc, "#0.0"))
            End If

            If mDesc2 <> 0 Then
                mDesconto = mDesconto & IIf(mDesconto = "", "", "+") & Trim(Format(mDesc2, "#0.0"))
            End If

            If mDesc3 <> 0 Then
                mDesconto = mDesconto & IIf(mDesconto = "", "", "+") & Trim(Format(mDesc3, "#0.0"))
            End If

            If mDesc4 <> 0 Then
                mDesconto = mDesconto & IIf(mDesconto = "", "", "+") & Trim(Format(mDesc4, "#0.0"))
            End If

            ' Each row is one tab-separated string: the leading tab leaves column 0 empty, then
            ' come line, product, description, quantity, unit price, discounts, total and the
            ' item's record number in the last column.
            mReq = Chr(9)
            mReq = mReq & sx_GetString("A_LINHA") & Chr(9)
            mReq = mReq & sx_GetString("A_PRODUCT") & Chr(9)
            mReq = mReq & sx_GetString("A_DESC_1") & Chr(9)


            ' Whole quantities show no decimals and others show two: 3 shows as 3, while 2.5
            ' differs from its CInt value and shows as 2.50.
            If sx_GetDouble("A_QUANT") = CInt(sx_GetDouble("A_QUANT")) Then
                mReq = mReq & Format(sx_GetDouble("A_QUANT"), "###,##0") & Chr(9)
            Else
                mReq = mReq & Format(sx_GetDouble("A_QUANT"), "###,##0.00") & Chr(9)
            End If


            ' The unit price follows the same mDec rule as Grid2's price columns.
            If mDec = 5 Then
                mReq = mReq & Format(sx_GetDouble("A_UNIT"), "###,##0.00000") & Chr(9)
            Else
                mReq = mReq & Format(sx_GetDouble("A_UNIT"), "##,###,##0.00") & Chr(9)
            End If


            mReq = mReq & mDesconto & Chr(9)
            mReq = mReq & Format(mTot, "###,##0.00") & Chr(9)
            mReq = mReq & sx_RecNo()

            Grid1.AddItem(mReq)
            sx_Skip(1)

            mItmLin = mItmLin + 1

        Loop
        sx_Close()

        mReq = ""
        Grid1.Refresh()
        mLoadingGrid = False

        ' xCalcDocCli runs only after the grid is filled and mLoadingGrid is cleared.
        Call xCalcDocCli(mNumber)

        ' The first record of the configuration file holds the firm closing date R_FOR_CLO.
        ' Documents dated before it, or with status "C", lose the add button, the add, modify,
        ' delete and copy menu items, the Grid3 update and add items, and drag-and-drop.
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        mOrc = CDate(XX_GetDateString("R_FOR_CLO")) 'firm closing
        sx_Close()

        If mInvDt < mOrc Or mStatus = "C" Then 'firm closed, or CLOSED
            btnAdd.Enabled = False

            ' Context120 entries are addressed by position (0, 2, 3, 5), so reordering that menu
            ' changes which items are disabled here.
            Context120.MenuItems.Item(0).Enabled = False 'm1Add
            Context120.MenuItems.Item(2).Enabled = False 'm1Mod
            Context120.MenuItems.Item(3).Enabled = False 'm1Del
            Context120.MenuItems.Item(5).Enabled = False 'm1Copy

            Grid3Context.Items.Item(0).Enabled = False 'update
            Grid3Context.Items.Item(1).Enabled = False 'add

            Grid1.AllowDrop = False

        Else

            btnAdd.Enabled = True

            Context120.MenuItems.Item(0).Enabled = True 'm1Add
            Context120.MenuItems.Item(2).Enabled = True 'm1Mod
            Context120.MenuItems.Item(3).Enabled = True 'm1Del
            Context120.MenuItems.Item(5).Enabled = True 'm1Copy

            Grid3Context.Items.Item(0).Enabled = True 'update
            Grid3Context.Items.Item(1).Enabled = True 'add

            Grid1.AllowDrop = True

        End If

        ' With at least one item, Grid1 gets a visible focus and a TAB key press is queued. The
        ' record number in the last column of the first item row is then passed to xShowDetails.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Focus()
            SendKeys.Send("{TAB}")
            mRec = Grid1.GetData(1, Grid1.Cols.Count - 1)
            xShowDetails(mRec)

        End If

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        Call xDecideWhatToDo()

    End Sub

    ''' <summary>
    ''' Moves one record forward from mPointer1 in the header file. At end of file it reports this
    ''' and returns with mPointer1 unchanged. Otherwise it stores the new record number and closes
    ''' the file before Get_PcfMov_Items reopens it, then calls xShowEncs.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(1)
        If sx_Eof() <> 0 Then
            MsgBox("End of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        Else
            mFctRec = sx_RecNo()

            mPointer1 = sx_RecNo()
        End If

        sx_Close()

        Call Get_PcfMov_Items()

        '2022
        Call xShowEncs()

    End Sub

    ''' <summary>
    ''' Mirrors btnNext, moving one record back in the header file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFFCT, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)
        ' At beginning of file the current document and pointer stay unchanged.
        If sx_Bof() <> 0 Then
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            sx_Close()
            Exit Sub
        Else
            mFctRec = sx_RecNo()

            mPointer1 = sx_RecNo()
        End If
        sx_Close()

        Call Get_PcfMov_Items()

        '2022
        Call xShowEncs()

    End Sub

    ''' <summary>
    ''' Only a document whose type is one of F, C, D, $, G, P or T and whose status is "A" is
    ''' offered for closing. When xFecha returns True and the date's first four characters compare
    ''' above "2010", a number starting with "ZZ" gets a permanent one from xPermNumber, with mDocTp
    ''' set to the type first.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        If InStr("FCD$GPT", mType) > 0 And mStatus = "A" Then
            If (MsgBox("Close Document " & mNumber & " now?", MsgBoxStyle.YesNo, mSystemName) = MsgBoxResult.Yes) Then
                If xFecha(mNumber) = True Then
                    If Mid(DTOS(mInvDt), 1, 4) > "2010" Then 'Alteração automática
                        If Mid(mNumber, 1, 2) = "ZZ" Then
                            mDocTp = mType
                            Call xPermNumber()
                        End If
                    End If
                End If
            End If
        End If

        ' The form is disposed whatever the answer, including when no closing was offered.
        MyBase.Dispose()

    End Sub

End Class
