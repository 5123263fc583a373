' Handles the menu, toolbar, button and combo events of the product list form, and each click
' leads to one of three kinds of action. Many handlers arm Grid2 for a pending action: they turn
' on permanent highlighting, a solid focus rectangle and a dark sea green focus colour, store a
' keyword in mFunction and set mGridActive to True, so the work is left to grid-side code that
' reads those fields. Other handlers open a separate form modally with ShowDialog and return only
' when it closes. Sequence, search and filter handlers set mSeqP, mFindInd or mFilterPro and then
' call Show_Data or xPesquisa to refresh the list.
Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Arms the grid with the keyword "Transactions". The toolbar "Transactions" key and btnTrans
    ''' store the same keyword, so code that reads mFunction cannot tell which of them was used.
    ''' </summary>
    Private Sub xiTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiTrans.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Transactions"
        mGridActive = True


    End Sub
    ''' <summary>
    ''' Stores "Warehouse", the same keyword the toolbar "Armazens" key stores.
    ''' </summary>
    Private Sub xiArm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Warehouse"
        mGridActive = True


    End Sub
    ''' <summary>
    ''' Opens the price listing modally, the same form the main menu "List of Preços" entry opens.
    ''' The handler blocks until that form is closed.
    ''' </summary>
    Private Sub xiPrintPrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiPrintPrc.Click
        Dim hForm As New PCFMAP_PRO_Imprime_Preços
        hForm.ShowDialog()


    End Sub

    Private Sub xiPrintStk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiPrintStk.Click
        Dim hForm As New PCFMAP_PRO_Imprime_Stocks
        hForm.ShowDialog()

    End Sub

    Private Sub xiPrintStkMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiPrintStkMin.Click
        Dim hForm As New PCFMAP_PRO_Minimos
        hForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the same per-warehouse stock form as the main menu "List of Stocks por Armazém" entry.
    ''' </summary>
    Private Sub xiPrintStkArm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hForm As New PCFMAP_PRO_Stocks_Armazem
        hForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the same form as the main menu "List of Ecovalores" entry.
    ''' </summary>
    Private Sub xiPrintEcovalores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hForm As New PCFMAP_PRO_Ecovalores
        hForm.ShowDialog()

    End Sub
    ''' <summary>
    ''' Stores the same "Label" keyword as the main menu barcode labels entry. Unlike that entry it
    ''' does not call Grid2.Focus, so keyboard focus stays where it was.
    ''' </summary>
    Private Sub xiPrintLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiPrintLabel.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Label"
        mGridActive = True


    End Sub
    Private Sub xiPrintCatalogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiPrintCatalogo.Click
        Dim hForm As New PCFMAP_PRO_Catalogo
        hForm.ShowDialog()
    End Sub
    Private Sub xiLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiLast.Click
        Dim hForm As New PCFPRO_Last
        hForm.ShowDialog()


    End Sub
    ''' <summary>
    ''' Arms the grid with the "Memoriza" keyword. No other entry point in this file stores that
    ''' keyword.
    ''' </summary>
    Private Sub xiMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiMem.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Memoriza"
        mGridActive = True

    End Sub
    Private Sub xiRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiRecalc.Click
        Dim hForm As New PCFPRO_Recalc
        hForm.ShowDialog()


    End Sub
    ''' <summary>
    ''' mSeqP holds the list sequence that Show_Data reads; the four xiSeq handlers store 1 to 4 in
    ''' turn. Each one sets mPointerP1 to 0 before calling Show_Data, the same step the combo filter
    ''' takes.
    ''' </summary>
    Private Sub xiSeqCod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiSeqCod.Click
        mSeqP = 1
        mPointerP1 = 0
        Me.Show_Data()
    End Sub
    Private Sub xiSeqName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiSeqName.Click
        mSeqP = 2
        mPointerP1 = 0
        Me.Show_Data()
    End Sub
    Private Sub xiSeqRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiSeqRef.Click
        mSeqP = 3
        mPointerP1 = 0
        Me.Show_Data()
    End Sub
    ''' <summary>
    ''' Sequence 4 is also the value sGen_SelectionChangeCommitted forces whenever it applies a
    ''' filter.
    ''' </summary>
    Private Sub xiSeqRefGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiSeqRefGen.Click
        mSeqP = 4
        mPointerP1 = 0
        Me.Show_Data()
    End Sub
    ''' <summary>
    ''' xPesquisa reads its mode from mFindInd, so the field has to be set before the call. This
    ''' file passes the codes "Cod", "Nom", "Ref" and "Gen".
    ''' </summary>
    Private Sub xiFindCod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiFindCod.Click
        mFindInd = "Cod"
        xPesquisa()
    End Sub
    Private Sub xiFindName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiFindName.Click
        mFindInd = "Nom"
        xPesquisa()
    End Sub
    ''' <summary>
    ''' xDescobre is called without setting any mode field, unlike the xPesquisa handlers around it.
    ''' </summary>
    Private Sub xiDescobre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiDescobre.Click
        xDescobre()
    End Sub
    Private Sub xiFindRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiFindRef.Click
        mFindInd = "Ref"
        xPesquisa()
    End Sub
    ''' <summary>
    ''' The toolbar "Gen" key passes "Ref" to xPesquisa, not "Gen", so it runs the same search as
    ''' xiFindRef and not this one.
    ''' </summary>
    Private Sub xiFindRefGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiFindRefGen.Click
        mFindInd = "Gen"
        xPesquisa()
    End Sub
    ''' <summary>
    ''' Stores "Docs", the same keyword as the toolbar "Scanner" key and btnScan.
    ''' </summary>
    Private Sub xiArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiArquivo.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True

    End Sub
    ''' <summary>
    ''' Opens the activities list, the same form the toolbar "Compostos" key and btnFabrico open.
    ''' </summary>
    Private Sub xiFabrico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiFabrico.Click
        Dim hForm As New PCFR90_Lista_Activities
        hForm.ShowDialog()
    End Sub
    Private Sub xiSerials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiSerials.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Serials"
        mGridActive = True

    End Sub
    ''' <summary>
    ''' Stores "Explode", which the toolbar "Componentes" key also stores.
    ''' </summary>
    Private Sub xiExplode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiExplode.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Explode"
        mGridActive = True


    End Sub
    ''' <summary>
    ''' Stores "Implode". No toolbar or menu key in this file stores it.
    ''' </summary>
    Private Sub xiimplode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiimplode.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Implode"
        mGridActive = True

    End Sub
    ''' <summary>
    ''' Stores the same "Ultimos" keyword as the toolbar key of that name.
    ''' </summary>
    Private Sub xiUltimos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiUltimos.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Ultimos"
        mGridActive = True


    End Sub
    ''' <summary>
    ''' Stores "Capacities". No toolbar or menu key in this file stores it.
    ''' </summary>
    Private Sub xiCapacities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Capacities"
        mGridActive = True


    End Sub


    ''' <summary>
    ''' Dispatches on the exact string in e.Tool.Key. There is no Case Else, so a key not listed
    ''' here does nothing. Each Case is its own block scope, which is why several Cases can each
    ''' declare their own hForm.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick


        Select Case e.Tool.Key

            Case "Ficha"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "View"
                mGridActive = True

            ' Stores "Orders", the same keyword as btnOrders.
            Case "Client Orders"

                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orders"
                mGridActive = True

            Case "Transactions"

                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Transactions"
                mGridActive = True

            ' The "Quotations" key stores "Orc", the same keyword as btnOrc.
            Case "Quotations"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orc"
                mGridActive = True


            Case "Reels"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Reels"
                mGridActive = True

            ' Sets mMovRec to 0 before the serial numbers form opens, so the form starts with that
            ' shared field cleared and not holding a value left by an earlier action.
            Case "Serie"
                mMovRec = 0
                Dim hForm As New PCF123_Serial_Numbers
                hForm.ShowDialog()


            Case "Ultimos"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Ultimos"
                mGridActive = True


            Case "Armazens"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Warehouse"
                mGridActive = True

            Case "Compostos"
                Dim hForm As New PCFR90_Lista_Activities
                hForm.ShowDialog()


            Case "Componentes"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Explode"
                mGridActive = True


            Case "Scanner"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Docs"
                mGridActive = True


            ' ContextMenuStrip.Show with a Point takes screen coordinates, so the menu appears at
            ' the same screen position wherever the form has been moved.
            Case "Menu"
                ContextMenuStrip1.Show(New System.Drawing.Point(350, 110))


            ' Shell starts the external keyboard program from mProgramsFolder and returns without
            ' waiting for it. The form stays usable while the program runs.
            Case "Keyboard"
                Shell(mProgramsFolder & "\RobotNet\FreeVK.exe", AppWinStyle.NormalFocus)

            Case "PgUp"
                Page_Up()


            Case "PgDn"
                Page_Down()


            ' Disposing the form closes it. btnReturn does the same thing.
            Case "Return"
                Me.Dispose()

            Case "Name"
                mFindInd = "Nom"
                xPesquisa()

            Case "Code"
                mFindInd = "Cod"
                xPesquisa()


            Case "Descobre"
                xDescobre()

            ' Stores "Ref", so this key gives the same search as xiFindRef and not xiFindRefGen.
            Case "Gen"
                mFindInd = "Ref"
                xPesquisa()


            ' Clears only the filter. mSeqP and mPointerP1 keep their values, so the list reloads
            ' in the current sequence without the reset to 0 that the sequence and filter handlers
            ' do.
            Case "Clean"

                mFilterPro = ""
                Me.Show_Data()

            ' Opens the factory stocks form modally. No other menu or toolbar key in this file
            ' opens it.
            Case "Stocks Fábrica"
                Dim hForm As New PCFPRO_Leon
                hForm.ShowDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Works like the other arming handlers but also calls Grid2.Focus, so the next keys and clicks
    ''' go straight to the grid.
    ''' </summary>
    Private Sub xiGeneric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xiGeneric.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Generic"
        mGridActive = True
        Grid2.Focus()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' The btn handlers repeat the toolbar actions with the same keywords ("Orc", "Docs", "Reels",
    ''' "Orders", "Transactions"). They also move focus to Grid2.
    ''' </summary>
    Private Sub btnOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orc"
        mGridActive = True
        Grid2.Focus()

    End Sub

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
        Grid2.Focus()


    End Sub

    Private Sub btnBobines_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Reels"
        mGridActive = True
        Grid2.Focus()


    End Sub

    Private Sub btnOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
        Grid2.Focus()


    End Sub
    Private Sub btnTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Transactions"
        mGridActive = True
        Grid2.Focus()


    End Sub

    ''' <summary>
    ''' Opens the same activities list as xiFabrico and the toolbar "Compostos" key.
    ''' </summary>
    Private Sub btnFabrico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim hForm As New PCFR90_Lista_Activities
        hForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Each main menu entry opens a report or creation form modally. The one exception is the
    ''' barcode labels entry, which arms the grid with "Label" and focuses it.
    ''' </summary>
    Private Sub MainMenuPro_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenuPro.ToolClick


        Select Case e.Tool.Key

            Case "New Product"
                Dim hForm As New PCFPRO_Novo
                hForm.ShowDialog()

            Case "List of Preços"
                Dim hForm As New PCFMAP_PRO_Imprime_Preços
                hForm.ShowDialog()

            Case "List of Stocks"
                Dim hForm As New PCFMAP_PRO_Imprime_Stocks
                hForm.ShowDialog()

            Case "List of Stocks Minímos"
                Dim hForm As New PCFMAP_PRO_Minimos
                hForm.ShowDialog()

            Case "List of Stocks por Armazém"
                Dim hForm As New PCFMAP_PRO_Stocks_Armazem
                hForm.ShowDialog()

            Case "List of Ecovalores"
                Dim hForm As New PCFMAP_PRO_Ecovalores
                hForm.ShowDialog()

            Case "labels de Códigos de Barra"

                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Label"
                mGridActive = True
                Grid2.Focus()


            Case "Catálogo com Fotos"
                Dim hForm As New PCFMAP_PRO_Catalogo
                hForm.ShowDialog()

        End Select

    End Sub

    ''' <summary>
    ''' Builds an SQL condition from the committed combo text and stores it in mFilterPro. It then
    ''' sets sequence 4, resets mPointerP1 to 0 and reloads. mLen is an Object holding the character
    ''' count, which is concatenated into the condition as a number.
    ''' </summary>
    Private Sub sGen_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sGen.SelectionChangeCommitted

        Dim mLen As Object

        ' The whole trimmed combo text is matched against P_REF_GEN only when the trimmed mContrib
        ' equals this exact digit string. Any other value takes the else branch, which uses only
        ' the first four characters against P_PRODUCT.
        If Trim(mContrib) = "502884347" Then
            mLen = Len(Trim(sGen.Text))
            ' mLen is taken before the single quotes are doubled, so it counts the text as the
            ' user sees it. For example, "AB'C" gives mLen 4 and the condition SUBSTR(P_REF_GEN,
            ' 1, 4) = 'AB''C'. The doubled quote stands for one character inside the SQL literal,
            ' so the lengths on both sides agree.
            mFilterPro = "SUBSTR(P_REF_GEN, 1, " & mLen & ") = '" & Replace(Trim(sGen.Text), "'", "''") & "'"
            mSeqP = 4
        Else
            ' Example: "ABC    Cables" gives mLen 3 and the filter SUBSTR(P_PRODUCT, 1, 3) = 'ABC'.
            mLen = Len(Trim(Mid(sGen.Text, 1, 4)))
            ' Trim runs after Mid takes the first four characters, so padding inside those four
            ' characters shortens the match. The quote doubling here is done on the same
            ' four-character slice that gave mLen.
            mFilterPro = "SUBSTR(P_PRODUCT, 1, " & mLen & ") = '" & Replace(Trim(Mid(sGen.Text, 1, 4)), "'", "''") & "'"
            mSeqP = 4
        End If

        ' Resetting mPointerP1 to 0 before Show_Data follows the same order the sequence handlers
        ' use. Clean, by contrast, reloads without this reset.
        mPointerP1 = 0
        Show_Data()

    End Sub

End Class
