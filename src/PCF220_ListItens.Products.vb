' Fills two Infragistics grids from tables opened in shared mode, and tracks which row the user
' clicks or drags. xOpenProd puts into DT2 the product records whose chosen key starts with the
' text typed in sProduct, then binds DT2 to Grid2. xLoadPending puts into DT3 the open lines for
' the supplier held in mForCode, then binds DT3 to Grid3. Each loader opens its table, seeks,
' walks forward with sx_Skip while the key still matches, and closes the table before binding. The
' mouse-down and drag handlers store the active row's record number in mRecNo and the source grid
' name in mGridOrigem, and echo both on Label1 and Label2.
Imports Apollo.ApolloAPI
Imports Infragistics.Win

Partial Public Class PCF220_ListItens
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' mfilter chooses the index tag and the field compared against the typed text: "Fam" uses
    ''' PCFPRO1 and P_PRODUCT, "Gen" uses PCFPRO4 and P_REF_GEN, and "Nom" uses PCFPRO2 and P_NAME.
    ''' If sProduct is blank, the function shows a message and returns before DT2 is touched.
    ''' </summary>
    Public Function xOpenProd(ByVal mfilter)
        Dim mCounter As Object
        Dim mLen As Object

        If Trim(sProduct.Text) = "" Then
            MsgBox("Please, indique a Família do Produto", 48)
            sProduct.Focus()
            Exit Function
        End If

        ' DT2 is cleared before the seek, so a search that finds nothing leaves the table empty.
        DT2.Clear()

        RobotNetX.XUSE(fPCFPRO, "SHARE")

        Select Case mfilter
            Case "Fam"
                ' Define the associated index tag
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                ' Define the associated index tag
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        sx_Seek(Trim(sProduct.Text))
        If sx_Eof = True Then
            sx_Close()
            MsgBox("does not existm produtos para essa família", 64)
            Exit Function
        End If

        ' mCounter is the length of the trimmed search text. With "ABC" it is 3, so a record keyed
        ' "ABC123" gives mLen "ABC" and is kept, while "ABD001" ends the scan.
        mCounter = Len(Trim(sProduct.Text))

        Select Case mfilter
            Case "Fam"
                mLen = Mid(sx_GetString("P_PRODUCT"), 1, mCounter)
            Case "Gen"
                mLen = Mid(sx_GetString("P_REF_GEN"), 1, mCounter)
            Case "Nom"
                mLen = Mid(sx_GetString("P_NAME"), 1, mCounter)
        End Select

        ' The scan depends on index order: matching keys sit next to each other, so the first
        ' record whose prefix differs ends it.
        Do While mLen = Trim(sProduct.Text) And Not sx_Eof

            With DT2
                Dim mNewRow As DataRow
                mNewRow = DT2.NewRow
                Dim mProd = sx_GetString("P_PRODUCT")
                Dim mName = sx_GetString("P_NAME")
                Dim mPrice1 = sx_GetDouble("P_VEN1E")
                mNewRow("Product") = sx_GetString("P_PRODUCT")
                mNewRow("Name") = sx_GetString("P_NAME")
                ' Stock is the sum of the two stock fields P_STK_INI and P_STK_QUA.
                mNewRow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                mNewRow("Price1") = sx_GetDouble("P_VEN1E")
                mNewRow("Price2") = sx_GetDouble("P_VEN2E")
                mNewRow("Price3") = sx_GetDouble("P_VEN3E")
                mNewRow("Price4") = sx_GetDouble("P_VEN4E")
                mNewRow("Price5") = sx_GetDouble("P_VEN5E")
                mNewRow("Price6") = sx_GetDouble("P_VEN6E")
                ' Recno2 keeps the physical record number so the grid handlers can identify the
                ' source record.
                mNewRow("Recno2") = sx_RecNo()

                DT2.Rows.Add(mNewRow)
            End With
            sx_Skip(1)
            ' The prefix is read again only when not at end of file. At end of file, the Not
            ' sx_Eof test in the loop condition stops the scan.
            If Not sx_Eof Then
                Select Case mfilter
                    Case "Fam"
                        mLen = Mid(sx_GetString("P_PRODUCT"), 1, mCounter)
                    Case "Gen"
                        mLen = Mid(sx_GetString("P_REF_GEN"), 1, mCounter)
                    Case "Nom"
                        mLen = Mid(sx_GetString("P_NAME"), 1, mCounter)
                End Select
            End If
        Loop
        ' The table is closed before binding, so the grid shows only the in-memory DT2.
        sx_Close()

        Grid2.DataSource = DT2
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Blue
        Grid2.Focus()
        ' The first row is made active and selected, so focus lands on a usable row.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If

    End Function

    Public Function xLoadPending()

        DT3.Clear()

        RobotNetX.XUSE(fPCFEIT, "SHARE")

        ' Define the associated index tag
        sx_SetOrder(sx_TagArea("PCFEIT7"))

        ' The seek key joins the status "A" with the supplier code. The loop condition then
        ' rechecks both fields, so only contiguous open lines for this supplier are read.
        sx_Seek("A" + mForCode)

        Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_SUPPLIER") = mForCode And Not sx_Eof

            Dim mProduct = sx_GetString("I_PRODUCT")
            ' The outstanding quantity is ordered minus delivered. For example, 10 ordered and 4
            ' delivered gives 6.
            Dim mQuant = sx_GetDouble("I_QUANT") - sx_GetDouble("I_Delivered")

            Dim mOK = True
            ' Lines with a blank product code or nothing outstanding are skipped.
            If Len(Trim(mProduct)) = 0 Or mQuant = 0 Then mOK = False
            ' For one specific mContrib value, products whose code begins with "DV" are also left
            ' out.
            If mContrib = "502012595" And Mid(mProduct, 1, 2) = "DV" Then mOK = False

            If mOK = True Then

                Dim mNewRow As DataRow
                mNewRow = DT3.NewRow

                ' mEncNum and mEncLin are not local, so after the loop they hold the order number
                ' and line of the last row added.
                mEncNum = sx_GetString("I_NUMBER")
                mEncLin = sx_GetString("I_LINHA")

                Dim mName = sx_GetString("I_DESC_1")
                Dim mVend = xx_GetDateString("I_DATE")

                mQuant = sx_GetDouble("I_QUANT") - sx_GetDouble("I_Delivered")
                Dim mUnitary = sx_GetDouble("I_UNIT")
                Dim mDesc = sx_GetDouble("I_DESCT")
                Dim mDesc2 = sx_GetDouble("I_DESCT2")
                Dim mDesc3 = sx_GetDouble("I_DESCT3")
                Dim mDesc4 = sx_GetDouble("I_DESCT4")
                Dim mIvaTp = sx_GetString("I_IVA_TP")
                Dim mIvaVl = sx_GetDouble("I_IVA")
                Dim mCurrency = sx_GetString("I_MOEDA")
                Dim mCurrencyR = sx_GetDouble("I_CAMBIO")

                ' Value below is mQuant times mUnitary, using the values those variables hold
                ' after this call.
                xCalcItem(mQuant, mUnitary, mDesc, mDesc2, mDesc3, mDesc4, _
                         mIvaTp, mIvaVl, mCurrency, mCurrencyR)

                With DT3
                    mNewRow("Product") = mProduct
                    mNewRow("Name") = mName
                    mNewRow("Quant") = mQuant
                    mNewRow("Price") = mUnitary
                    mNewRow("Currency") = mCurrency
                    mNewRow("Value") = mQuant * mUnitary
                    mNewRow("Order") = mEncNum
                    mNewRow("Date") = mVend
                    mNewRow("Line") = mEncLin
                    mNewRow("Recno3") = sx_RecNo()

                    DT3.Rows.Add(mNewRow)
                End With

            End If

            ' The skip runs for every record, including excluded ones, so the loop always moves
            ' forward.
            sx_Skip(1)

        Loop

        sx_Close()

        Grid3.DataSource = DT3
        Grid3.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Blue
        Grid3.Focus()
        If Grid3.Rows.Count > 0 Then
            Grid3.ActiveRow = Grid3.Rows(0)
            Grid3.Rows(0).Selected = True
        Else
            Dim mCols = Grid3.Rows.Count
        End If

    End Function

    ''' <summary>
    ''' When mDec is 2, Price1 and Price2 show two decimals; otherwise they show five. For example,
    ''' 1234.5 displays as "1,234.50" or "1,234.50000". SingleAutoDrag lets one row be selected and
    ''' starts a drag when that selection is dragged.
    ''' </summary>
    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        If mDec = 2 Then
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "##,###,##0.00"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "##,###,##0.00"
        Else
            Grid2.DisplayLayout.Bands(0).Columns("Price1").Format = "###,##0.00000"
            Grid2.DisplayLayout.Bands(0).Columns("Price2").Format = "###,##0.00000"
        End If
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub
    Private Sub Grid3_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid3.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        ' DoDragDrop does not return until the drop finishes, so the lines below record the source
        ' only after the drop. The MouseDown handler has already set the same values at press
        ' time.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        If Grid2.Rows.Count > 0 Then
            Dim mActiveRow = Grid2.ActiveRow.Index
            mRecNo = Grid2.Rows(mActiveRow).Cells("Recno2").Text
            mGridOrigem = "Grid2"

            ' Refresh repaints the labels immediately instead of waiting for the next paint
            ' message.
            Label1.Text = mGridOrigem
            Label2.Text = mRecNo
            Label1.Refresh()
            Label2.Refresh()
        End If
    End Sub
    Private Sub Grid3_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid3.SelectionDrag
        Grid3.DoDragDrop(Grid3.Selected.Cells, DragDropEffects.Copy)

        If Grid3.Rows.Count > 0 Then
            Dim mActiveRow = Grid3.ActiveRow.Index
            mRecNo = Grid3.Rows(mActiveRow).Cells("Recno3").Text
            mGridOrigem = "Grid3"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo
            Label1.Refresh()
            Label2.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' A hit test of the pointer position finds the row under it. Clicks on a header or an empty
    ''' area give Nothing and change nothing.
    ''' </summary>
    Private Sub Grid2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid2.MouseDown
        Dim row As UltraWinGrid.UltraGridRow

        row = Grid2.DisplayLayout.UIElement.ElementFromPoint(New _
        Point(e.X, e.Y)).GetContext(GetType(UltraWinGrid.UltraGridRow))

        If row Is Nothing Then
        Else
            ' set active row to row under cursor at time of mouse down
            Dim mActiveRow = row.Index
            Grid2.ActiveRow = Grid2.Rows(mActiveRow)

            mActiveRow = Grid2.ActiveRow.Index
            ' The Recno2 cell text becomes the shared mRecNo that identifies the record chosen in
            ' Grid2.
            mRecNo = Grid2.Rows(mActiveRow).Cells("Recno2").Text
            mGridOrigem = "Grid2"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo
            Label1.Refresh()
            Label2.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the Grid2 handler but reads Recno3, so mRecNo and mGridOrigem always describe the
    ''' most recently pressed grid.
    ''' </summary>
    Private Sub Grid3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid3.MouseDown
        Dim row As UltraWinGrid.UltraGridRow

        row = Grid3.DisplayLayout.UIElement.ElementFromPoint(New _
        Point(e.X, e.Y)).GetContext(GetType(UltraWinGrid.UltraGridRow))

        If row Is Nothing Then
        Else
            ' set active row to row under cursor at time of mouse down
            Dim mActiveRow = row.Index
            Grid3.ActiveRow = Grid3.Rows(mActiveRow)

            mActiveRow = Grid3.ActiveRow.Index
            ' This is the record number stored by xLoadPending for the pending line under the
            ' cursor.
            mRecNo = Grid3.Rows(mActiveRow).Cells("Recno3").Text
            mGridOrigem = "Grid3"

            Label1.Text = mGridOrigem
            Label2.Text = mRecNo
            Label1.Refresh()
            Label2.Refresh()
        End If
    End Sub

End Class
