' Shows one order header and its item lines, and lets the user act on those items.
' Get_PcfIcl_Items reads the header at record mPointer1, then walks the matching item records into
' Grid1, one tab-separated row each, with the item's record number kept in the last column. Menu
' entries and letter keys do not act right away. They highlight the grid, set mGridActive and
' store a verb in mFunction, and Enter or a double-click then passes control to xDecideWhatToDo.
' The Next/Previous buttons move mPointer1 one record and reload, and printing fills shared report
' variables before CRPrint opens.
Imports Apollo.ApolloAPI

Partial Public Class PCFL23
    Inherits System.Windows.Forms.Form

#Region " Code "

    ''' <summary>
    ''' Builds the DT1 schema and Grid2 layout, loads the items, then sets the menu rights and the
    ''' header. Get_PcfIcl_Items runs before the header line below, so its longer header (with
    ''' client code) is replaced by the "Order number - name" form.
    ''' </summary>
    Private Sub PCFL23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set Header tooltips
        xSetTooltips()

        Dim COLs As DataColumn

        ' Product
        COLs = New DataColumn("Product", GetType(System.String))
        ' Product text is capped at 16 characters and Name at 35; a longer value assigned to these
        ' DataColumns is rejected by the DataTable.
        COLs.MaxLength = 16
        DT1.Columns.Add(COLs)

        ' Name
        COLs = New DataColumn("Name", GetType(System.String))
        COLs.MaxLength = 35
        DT1.Columns.Add(COLs)

        ' Stock
        COLs = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price1
        COLs = New DataColumn("Price1", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price2
        COLs = New DataColumn("Price2", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price3
        COLs = New DataColumn("Price3", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price4
        COLs = New DataColumn("Price4", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price5
        COLs = New DataColumn("Price5", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Price6
        COLs = New DataColumn("Price6", GetType(System.Double))
        DT1.Columns.Add(COLs)

        ' Recno
        COLs = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(COLs)

        ' Set columns width
        Grid2.DisplayLayout.Bands(0).Columns("Product").Width = 75
        Grid2.DisplayLayout.Bands(0).Columns("Name").Width = 235
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Price1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Price2").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Price3").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Price4").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Price5").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Price6").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Recno").Hidden = True

        ' Decimals
        If mDec = 5 Then
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price3").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price4").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price5").Format = "##,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price6").Format = "##,##0.00000"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price3").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price4").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price5").Format = "###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price6").Format = "###,##0.00"
        End If

        ' Grid
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        Get_PcfIcl_Items()

        Me.ContextMenu = L23Context
        ' Rights are off unless the flag is exactly "S". The indexes are positions in L23Context,
        ' so reordering that menu changes which entries are disabled.
        If mAutorizaRentabilidades <> "S" Then
            L23Context.MenuItems(1).Enabled = False
            L23Context.MenuItems(2).Enabled = False
            L23Context.MenuItems(3).Enabled = False
            L23Context.MenuItems(5).Enabled = False
            L23Context.MenuItems(6).Enabled = False
        End If

        NicePanel2.HeaderText = "Order " & Trim(mNumber) & " - " & Trim(mCliName)
        Me.Cursor = Cursors.Default

        Grid1.AllowDrop = True

        ' Reset on every load of the form.
        mAlreadyAsked = False

    End Sub

#End Region

#Region " Menu Options "

    Private Sub m1Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Add.Click

        ' After the add dialog closes, the grid is rebuilt from the files so new items appear.
        Dim FPCFL24 As New ElteVan.PCFL24
        FPCFL24.ShowDialog()
        Get_PcfIcl_Items()

    End Sub

    Private Sub m1View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1View.Click

        ' Like the other arming handlers, this only highlights the grid and records mFunction. The
        ' action runs later, when Enter (with mGridActive set) or a double-click reaches
        ' xDecideWhatToDo. The same steps appear again in Grid1_KeyPress, so both places must
        ' change together.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "View Item"

    End Sub

    Private Sub m1Mod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mod.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify Item"

    End Sub

    Private Sub m1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Del.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete Item"

    End Sub

    Private Sub m1Orc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Copy.Click

        MsgBox("Transfere itens a partir de um Orçamento")

    End Sub

    Private Sub m1Tot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Tot.Click

        Dim FPCFL29_Totais As New PCFL29_Totais
        FPCFL29_Totais.ShowDialog()

    End Sub

    Private Sub m1Mem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Mem.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Memorize Product Code"

    End Sub

    Private Sub m1Prod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Prod.Click

        Dim FPCFPRO_Novo As New PCFPRO_Novo
        FPCFPRO_Novo.ShowDialog()

    End Sub

#End Region

#Region " Get Order Items "

    ''' <summary>
    ''' With mPointer1 at 0 there is no current order and the grid is left as it was. Otherwise the
    ''' header file is read and closed before the item file is opened, so only one file is open at a
    ''' time in this routine.
    ''' </summary>
    Private Sub Get_PcfIcl_Items()

        If mPointer1 = 0 Then Exit Sub

        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)

        ' Vars
        mNumber = sx_GetString("E_NUMBER")
        mCliCode = sx_GetString("E_CLIENT")
        mCliName = sx_GetString("E_NAME")
        mStatus = sx_GetString("E_STATUS")
        ' The header total is read but the displayed totals come from xCalcEncCli after the loop.
        Dim vTotalPcfecl = sx_GetDouble("E_TOTAL")
        mEclRec = sx_RecNo()
        sx_Close()

        ' Start
        mLoadingGrid = True

        NicePanel2.HeaderText = "Order " & mNumber & " (" & Trim(mCliCode) & "-" & Trim(mCliName) & ")"

        ' Clears all previous item rows before refilling, so a reload after add or browse never
        ' duplicates lines.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False
        Grid1.ContextMenu = L23Context

        XUSE(fPCFICL, "SHARE")
        ' Items are located through the PCFICL5 tag by order number; the loop below then reads
        ' forward while I_NUMBER still equals mNumber and end of file is not reached.
        sx_SetOrder(sx_TagArea("PCFICL5"))
        sx_Seek(mNumber)

        Dim vValue1
        Dim vDescList, vDescList0, vDescList2, vDescList3, vDescList4
        Dim mStrLn As String
        Dim mItems As Integer

        Do While sx_GetString("I_NUMBER") = mNumber And sx_Eof() = 0

            ' Line value is quantity times unit price before any discount, e.g. 3 × 12.50 = 37.50
            ' whatever the discounts are.
            vValue1 = sx_GetDouble("I_QUANT") * sx_GetDouble("I_UNIT")
            vDescList0 = sx_GetDouble("I_DESCT")
            vDescList2 = sx_GetDouble("I_DESCT2")
            vDescList3 = sx_GetDouble("I_DESCT3")
            vDescList4 = sx_GetDouble("I_DESCT4")
            ' Joins only the non-zero discounts with "+", each with one decimal. Example: 10, 0, 5
            ' and 2.5 give "10.0+5.0+2.5"; four zeros give an empty cell.
            vDescList = ""
            If vDescList0 <> 0 Then
                vDescList = Trim(Format(vDescList0, "#0.0"))
            End If
            If vDescList2 <> 0 Then
                vDescList = vDescList & IIf(vDescList = "", "", "+") & Trim(Format(vDescList2, "#0.0"))
            End If
            If vDescList3 <> 0 Then
                vDescList = vDescList & IIf(vDescList = "", "", "+") & Trim(Format(vDescList3, "#0.0"))
            End If
            If vDescList4 <> 0 Then
                vDescList = vDescList & IIf(vDescList = "", "", "+") & Trim(Format(vDescList4, "#0.0"))
            End If

            ' AddItem splits this string on tabs, and the leading tab leaves column 0 empty so the
            ' data starts in column 1.
            mStrLn = vbTab

            ' Product
            mStrLn = mStrLn & sx_GetString("I_PRODUCT") & vbTab

            ' Description
            mStrLn = mStrLn & sx_GetString("I_DESC_1") & vbTab

            ' Quantity
            mStrLn = mStrLn & Format(sx_GetDouble("I_QUANT"), "###,##0") & vbTab

            ' Unit Price
            If mDec = 5 Then
                ' Unit price follows the same mDec rule as Grid2's price columns.
                mStrLn = mStrLn & Format(sx_GetDouble("I_UNIT"), "###,##0.00000") & vbTab
            Else
                mStrLn = mStrLn & Format(sx_GetDouble("I_UNIT"), "##,###,##0.00") & vbTab
            End If

            ' Discount
            mStrLn = mStrLn & vDescList & vbTab

            ' Total Item
            mStrLn = mStrLn & Format(vValue1, "###,##0.00") & vbTab

            ' Delivered
            mStrLn = mStrLn & Format(sx_GetDouble("I_Delivered"), "###,##0.0") & vbTab

            ' Pack
            mStrLn = mStrLn & sx_GetString("I_Pack") & vbTab

            ' Delivery Date
            mStrLn = mStrLn & xx_GetDateString("I_PREVISTA") & vbTab
            ' pcfiv5 RecNo
            mStrLn = mStrLn & sx_RecNo()

            ' Load Grid
            Grid1.AddItem(mStrLn)

            ' Advances to the next item record; without this the loop would re-read the same item
            ' indefinitely.
            sx_Skip(1)
            mItems = mItems + 1

        Loop

        ' Closes every open area, including the item file opened above.
        sx_CloseAll()
        mStrLn = ""

        Grid1.Refresh()

        xCalcEncCli(mNumber)

        mLoadingGrid = False

        ' Only when at least one item was loaded: the selection is re-armed, the focus moves and
        ' the details of the first item (row 1) are shown using the record number from its last
        ' column.
        If Grid1.Rows.Count > 1 Then
            Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Focus()
            SendKeys.Send("{TAB}")
            Dim vRecno = Grid1.GetData(1, Grid1.Cols.Count - 1)
            xShowDetails(vRecno)
        End If

    End Sub

