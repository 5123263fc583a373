' Shows the client table as a keyboard-driven grid that is filled one screen at a time. Loading
' the form maximizes the window, Grid2_SizeChanged works out how many rows fit (xNumRows), and
' Show_Data fills that many rows starting at the record held in mPointerP1. Page_Down and Page_Up
' move mPointerP1 by one screenful and redraw, while Grid2_KeyPress handles closing, searching and
' arming a per-row action. Show_Data, Page_Down and Page_Up each reopen the table, reapply the
' mSeqP sort order and the mFilter query, and close it again, so the three must stay in step on
' order and filter.
Imports Apollo.ApolloAPI

Partial Public Class PCFCLI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the shared filter so the next opening of this list does not start restricted by an
    ''' earlier search.
    ''' </summary>
    Private Sub PCFCLI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mFilter = ""
    End Sub
    ''' <summary>
    ''' Sets up the paging state, the grid look and the menu rights, fills the type list, then
    ''' maximizes so the resize handler can size and fill the grid.
    ''' </summary>
    Private Sub PCFCLI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' INITIALIZE variables
        mSeqP = 1
        mFilter = ""
        ' Keeps the user from shrinking the form below half of its designed width and height.
        Me.MinimumSize = New System.Drawing.Size(Me.Width / 2, Me.Height / 2)
        ' Zero means no page start is kept yet, so the first Show_Data starts from the top of the
        ' file or of the filtered set.
        mPointerP1 = 0
        mCallFrom = "C"
        ' Only the header row remains; Grid2_SizeChanged uses this to choose between measuring a
        ' data row and falling back to mGridFactor.
        Grid2.Rows.Count = 1

        Grid2.AllowEditing = False
        Grid2.ExtendLastCol = True
        Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.[None]
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.ShowCursor = False
        Grid2.ContextMenuStrip = ContextMenuStrip1
        Grid2.ExtendLastCol = True

        ' In limited mode the context menu items at these positions and most print entries are
        ' turned off; the indexes depend on the menu's item order, so adding or moving items in
        ' ContextMenuStrip1 changes which commands get disabled.
        If mOperType = "Limitado" Then
            Me.ContextMenuStrip1.Items.Item(0).Enabled = False
            Me.ContextMenuStrip1.Items.Item(1).Enabled = False
            Me.ContextMenuStrip1.Items.Item(3).Enabled = False
            Me.ContextMenuStrip1.Items.Item(4).Enabled = False
            Me.ContextMenuStrip1.Items.Item(5).Enabled = False
            Me.ContextMenuStrip1.Items.Item(7).Enabled = True
            Me.mxPrintLista.Enabled = False
            Me.mxPrintContacts.Enabled = False
            Me.mxPrintFicha.Enabled = False
            Me.mxPrintlabels.Enabled = False
            Me.mxPrintAddress.Enabled = True
            Me.ContextMenuStrip1.Items.Item(9).Enabled = False
            Me.ContextMenuStrip1.Items.Item(10).Enabled = False
            Me.ContextMenuStrip1.Items.Item(11).Enabled = True
            Me.ContextMenuStrip1.Items.Item(12).Enabled = False
            Me.ContextMenuStrip1.Items.Item(14).Enabled = True
            Me.ContextMenuStrip1.Items.Item(15).Enabled = True
            Me.ContextMenuStrip1.Items.Item(17).Enabled = False
            Me.ContextMenuStrip1.Items.Item(18).Enabled = False
            Me.ContextMenuStrip1.Items.Item(19).Enabled = False
            Me.ContextMenuStrip1.Items.Item(20).Enabled = False
            Me.ContextMenuStrip1.Items.Item(21).Enabled = False
            Me.ContextMenuStrip1.Items.Item(7).Enabled = True
        End If

        ' Start Database File
        XUSE(fPCFTIP, "SHARE")
        ' The type list gets one row per record of the type file, with the code in column 0 and
        ' the name in column 1.
        sType.AllHeaderCaptions = "Cod;Type"
        Dim nReg, i As Object
        nReg = sx_RecCount()
        sType.MaxVisible = nReg
        sx_GoTop()
        i = 0
        ' Row index i starts at 0 and rises with each record read, so the list rows follow the
        ' file's current order.
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.set_ItemText(i, 0, sx_GetString("T_CODE"))
            sType.set_ItemText(i, 1, sx_GetString("T_NAME"))
            i += 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' Maximizing raises Grid2.SizeChanged, which computes xNumRows and calls Show_Data.
        Me.WindowState = FormWindowState.Maximized
        If Grid2.Rows.Count = 1 Then Show_Data() ' no resize followed (no window manager): fill the grid here

    End Sub

    ''' <summary>
    ''' Recomputes how many data rows fit and redraws, so each page matches the visible grid height.
    ''' </summary>
    Private Sub Grid2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged
        If Grid2.Rows.Count > 1 Then
            ' Each row is taken as its display height plus 0.2. Example: a grid height of 400 with
            ' 20-pixel rows gives 400 / 20.2 = 19.8, CInt rounds this to 20, and one is subtracted
            ' for the header, so xNumRows = 19.
            xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            ' The remaining height goes to the header row. In the example, 400 - 19 * 20.2 = 16.2,
            ' so the header takes up the slack and the data rows fill the grid without a partial
            ' row.
            Dim xx = Grid2.Height - (xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            xx = Grid2.Height - (xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            Grid2.Rows(0).HeightDisplay = xx
        Else
            ' With no data row to measure yet, mGridFactor serves as the assumed row height.
            xNumRows = CInt(Grid2.Height / mGridFactor) - 1
        End If
        Show_Data()

    End Sub
    ''' <summary>
    ''' Fills Grid2 with up to xNumRows records starting at mPointerP1, in the order chosen by mSeqP
    ''' and within mFilter when one is set.
    ''' </summary>
    Private Sub Show_Data()
        XUSE(fPCFCLI, "SHARE")
        ' mSeqP picks the index tag: 1 by name, 2 by group, 3 by code. Any other value leaves the
        ' order the table opened with.
        Select Case mSeqP
            Case 1 'Nome
                sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2 'Grupo
                sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3 'Codigo
                sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        Dim mFRec
        If Trim(mFilter) <> "" Then
            mFRec = mFilter
        Else
            mFRec = ""
        End If
        If mFRec <> "" Then
            ' After the query, the first matching record becomes the page start when no page start
            ' has been kept.
            sx_Query(mFRec)
            sx_GoTop()
            If mPointerP1 = 0 Then mPointerP1 = sx_RecNo()
        End If

        ' TotRec is only tested for being positive; an empty table or filter leaves just the
        ' header row.
        TotRec = sx_RecCount()

        Grid2.Cols(1).ImageAlign = C1.Win.C1FlexGrid.ImageAlignEnum.CenterCenter
        ' Clears the previous page so AddItem appends rows from row 1.
        Grid2.Rows.Count = 1

        If TotRec > 0.0 Then
            Dim nLin As Integer
            nLin = 1
            If mPointerP1 = 0 Then
                sx_GoTop()
            Else
                sx_Go(mPointerP1)
            End If
            ' Re-reads the position so that mPointerP1 holds the record actually shown first,
            ' which is where Page_Down and Page_Up step from.
            mPointerP1 = sx_RecNo()
            Dim xRec As String
            ' Stops at end of file or when the visible rows are full, whichever comes first.
            Do While sx_Eof() = 0 And nLin <= xNumRows

                If True = True Then
                    ' The leading tab leaves grid column 0 empty so the fields start at column 1;
                    ' the fields are tab-separated in the grid's column order.
                    xRec = vbTab
                    xRec = xRec & sx_GetString("C_STATUS") & vbTab
                    xRec = xRec & sx_GetString("C_NAME") & vbTab
                    xRec = xRec & sx_GetString("C_CLIENT") & vbTab
                    xRec = xRec & sx_GetString("C_PHONE1") & vbTab
                    xRec = xRec & sx_GetString("C_SIN") & vbTab
                    xRec = xRec & sx_GetString("C_TYPE") & vbTab
                    xRec = xRec & sx_GetString("C_CLASS") & vbTab
                    xRec = xRec & sx_GetString("C_GRUPO") & vbTab
                    xRec = xRec & sx_GetString("C_CONTACT") & vbTab
                    xRec = xRec & sx_GetString("C_REGION") & vbTab
                    ' Credit amounts are shown with grouping and two decimals; for example, 1234.5
                    ' becomes 1,234.50, with separators following the current culture.
                    xRec = xRec & Format(sx_GetDouble("C_PLAFOND"), "##,###,##0.00") & vbTab
                    xRec = xRec & Format(sx_GetDouble("C_PLAF_INT"), "##,###,##0.00") & vbTab
                    xRec = xRec & sx_GetString("C_VEND") & vbTab
                    ' The record number goes in the last column so that a selected row can be
                    ' traced back to its record.
                    xRec = xRec & sx_RecNo()
                    Grid2.AddItem(xRec)
                    ' nLin equals the index of the row just added, because the grid was reset to
                    ' the header and one row is added per pass.
                    Grid2.Rows(nLin).HeightDisplay = mRowHeight
                End If
                sx_Skip(1)
                nLin += 1
            Loop
        End If
        ' Closing here lets the next call reopen the table fresh, which the paging methods rely
        ' on.
        sx_Close()
        Grid2.Focus()
    End Sub
    ''' <summary>
    ''' Moves the page start forward by one screenful and redraws, or reports end of file and keeps
    ''' the current page.
    ''' </summary>
    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFCLI, "SHARE")
        Select Case mSeqP
            Case 1 'Nome
                sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2 'Grupo
                sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3 'Codigo
                sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        ' The filter is reapplied because the table was closed after Show_Data, so the skip counts
        ' only matching records.
        If Trim(mFilter) <> "" Then
            Dim xError = sx_Query(mFilter)
        End If
        sx_Go(mPointerP1)
        ' With xNumRows = 19, the page shows 19 records, so skipping 19 from the first one lands
        ' on the record just past the last row shown, which becomes the first row of the next
        ' page.
        sx_Skip(xNumRows)
        If Not sx_Eof() Then
            mPointerP1 = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
    End Sub
    ''' <summary>
    ''' Moves the page start back by one screenful and redraws, or reports beginning of file and
    ''' keeps the current page.
    ''' </summary>
    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        XUSE(fPCFCLI, "SHARE")
        Select Case mSeqP
            Case 1 'Nome
                sx_SetOrder(sx_TagArea("PCFCLI1"))
            Case 2 'Grupo
                sx_SetOrder(sx_TagArea("PCFCLI2"))
            Case 3 'Codigo
                sx_SetOrder(sx_TagArea("PCFCLI3"))
        End Select
        If Trim(mFilter) <> "" Then sx_Query(mFilter)
        sx_Go(mPointerP1)
        sx_Skip(-xNumRows)
        ' When the backward skip reaches beginning of file, mPointerP1 is left as it was and only
        ' the message is shown.
        If Not sx_Bof() Then
            mPointerP1 = sx_RecNo()
            sx_Close()
            Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If


    End Sub
    ''' <summary>
    ''' Esc closes the form or disarms the grid, letter keys arm a row action or start a search, and
    ''' Enter runs the armed action.
    ''' </summary>
    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' The first Esc leaves the armed state and restores the browse look; only an Esc while
        ' unarmed clears the filter and disposes of the form.
        If KeyAscii = 27 Then
            If mGridActive = True Then
                mGridActive = False
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.[None]
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
                Grid2.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            Else
                mFilter = ""
                Me.Dispose()
                Exit Sub
            End If
        End If

        ' The menu opens at a fixed point in the form's coordinates, not at the selected row.
        If e.KeyChar = "/" Then
            ContextMenuStrip1.Show(Me, New System.Drawing.Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' Opens the new-client form modally; this handler does not redraw the grid afterwards.
            Dim newForm As New PCFCLI_New()
            newForm.ShowDialog()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            ' Each action key shows the row highlight and focus colour and stores its action name
            ' in mFunction; nothing runs until Enter is pressed.
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Orders"
            mGridActive = True
        ElseIf e.KeyChar = "F" Or e.KeyChar = "f" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Invoices"
            mGridActive = True
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Trans"
            mGridActive = True
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Print"
            mGridActive = True
        ElseIf e.KeyChar = "G" Or e.KeyChar = "g" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Generic"
            mGridActive = True
        ElseIf e.KeyChar = "S" Or e.KeyChar = "s" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Account"
            mGridActive = True
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Memo"
            mGridActive = True
        ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Memorize"
            mGridActive = True
        ElseIf e.KeyChar = "O" Or e.KeyChar = "o" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Sales"
            mGridActive = True
        ElseIf e.KeyChar = "Q" Or e.KeyChar = "q" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Address"
            mGridActive = True
        ElseIf e.KeyChar = "D" Or e.KeyChar = "d" Then
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
            mFunction = "Discounts"
            mGridActive = True
        ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then 'New Select
            mFindInd = "Cod"
            xPesquisa()
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then 'New Select
            mFindInd = "Nom"
            xPesquisa()
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then 'New Select
            mFindInd = "Sin"
            xPesquisa()
        ElseIf KeyAscii = 13 Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
            Exit Sub
        End If

    End Sub
End Class
