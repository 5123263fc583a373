' Shows the product table in Grid2 one screen at a time. Load sets up the grid, the context menu
' and the sGen list, resets the paging state and reads the first page. Show_Data is the single
' reader: it opens the product table in the order chosen by mSeqP, applies mFilterPro, starts at
' record mPointerP1, fills up to xNumRows rows and leaves the next page's start in mNextP1.
' Page_Down, Page_Up and the scrollbar only move mPointerP1 and then call Show_Data again, and
' Grid2_SizeChanged recomputes xNumRows before it redraws.
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Record number where the next page starts, set on each Show_Data pass; 0 means that pass
    ''' reached end of file, which Page_Down takes as having no next page.
    ''' </summary>
    Private mNextP1 As Integer = 0

    Private Sub PCFCLI_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only mFilter is cleared here; Show_Data reads mFilterPro, which this handler leaves as
        ' it is.
        mFilter = ""
    End Sub

    Private Sub PCFPRO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Because h and w are late-bound Objects, w / 2 is a Double that is converted for Size, so
        ' a working width of 1366 gives a minimum width of 683.
        Dim h, w As Object
        h = Screen.PrimaryScreen.WorkingArea.Height
        w = Screen.PrimaryScreen.WorkingArea.Width

        ' A pointer of 0 makes Show_Data start at the top and reset the scrollbar, and mSeqP 1
        ' selects the PCFPRO1 order.
        mPointerP1 = 0
        mSeqP = 1
        mFilter = ""

        Me.MinimumSize = New Size(w / 2, h / 2)
        ' Only the header row is kept, so Grid2_SizeChanged uses its fixed-height branch until
        ' data rows exist.
        Grid2.Rows.Count = 1
        Grid2.Rows.MinSize = 21
        Grid2.AllowEditing = False
        Grid2.ExtendLastCol = True
        Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.ScrollBars = ScrollBars.Horizontal
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.ShowCursor = False
        Grid2.ContextMenuStrip = ContextMenuStrip1
        Grid2.ExtendLastCol = True

        ' Items are switched off by position, so these indexes depend on the menu's item order;
        ' Show_Data also shows every price as zero in this mode.
        If mOperType = "Limitado" Then
            'Excluir Produto Lista
            Me.ContextMenuStrip1.Items(0).Enabled = False 'Excluir Lista

            Me.ContextMenuStrip1.Items(2).Enabled = False 'Explosão Primária
            Me.ContextMenuStrip1.Items(3).Enabled = False 'Explosão Secundária
            Me.ContextMenuStrip1.Items(4).Enabled = True 'Explosão Mercado

            Me.ContextMenuStrip1.Items(5).Enabled = False 'Esteroides
            Me.ContextMenuStrip1.Items(6).Enabled = False 'Pack
            Me.ContextMenuStrip1.Items(8).Enabled = False 'Desconto Comercial

            '----------------------- Sessão Alterar --------------------
            Me.ContextMenuStrip1.Items(10).Enabled = False 'Fabricante
            Me.ContextMenuStrip1.Items(11).Enabled = True 'Fornecedores

            '-----------------------------------------------------------
            Me.ContextMenuStrip1.Items(12).Enabled = False 'Lotes
            Me.ContextMenuStrip1.Items(10).Enabled = False 'Facturar Firmas 
            Me.ContextMenuStrip1.Items(11).Enabled = True 'Facturar Firmas
            '-----------------------------------------------------------

            Me.ContextMenuStrip1.Items(13).Enabled = False 'Facturar Fornecedores
            Me.ContextMenuStrip1.Items(14).Enabled = False 'Cadernetas
            Me.ContextMenuStrip1.Items(15).Enabled = False 'Negociar Preços
            Me.ContextMenuStrip1.Items(17).Enabled = False 'Controlar Caixa
            Me.ContextMenuStrip1.Items(18).Enabled = False 'Clientes Proibidos
            Me.ContextMenuStrip1.Items(19).Enabled = False 'Activar Produtos
            Me.ContextMenuStrip1.Items(20).Enabled = False 'Binarios
            Me.ContextMenuStrip1.Items(21).Enabled = False 'Acrescer | Diminuir Preços

            '-----------------------------------------------------------
        End If

        ' The Stocks Fábrica tool is enabled only when mContrib matches this fixed value.
        If Trim(mContrib) = "502884347" Then
            Me.Toolbar1.Tools("Stocks Fábrica").SharedProps.Enabled = True
        Else
            Me.Toolbar1.Tools("Stocks Fábrica").SharedProps.Enabled = False
        End If

        ' With the same value, sGen gets the PCFTAB codes of table "X"; otherwise it gets every
        ' PCFFAM record as its code followed by its name.
        If Trim(mContrib) = "502884347" Then
            XUSE(fPCFTAB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFTAB1"))
            sx_Seek("X")
            ' The loop stops at the first record outside table "X" or at end of file, so it relies
            ' on the PCFTAB1 order keeping those records together after the seek.
            Do While sx_GetString("T_TABELA") = "X" And sx_Eof() = 0
                Dim vCode
                vCode = sx_GetString("T_CODE")
                sGen.Items.Add(vCode)
                sx_Skip(1)
            Loop
            sx_Close()
        Else
            XUSE(fPCFFAM, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFAM1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                Dim vCode
                vCode = sx_GetString("F_CODE") + " " + sx_GetString("F_NAME")
                sGen.Items.Add(vCode)
                sx_Skip(1)
            Loop
            sx_Close()
        End If
        Me.WindowState = FormWindowState.Maximized
        Show_Data() ' Mono resizes before Load (no SizeChanged after it), so the first page is read here
    End Sub

    Private Sub Grid2_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.SizeChanged
        If Grid2.Rows.Count > 1 Then
            ' Counts the data rows that fit, one fewer than the raw quotient; for example a height
            ' of 430 with 21-pixel rows gives CInt(430 / 21.2) - 1 = 19.
            xNumRows = CInt(Grid2.Height / (Grid2.Rows(1).HeightDisplay + 0.2)) - 1
            Dim xHeight
            ' The leftover height, 430 - 19 * 21.2 = 27.2 in the example, is given to the header
            ' row so the rows fill the grid exactly.
            xHeight = Grid2.Height - (xNumRows * (Grid2.Rows(1).HeightDisplay + 0.2))
            Grid2.Rows(0).HeightDisplay = xHeight
        Else
            ' Without a data row to measure, 20.2 pixels per row is assumed: 430 gives CInt(21.29)
            ' - 1 = 20 rows.
            xNumRows = CInt(Grid2.Height / 20.2) - 1
        End If
        ' Each resize reads the page again from the same mPointerP1, so the top record stays where
        ' it was.
        Show_Data()
    End Sub

    Private Sub Show_Data()
        Dim xArea1 = XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select

        ' Filter is kept at form level so that Page_Up reopens the table with the same query
        ' Show_Data used.
        If Len(Trim(mFilterPro)) > 0 Then
            Filter = mFilterPro
        Else
            Filter = ""
        End If

        If Filter <> "" Then
            sx_Query(Filter)
            sx_GoTop()
        End If

        ' TotRec counts the records the table reports after the optional query; nothing is read
        ' when it is 0.
        TotRec = sx_RecCount()

        ' The order and delivery tables are seeked by "A" followed by the product code, so their
        ' tag 8 keys must begin with status and then product.
        Dim xArea2 = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        Dim xArea3 = XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))

        sx_Select(xArea1)
        Grid2.Rows.Count = 1
        ' Cleared first so it stays 0 when there are no records or the page ends at end of file.
        mNextP1 = 0
        If TotRec > 0 Then

            Dim xCont As Integer
            Dim vMascara, xProd
            Dim xRef As String
            xCont = 1

            'ACTUALIZA O POINTER	
            If mPointerP1 = 0 Then
                sx_GoTop()
                VScroll1.Value = VScroll1.Minimum
            Else
                sx_Go(mPointerP1)
            End If
            mPointerP1 = sx_RecNo()

            If mDec = 2 Then
                vMascara = "##,###,##0.00"
            Else
                vMascara = "###,##0.00000"
            End If

            ' xCont counts only rows that were added, so records dropped by the stock filter use
            ' no page slot and a page may span more than xNumRows records.
            Do While sx_Eof() = 0 And xCont <= xNumRows
                xRef = Chr(9)
                xProd = sx_GetString("P_PRODUCT")

                Dim QT_Enc, QT_FAb
                sx_Select(xArea2)
                QT_Enc = 0
                ' Adds quantity minus delivered for each "A" line of this product; lines of 10
                ' with 4 delivered and 5 with none give 11.
                sx_Seek("A" & xProd)
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = xProd And Not sx_Eof()
                    QT_Enc = QT_Enc + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_Delivered"))
                    sx_Skip(1)
                Loop

                sx_Select(xArea3)
                QT_FAb = 0
                sx_Seek("A" & xProd)
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = xProd And Not sx_Eof()
                    QT_FAb = QT_FAb + (sx_GetDouble("I_QUANT") - sx_GetDouble("I_Delivered"))
                    sx_Skip(1)
                Loop

                sx_Select(xArea1)
                Dim xREC_PHOTO
                If Trim(sx_GetString("P_PHOTO")) = "" Then
                    xREC_PHOTO = False
                Else
                    xREC_PHOTO = True
                End If

                Dim xSTOCK, xMarca
                ' Stock is the initial quantity plus the running quantity.
                xSTOCK = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")

                Dim ContinueList = True
                ' rbCom keeps only products with stock and rbSem only those with none; when
                ' neither is checked every record is listed.
                If rbCom.Checked And xSTOCK = 0 Then
                    ContinueList = False
                End If

                If rbSem.Checked And xSTOCK <> 0 Then
                    ContinueList = False
                End If

                If ContinueList = True Then

                    ' For example, stock 50 plus 20 open in PCFEIT minus 11 open in PCFICL gives
                    ' 59.
                    xMarca = (xSTOCK + QT_FAb) - QT_Enc

                    ' Each row is one tab-separated string whose fields fill the grid columns in
                    ' order, so adding or moving a field means changing the grid's column layout
                    ' too. The leading tab leaves the first column empty.
                    xRef = xRef & xProd & Chr(9)
                    xRef = xRef + sx_GetString("P_NAME") + Chr(9)
                    xRef = xRef + Format(xSTOCK, "###,##0") + Chr(9)
                    xRef = xRef + Format(xMarca, "###,##0") + Chr(9)

                    If mOperType = "Limitado" Then
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                    Else
                        xRef = xRef + Format(sx_GetDouble("P_VEN1E"), vMascara) + Chr(9)
                        xRef = xRef + Format(sx_GetDouble("P_EPMC"), vMascara) + Chr(9)
                    End If

                    xRef = xRef + sx_GetString("P_REF_GEN") + Chr(9)
                    xRef = xRef + sx_GetString("P_REF") + Chr(9)
                    xRef = xRef + sx_GetString("P_DESCT_CD") + Chr(9)
                    xRef = xRef + sx_GetString("P_GRUPO") + Chr(9)
                    xRef = xRef + sx_GetString("P_MATSER") + Chr(9)

                    If mOperType = "Limitado" Then
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                        xRef = xRef + Format(0, vMascara) + Chr(9)
                    Else
                        xRef = xRef + Format(sx_GetDouble("P_VEN2E"), vMascara) + Chr(9)
                        xRef = xRef + Format(sx_GetDouble("P_VEN3E"), vMascara) + Chr(9)
                        xRef = xRef + Format(sx_GetDouble("P_VEN4E"), vMascara) + Chr(9)
                        xRef = xRef + Format(sx_GetDouble("P_VEN5E"), vMascara) + Chr(9)
                        xRef = xRef + Format(sx_GetDouble("P_VEN6E"), vMascara) + Chr(9)
                    End If

                    xRef = xRef + sx_GetString("P_WARN") + Chr(9)
                    ' The record number ends every row, which ties each grid row back to its table
                    ' record.
                    xRef = xRef + CStr(sx_RecNo())

                    Grid2.AddItem(xRef)
                    xCont = xCont + 1
                End If
                ' The skip runs whether or not the record was listed.
                sx_Skip(1)
            Loop
            ' Record after the last one read, where the next page starts; 0 at end of file.
            If sx_Eof() = 0 Then
                mNextP1 = sx_RecNo()
            End If
        End If
        ' Every area opened above is closed, so each call opens its tables again.
        sx_CloseAll()
        Grid2.Focus()
    End Sub

    Private Sub Page_Down()
        Me.Cursor = Cursors.WaitCursor
        ' Moves on to the record after the last one the page read (Show_Data keeps it in
        ' mNextP1); at end of file the pointer is left as it was and only a message is shown.
        If mNextP1 <> 0 Then
            mPointerP1 = mNextP1
            Me.Cursor = Cursors.Default
            Call Show_Data()
        Else
            Me.Cursor = Cursors.Default
            MsgBox(xLang("End of File", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
    End Sub

    Private Sub Page_Up()
        Me.Cursor = Cursors.WaitCursor
        ' The table is reopened in the same order and with the same query as Show_Data, so
        ' skipping moves through the same record sequence.
        XUSE(fPCFPRO, "SHARE")
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
            Case 4
                sx_SetOrder(sx_TagArea("PCFPRO4"))
        End Select

        If Trim(Filter) <> "" Then
            sx_Query(Filter)
        End If

        sx_Go(mPointerP1)
        ' Steps back one page's worth of records from the current page start. When fewer than
        ' xNumRows records lie before it, sx_Bof is true, mPointerP1 stays unchanged and only the
        ' message is shown.
        sx_Skip(-xNumRows)
        If Not sx_Bof() Then
            mPointerP1 = sx_RecNo()
            ' The area is closed before Show_Data, which opens its own.
            sx_Close()
            Call Show_Data()
            Me.Cursor = Cursors.Default
        Else
            sx_Close()
            Me.Cursor = Cursors.Default
            MsgBox(xLang("Beginning of File", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "RobotNet")
        End If
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim PointA
        PointA = e.NewValue
        Dim mPosicao As Object
        ' Converts the scrollbar value into the fraction passed to d4positionSet; a value of 45
        ' gives 0.49.
        mPosicao = Round(e.NewValue / 91, 2)

        'Seek na tabela
        cb = code4init()
        ' The scroll handler goes straight to CodeBase (code4init, d4open) rather than the sx_
        ' areas, with the tag matching mSeqP.
        db = d4open(cb, fPCFPRO)
        Dim vStr
        Select Case mSeqP
            Case 1
                Tag = d4tag(db, "PCFPRO1")
            Case 2
                Tag = d4tag(db, "PCFPRO2")
            Case 3
                Tag = d4tag(db, "PCFPRO3")
            Case 4
                Tag = d4tag(db, "PCFPRO4")
        End Select

        d4tagSelect(db, Tag)
        rc = d4positionSet(db, mPosicao)
        ' Only the pointer is moved while dragging; the grid is redrawn once, in VScroll1_MouseUp.
        mPointerP1 = d4recNo(db)
        ' The tooltip shows the key field of the current order (code, name, reference or generic
        ' reference) for the record reached.
        Select Case mSeqP
            Case 1
                vStr = f4str(d4field(db, "P_PRODUCT"))
            Case 2
                vStr = f4str(d4field(db, "P_NAME"))
            Case 3
                vStr = f4str(d4field(db, "P_REF"))
            Case 4
                vStr = f4str(d4field(db, "P_REF_GEN"))
        End Select
        Me.ToolTip1.SetToolTip(Me.VScroll1, Trim(vStr))

        'Desctiva leituras ao filê.
        rc = code4initUndo(cb)
        mAfterScroll = True
    End Sub
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        ' Reads the page that starts at the record the drag last reached.
        Call Show_Data()
    End Sub

    Public Function xDescobre()
        ' After the modal dialog, the grid is redrawn only if mFilterPro is set, starting from the
        ' current mPointerP1; the function returns True whatever the outcome.
        Dim w As New PCFPRO_Descobre
        w.ShowDialog()
        If mFilterPro <> "" Then
            Call Show_Data()
        End If
        Return True
    End Function

End Class