#End Region

#Region " Grid1 DoubleClick "

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick

        xDecideWhatToDo()

    End Sub

#End Region

#Region " ToolBar1 "

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        ' The "Return" tool closes the form here; every other tool key goes to xToolBar1Click.
        If e.Tool.Key = "Return" Then
            Me.Dispose()
            Exit Sub
        End If

        Dim vTitle As Object
        xToolBar1Click(Toolbar1, e.Tool.Key, vTitle, Me)

    End Sub

#End Region

#Region " Browse Record "

    ''' <summary>
    ''' Opens the header file, moves one record past mPointer1 and checks for end of file. At the
    ''' end a message is shown and mPointer1 is unchanged; otherwise the new record number becomes
    ''' both mEclRec and mPointer1. The file is closed before Get_PcfIcl_Items, which reopens it
    ''' itself.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(1)

        If sx_Eof() <> 0 Then
            MsgBox("End of File", MsgBoxStyle.Information)
            sx_Close()
        Else
            mEclRec = sx_RecNo()
            mPointer1 = sx_RecNo()
            sx_Close()
            Get_PcfIcl_Items()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of btnNext: steps back one record and stops with a message at beginning of file,
    ''' leaving mPointer1 unchanged.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        sx_Skip(-1)

        If sx_Bof() <> 0 Then
            MsgBox("Beginning of File", MsgBoxStyle.Information)
            sx_Close()
        Else
            mEclRec = sx_RecNo()
            mPointer1 = sx_RecNo()
            sx_Close()
            Get_PcfIcl_Items()
        End If

    End Sub

