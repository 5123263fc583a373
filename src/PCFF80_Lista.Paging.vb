' Shows purchase orders from the PCFENC table in Grid1 one screen at a time, sorted by the index
' that RobotNet.mSeq selects and filtered by status through RobotNet.mEncFilter. The paging state
' lives in shared RobotNet fields: mPointer holds the record number of the top visible row,
' NumRows the number of rows that fit, and TotRec the count after the query. Load resets that
' state, and resizing the grid recomputes NumRows. Page keys and the scrollbar move mPointer and
' then call Show_Data, which opens the tables, positions the cursor, fills the grid, writes
' supplier names back and closes everything again.
Imports Apollo.ApolloAPI

Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the grid, the status bar and the navigation bar, then resets the paging state.
    ''' mLoaded is set only on the last line, so any Grid1.SizeChanged raised while this runs
    ''' returns without drawing.
    ''' </summary>
    Private Sub PCFF80_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RobotNet.mModulo = "PCFF80"

        xSetTooltips()
        xProfileUpd()
        ' Keeps only row 0, the header row. SizeChanged later stretches it to absorb leftover
        ' height.
        Grid1.Rows.Count = 1
        '*** Altura minima das Rows
        Grid1.Rows.MinSize = 21

        StatusBar1.Panels.Item("Version").Text = RobotNet.mVersion
        StatusBar1.Panels.Item("Licence").Text = "Licensed to:" & Trim(RobotNet.mCompany)
        StatusBar1.Panels.Item("Copyright").Text = RobotNet.mCopyright
        '*** Propriedade da grid
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        ' The same ContextF80 menu is also popped up by Show_Data after every refresh.
        Grid1.ContextMenu = ContextF80
        Grid1.ExtendLastCol = True

        xDefineAcessos()
        eBar.Width = 188
        ' Group 6 is selected before any groups are removed, so the index refers to the full group
        ' list.
        eBar.Groups.Item(6).Select()
        ' A tab flag of "AD" removes that tab's group. Tab4 and Tab8 each remove two groups.
        If RobotNet.mTab1 = "AD" Then eBar.Groups.Remove(Group1)
        If RobotNet.mTab2 = "AD" Then eBar.Groups.Remove(Group2)
        If RobotNet.mTab3 = "AD" Then eBar.Groups.Remove(Group3)
        '*** Tratar o tabprocessos
        If RobotNet.mTab4 = "AD" Then
            eBar.Groups.Remove(Group4)
            eBar.Groups.Remove(Group5)
        End If
        '** Tratar o tabutilities
        If RobotNet.mTab6 = "AD" Then eBar.Groups.Remove(Group6)
        If RobotNet.mTab7 = "AD" Then eBar.Groups.Remove(Group7)
        If RobotNet.mTab8 = "AD" Then
            eBar.Groups.Remove(Group8)
            eBar.Groups.Remove(Group9)
        End If

        '*** Pointer Zero
        RobotNet.mPointer = 0
        '*** Ordenacao inicial por data
        RobotNet.mSeq = 1
        '*** Visualizar todos os encomendas 
        RobotNet.mEncFilter = "All"

        '*** Maximizar
        Me.MaximizeBox = True
        ' Maximizing can resize the grid, but SizeChanged ignores it because mLoaded is still
        ' False here.
        Me.WindowState = FormWindowState.Maximized
        StatusBar1.BringToFront()
        NicePanel1.Visible = False
        Refresh()
        ' From here on, SizeChanged recomputes NumRows and redraws.
        mLoaded = True

    End Sub


    ''' <summary>
    ''' Derives how many data rows fit. For example, with Height 500 and row height 21, 500 / 21.2 =
    ''' 23.58 rounds to 24, minus 1 gives 23 rows. The leftover 500 - 23 * 21.2 = 12.4 becomes the
    ''' header height.
    ''' </summary>
    Private Sub Grid1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.SizeChanged
        If Not mLoaded Then Return

        If Grid1.Rows.Count > 1 Then
            RobotNet.NumRows = CInt(Grid1.Height / (Grid1.Rows(1).HeightDisplay + 0.2)) - 1
            Dim mSobraAltura = Grid1.Height - RobotNet.NumRows * (Grid1.Rows(1).HeightDisplay + 0.2)
            Grid1.Rows(0).HeightDisplay = mSobraAltura
        Else
            ' With no data rows yet there is no row height to measure, so mGridFactor is used
            ' instead; a factor of 25 on height 500 gives 20.
            RobotNet.NumRows = (Grid1.Height / RobotNet.mGridFactor)
        End If
        Show_Data()
    End Sub

    ''' <summary>
    ''' Rebuilds the visible page starting at mPointer. When mPointer is 0, it first chooses a start
    ''' record for the current sort order.
    ''' </summary>
    Private Sub Show_Data()

        ' Opened with "RW" because the loop below writes E_NAME back.
        Dim PCFENC_Tmp = XUSE(RobotNet.fPCFENC, "RW")

        ' mSeq 1 uses index PCFENC2 (date), 2 uses PCFENC1 (number) and 3 uses PCFENC3 (supplier
        ' and date).
        Select Case RobotNet.mSeq

            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))

        End Select

        ' The supplier table is ordered by PCFFOR1 so that sx_Seek below can find a supplier by
        ' the order's E_SUPPLIER code.
        Dim PCFFOR_Tmp = XUSE(RobotNet.fPCFFOR, "SHARE")
        '***
        sx_SetOrder(sx_TagArea("PCFFOR1"))
        '****
        sx_Select(PCFENC_Tmp)
        Dim mBase

        '*** Querys 
        '*** Ver Todos
        If RobotNet.mEncFilter = "All" Then
            mBase = ""
            sx_Query(mBase)
        ElseIf RobotNet.mEncFilter = "Pend" Then
            Dim mQuery = "E_STATUS = 'A'"
            mBase = ""
            sx_Query(mQuery)
        ElseIf RobotNet.mEncFilter = "Closed" Then
            Dim mQuery = "E_STATUS = 'C'"
            mBase = ""
            sx_Query(mQuery)
        End If

        ' TotRec is kept for VScroll1_Scroll, which scales the scrollbar value by it.
        RobotNet.TotRec = sx_RecCount()
        '***
        '*** Meter o scrollbar na posicao certa
        '***
        Grid1.Rows.Count = 1

        If RobotNet.TotRec > 0 Then

            '*** Variaveis
            Dim j As Integer
            Dim mEncSupplier, mEncName, mForName, mEncCurrency, mEncCambio, mEncTotal
            Dim mString As String

            ' A zero pointer means no page has been positioned since load. A nonzero pointer is
            ' reused directly through sx_Go.
            If RobotNet.mPointer = 0 Then
                '*** Ordenacao por data 
                If RobotNet.mSeq = 1 Then
                    '*** Ver Todos
                    If RobotNet.mEncFilter = "All" Then
                        sx_SetOrder(sx_TagArea("PCFENC2"))
                        ' Starts near the newest end. With NumRows 23 it steps back 17 records, so
                        ' the display loop finds 18 records before reaching Eof.
                        sx_GoBottom()
                        sx_GoBottom()

                        For j = 1 To RobotNet.NumRows - 6
                            sx_Skip(-1)
                        Next
                        RobotNet.mPointer = sx_RecNo()
                    Else
                        '*** Filtrar por estado
                        sx_SetOrder(sx_TagArea("PCFENC2"))
                        sx_GoBottom()

                        ' Walks backward from the last record to the first whose E_STATUS equals
                        ' mBase, then backs up NumRows - 6 more. If none matches, the loop ends at
                        ' Bof and mPointer stays 0.
                        While Not (sx_Bof())
                            If sx_GetString("E_STATUS") = mBase Then
                                For j = 1 To RobotNet.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                RobotNet.mPointer = sx_RecNo()
                                Exit While
                            End If
                            sx_Skip(-1)
                        End While
                    End If
                    ' For date order the first page is the end of the file, so the scrollbar thumb
                    ' goes to the bottom.
                    VScroll1.Value = VScroll1.Maximum
                ElseIf RobotNet.mSeq = 2 Then
                    '*** Ordenacao por numero
                    '*** Ver Todos
                    If RobotNet.mEncFilter = "All" Then
                        sx_SetOrder(sx_TagArea("PCFENC1"))
                        sx_GoBottom()

                        ' Same backward scan as the filtered date branch, but on the number index.
                        While Not (sx_Bof())
                            If sx_GetString("E_STATUS") = mBase Then
                                For j = 1 To RobotNet.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                RobotNet.mPointer = sx_RecNo()
                                Exit While
                            End If
                            sx_Skip(-1)
                        End While
                    Else
                        '*** Filtrar por estado
                        sx_SetOrder(sx_TagArea("PCFENC1"))
                        sx_GoBottom()

                        While Not (sx_Bof())
                            If sx_GetString("E_STATUS") = mBase Then
                                For j = 1 To RobotNet.NumRows - 6
                                    sx_Skip(-1)
                                Next
                                RobotNet.mPointer = sx_RecNo()
                                Exit While
                            End If
                            sx_Skip(-1)
                        End While
                    End If

                    VScroll1.Value = VScroll1.Minimum


                ElseIf RobotNet.mSeq = 3 Then
                    '*** Ordenacao por fornecedor/Data
                    '*** Ver Todos
                    If RobotNet.mEncFilter = "All" Then
                        ' For supplier order the first page starts at the top of the index.
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                        sx_GoTop()
                        RobotNet.mPointer = sx_RecNo()
                    Else
                        '*** Filtrar por estado
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                        ' Positions by seeking mBase on PCFENC3, and the record it lands on
                        ' becomes the top row.
                        sx_Seek(mBase)
                        RobotNet.mPointer = sx_RecNo()
                        sx_SetOrder(sx_TagArea("PCFENC3"))
                    End If

                    VScroll1.Value = VScroll1.Minimum
                End If
            Else
                '*** Apos movimentar o scroll
                sx_Go(RobotNet.mPointer)
            End If

            ' Fills at most NumRows rows and stops early at the end of the table.
            For j = 1 To RobotNet.NumRows
                If (sx_Eof()) Or (j > RobotNet.NumRows) Then Exit For

                mEncSupplier = sx_GetString("E_SUPPLIER")
                mEncName = sx_GetString("E_NAME")

                mEncCurrency = sx_GetString("E_MOEDA")
                mEncCambio = sx_GetDouble("E_CAMBIO")
                mEncTotal = sx_GetDouble("E_TOTAL")

                ' Converts the order total by its exchange rate; for example, E_TOTAL 1000 with
                ' E_CAMBIO 1.25 shows 800. The unconverted E_TOTAL is added later as its own
                ' column.
                mEncTotal = mEncTotal / mEncCambio
                '*** Devemos ir buscar o nome do fornecedor
                sx_Select(PCFFOR_Tmp)
                sx_Seek(mEncSupplier)

                ' If the supplier code is found, the supplier file's F_NAME wins. Otherwise the
                ' order keeps its own E_NAME.
                If sx_Eof() = 0 Then
                    mForName = sx_GetString("F_NAME")
                Else
                    mForName = mEncName
                End If
                sx_Select(PCFENC_Tmp)
                ' Locks the order record and stores the resolved name, so E_NAME is refreshed each
                ' time the row is displayed.
                sx_Rlock(sx_RecNo())
                sx_PutString("E_NAME", mForName)
                sx_Commit()

                '*** Chave Primaria
                mString = ControlChars.Tab
                '*** Fornecedor
                mString = mString & mEncSupplier & ControlChars.Tab
                '*** Data
                mString = mString & xx_GetDateString("E_DATE") & ControlChars.Tab
                '*** Numero Encomenda
                mString = mString & sx_GetString("E_NUMBER") & ControlChars.Tab
                '*** Nome Fornecedor 
                mString = mString & mForName & ControlChars.Tab
                '*** Estado 
                mString = mString & sx_GetString("E_STATUS") & ControlChars.Tab
                '*** Valor
                mString = mString & mEncTotal & ControlChars.Tab
                '*** Prevista 
                mString = mString & xx_GetDateString("E_PREVISTA") & ControlChars.Tab
                '*** Moeda
                mString = mString & mEncCurrency & ControlChars.Tab

                ' GBP orders show a blank rate column; other currencies show the rate to five
                ' decimals.
                If mEncCurrency = "GBP" Then
                    mString = mString & Space(1) & ControlChars.Tab
                Else
                    '*** Cambio
                    mString = mString & Format(mEncCambio, "###,##0.00000") & ControlChars.Tab
                End If
                '*** Value in f
                mString = mString & sx_GetDouble("E_TOTAL") & ControlChars.Tab
                '*** Observacao 1 
                mString = mString & sx_GetString("E_OBS_1") & ControlChars.Tab
                ' The record number is the last tab field, letting a grid row be traced back to
                ' its record.
                mString = mString & sx_RecNo()
                Grid1.AddItem(mString)
                ' Every data row gets mRowHeight, which the size calculation assumes when it reads
                ' row 1's height.
                Grid1.Rows(j).HeightDisplay = RobotNet.mRowHeight
                sx_Skip(1)
            Next
        End If

        ' Closes both tables after every refresh; the paging handlers rely on this because each
        ' reopens its own table.
        sx_CloseAll()
        Grid1.Focus()
        ' After each refresh, shows this notice and then opens ContextF80 at a fixed point on the
        ' form.
        MsgBox("Sorry. This section is not implemented yet." & vbCrLf & _
               "Options available are show on the following menu", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
        ContextF80.Show(Me, New Point(300, 300))
        ' These RobotNet fields tell the next program that this list was last, reset its filter
        ' and queue PCF180 to run after this window closes.
        RobotNet.mLast = "F80"
        RobotNet.mInvFilter = "All"
        '*** Definir qual o Proximo Programa a ser activado a partir deste
        '*** fecho da janela actual
        RobotNet.m_next_prg = "PCF180"

    End Sub

    ''' <summary>
    ''' Moves the top row NumRows records forward in the current order and filter. If that step
    ''' reaches Eof, mPointer is left unchanged and a message is shown instead.
    ''' </summary>
    Private Sub Page_Down()

        Dim PCFENC_Tmp = XUSE(RobotNet.fPCFENC, "SHARE")

        Select Case RobotNet.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select
        '*** Inicializar a procura
        Dim mBase
        '*** Ver Todos
        If RobotNet.mEncFilter = "All" Then
            mBase = ""
        ElseIf RobotNet.mEncFilter = "Pend" Then
            mBase = "E_STATUS = 'A'"
        ElseIf RobotNet.mEncFilter = "Closed" Then
            mBase = "E_STATUS = 'C'"
        End If

        ' Uses the same status conditions Show_Data applies, so the skip counts only records the
        ' grid can show.
        sx_Query(mBase)
        sx_Go(RobotNet.mPointer)
        Dim j
        For j = 1 To RobotNet.NumRows
            sx_Skip(1)
        Next
        If Not (sx_Eof()) Then
            RobotNet.mPointer = sx_RecNo()
            ' Closed before Show_Data, which reopens the tables itself.
            sx_Close()
            Show_Data()
        Else
            sx_Close()
            MsgBox(RobotNet.xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If

    End Sub

    ''' <summary>
    ''' Moves the top row NumRows records back. Hitting Bof clamps to the first record unless the
    ''' page already starts there.
    ''' </summary>
    Private Sub Page_Up()

        Dim PCFENC_Tmp = XUSE(RobotNet.fPCFENC, "SHARE")

        Select Case RobotNet.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))
        End Select

        '*** Inicializar a procura
        Dim mBase
        '*** Ver Todos
        If RobotNet.mEncFilter = "All" Then
            mBase = ""
        ElseIf RobotNet.mEncFilter = "Pend" Then
            mBase = "E_STATUS = 'A'"
        ElseIf RobotNet.mEncFilter = "Closed" Then
            mBase = "E_STATUS = 'C'"
        End If

        sx_Query(mBase)
        sx_Go(RobotNet.mPointer)
        Dim j
        For j = 1 To RobotNet.NumRows
            sx_Skip(-1)
        Next
        If Not (sx_Bof()) Then
            RobotNet.mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
        Else
            '*** Actualizar o rec
            If RobotNet.mPointer <> sx_RecNo() Then
                sx_GoTop()
                RobotNet.mPointer = sx_RecNo()
                sx_Close()
                Show_Data()
            Else
                sx_Close()
                MsgBox(RobotNet.xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Redraws once the thumb is released, after the drag has updated mPointer.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub


    ''' <summary>
    ''' Maps the thumb value to a record offset from the top. For example, NewValue 45 with TotRec
    ''' 200 gives Int(9000 / 91) - 1 = 97 skips.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        '*** RecSeek       
        Dim mNewRec = Int((e.NewValue * RobotNet.TotRec) / 91) - 1
        Dim PCFENC_Tmp = XUSE(RobotNet.fPCFENC, "SHARE")

        Select Case RobotNet.mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFENC2"))

            Case 2
                sx_SetOrder(sx_TagArea("PCFENC1"))

            Case 3
                sx_SetOrder(sx_TagArea("PCFENC3"))

        End Select

        sx_GoTop()
        sx_Skip(mNewRec)
        '*** Guardar Pointeiro
        RobotNet.mPointer = sx_RecNo()

        ' The tooltip shows the sort key of the record reached: date, order number or supplier,
        ' matching mSeq.
        Dim mString
        Select Case RobotNet.mSeq
            Case 1
                mString = xx_GetDateString("E_DATE")
            Case 2
                mString = sx_GetString("E_NUMBER")
            Case 3
                mString = sx_GetString("E_SUPPLIER")
        End Select
        ToolTip1.SetToolTip(VScroll1, mString)
        ' Closed before Show_Data, which opens its own tables.
        sx_Close()
        '***
        Show_Data()
    End Sub


    ''' <summary>
    ''' Page keys move mPointer. Up on the top row jumps to the bottom row, and Down on the bottom
    ''' row goes to row 0.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        '*** Special Keys

        '*** Page up
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            '*** Page down
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
        ElseIf e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        ElseIf e.Alt And e.KeyCode = Keys.F Then
            ' Alt+F, Alt+C and Alt+P dispose this form and then open another list modally.
            Me.Dispose()
            Dim mObj As New PCF280_Lista
            mObj.ShowDialog()
        ElseIf e.Alt And e.KeyCode = Keys.E Then

        ElseIf e.Alt And e.KeyCode = Keys.C Then
            Me.Dispose()
            Dim mObj As New PCF770_Lista
            mObj.ShowDialog()
        ElseIf e.Alt And e.KeyCode = Keys.P Then
            Me.Dispose()
            Dim mObj As New PCF780_Lista
            mObj.ShowDialog()
        End If

    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RobotNet.Exit_Query()
    End Sub

End Class