#End Region

#Region " btnCancel1 "

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()

    End Sub

    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click

        ' The form is disposed first and PCFL22 is then shown modally from this handler.
        Me.Dispose()
        Dim FPCFL22 As New PCFL22
        FPCFL22.ShowDialog()

    End Sub

#End Region

#Region " btnAdd_Click - Add new items "

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim FPCFL24 As New PCFL24
        FPCFL24.ShowDialog()
        Get_PcfIcl_Items()

    End Sub

#End Region

#Region " PrintOrder button "

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Re-reads the header so mNumber is trimmed before it is used in the filters. Example:
        ' number "123" gives {pcfecl.E_NUMBER}='123' and {pcficl.I_NUMBER}='123'.
        XUSE(fPCFECL, "SHARE")
        sx_Go(mPointer1)
        mCliCode = sx_GetString("E_CLIENT")
        mNumber = Trim(sx_GetString("E_NUMBER"))
        sx_Close()

        ' Totals are recalculated before the report variables are set and CRPrint is shown.
        xCalcEncCli(mNumber)

        mReport = mPath8 & "CR_PCFL70.rpt"
        mPrtFilter = "{pcfecl.E_NUMBER}='" & mNumber & "'"
        ' Subreport filter
        mSubFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
        mSubRep = "SubReport1"
        mChangeSeq = False
        mRepName = "Encomenda de Cliente"

        Dim FCRPrint As New CRPrint
        FCRPrint.ShowDialog()

    End Sub

#End Region

#Region " Form Shortcuts "

    Private Sub PCFL23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

    End Sub

#End Region

#Region " Grid1 KeyPress "

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        Dim Asc_key As Int16
        ' Asc gives the character code: 27 is Esc, 13 is Enter. Letter checks accept both cases.
        Asc_key = Asc(e.KeyChar)

        ' Esc key (escape from Grid FocusRect)
        If Asc_key = 27 Then
            ' Esc disarms the grid, so a later Enter does nothing until an action is chosen again.
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        ' / key (show context menu)
        If e.KeyChar = "/" Then
            ' The menu opens at a fixed point (550, 300) relative to the form, not at the grid's
            ' selected row.
            L23Context.Show(Me, New System.Drawing.Point(550, 300))
            Exit Sub
        End If

        ' Enter Key
        If Asc_key = 13 Then
            ' Enter acts only after an action key or menu entry has set mGridActive; mFunction
            ' then tells xDecideWhatToDo which action to run.
            If mGridActive Then
                xDecideWhatToDo()
            End If
            Exit Sub
        End If

        ' A
        If e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' Same as the Add menu entry and button: modal add dialog, then a full reload of the
            ' items.
            Dim FPCFL24 As New PCFL24
            FPCFL24.ShowDialog()
            Get_PcfIcl_Items()
            Exit Sub
        End If

        ' V
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "View Item"
            Exit Sub
        End If

        ' M
        If e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify Item"
            Exit Sub
        End If

        ' E
        If e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete Item"
            Exit Sub
        End If

        ' T
        If e.KeyChar = "T" Or e.KeyChar = "t" Then

            ' T opens the totals dialog, as the Totals menu entry does.
            Dim FPCFL29_Totais As New PCFL29_Totais
            FPCFL29_Totais.ShowDialog()
            Exit Sub

        End If

        ' Z
        If e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Memorize Product Code"
            Exit Sub
        End If

        ' N
        If e.KeyChar = "N" Or e.KeyChar = "n" Then

            ' N opens the new-product dialog modally; the item grid is not reloaded afterwards.
            Dim FPCFPRO_Novo As New PCFPRO_Novo
            FPCFPRO_Novo.ShowDialog()

            Exit Sub

        End If

    End Sub

#End Region

End Class
