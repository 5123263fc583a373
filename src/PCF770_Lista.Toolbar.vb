' Handles the payables list form's events: main menu, toolbar, grid keys and mouse, and the
' navigation bar. Each event either opens a modal dialog or changes shared module state, often
' calling Show_Data to reload the grid. Grid actions take two steps: a letter key stores the
' action in mFunction, sets mGridActive and highlights the cursor. Enter or a double-click then
' runs xDecideWhatToDo on the current row. The chosen record reaches child dialogs through shared
' variables (mPointer1, mTipoConta, mPointerP2, mSeqP) set just before ShowDialog, not through
' parameters.
Imports Apollo.ApolloAPI

Partial Public Class PCF770_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Routes main menu clicks by tool key through one If/ElseIf chain; a matched key opens a modal
    ''' dialog, which blocks until closed, or shows a message, and any key not listed falls to the
    ''' final branch.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu07.ToolClick

        If e.Tool.Key = "miUtilCalc" Then
            Dim NewFI As PCFCAL = New PCFCAL
            NewFI.ShowDialog()
        ElseIf e.Tool.Key = "miUtilAgenda" Then
            MsgBox("List of Endereços")
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' The email dialog opens only when mOutlookInstalled is anything other than the string
            ' "0"; with "0" a critical message is shown instead.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
            Else
                Dim xObject As PCFEML = New PCFEML
                xObject.ShowDialog()
            End If
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim xObject As PCFCLD = New PCFCLD
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim xObject As PCFOPE_Profile = New PCFOPE_Profile
            xObject.ShowDialog()

        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim xObject As PCFCNF = New PCFCNF
            xObject.ShowDialog()
            ' After the configuration dialog closes, mSeq and mPointer are reset to 1 and 0 so
            ' Show_Data rebuilds the list from its start.
            mSeq = 1
            mPointer = 0
            Show_Data()

        ElseIf e.Tool.Key = "miDataDict" Then
            Dim xObject As PCFDCT_Dicionario_de_Dados = New PCFDCT_Dicionario_de_Dados
            xObject.ShowDialog()

        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim xObject As PCFSYS_InternetSpeed = New PCFSYS_InternetSpeed
            xObject.ShowDialog()

        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim xObject As PCFUTL_Report_Gen1 = New PCFUTL_Report_Gen1
            xObject.ShowDialog()

        ElseIf e.Tool.Key = "miSMS" Then
        ElseIf e.Tool.Key = "miUtilBonus" Then
        ElseIf e.Tool.Key = "miUtilInventario" Then
        ElseIf e.Tool.Key = "miUtilMelhores" Then
        ElseIf e.Tool.Key = "miUtilLangPort" Then
            mLang = "e"
            Me.Refresh()
        ElseIf e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
        ElseIf e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
        ElseIf e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
        ElseIf e.Tool.Key = "miHelpManual" Then
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
        ElseIf e.Tool.Key = "miWebPage" Then
            Process.Start("IExplore.exe", "www.softwarehouse.example")
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim xObject As PCFVER = New PCFVER
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim xObject As PCFCLI_New = New PCFCLI_New
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim xObject As PCFFOR_Novo = New PCFFOR_Novo
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim xObject As PCFPRO_Novo = New PCFPRO_Novo
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim xObject As PCFCLI = New PCFCLI
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim xObject As PCFFOR = New PCFFOR
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim xObject As PCFPRO_Lista = New PCFPRO_Lista
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim xObject As PCFTAB_Familias = New PCFTAB_Familias
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim xObject As PCFTAB_Salesmen = New PCFTAB_Salesmen
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim xObject As PCFTAB_Armazens = New PCFTAB_Armazens
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            Dim xObject As PCFTAB_Descontos = New PCFTAB_Descontos
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim xObject As PCFTAB_Metodos_Pag = New PCFTAB_Metodos_Pag
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim xObject As PCFTAB_Regions = New PCFTAB_Regions
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim xObject As PCFTAB_Tipos_Cli = New PCFTAB_Tipos_Cli
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim xObject As PCFTAB_Bancos = New PCFTAB_Bancos
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim xObject As PCFTAB_Currencies_Table = New PCFTAB_Currencies_Table
            xObject.ShowDialog()
        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")
        ElseIf e.Tool.Key = "miPrtPagar" Then

            ' mRepName is shared state set before the report list form opens, and it keeps that
            ' value after the dialog closes.
            mRepName = "List of Contas a Pagar"
            Dim xNewForm As ElteVan.PCF700_Lista_CP
            xNewForm = New ElteVan.PCF700_Lista_CP
            xNewForm.ShowDialog()

        Else
            ' Any key not matched above shows the key name followed by the text xLang returns from
            ' its four variants.
            MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))
        End If

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Runs the same dispatch as Enter; xDecideWhatToDo ignores it unless a mode is armed and a
        ' data row is current.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' The character is turned into its code so Escape (27) and Enter (13) can be compared with
        ' the Keys values, which equal those codes.
        Dim KeyCode As Short = Asc(e.KeyChar)
        ' Escape leaves action mode: mGridActive is cleared and the highlight, focus rectangle and
        ' focus colour return to their idle look.
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            Context770.Show(Me, New System.Drawing.Point(550, 300))
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            ' R opens payment registration, disposes the form, then reloads the grid so a new
            ' payment appears.
            Dim oForm As PCF710_Registo_de_Pagamento = New PCF710_Registo_de_Pagamento
            oForm.ShowDialog()
            oForm.Dispose()
            Show_Data()
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Dim xObject As PCF720_Add_Item = New PCF720_Add_Item
            xObject.ShowDialog()
            Show_Data()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            ' V, M, E and C open nothing yet; they arm a mode by setting mFunction and mGridActive
            ' and showing the heavy green cursor. For example M then Enter on a row opens the
            ' modify dialog for that row.
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            ' E arms Delete, not edit.
            mFunction = "Delete"
            mGridActive = True
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            ' P shows SubMenu2 at the same fixed point, (550, 300), as the "/" context menu.
            SubMenu2.Show(Me, New System.Drawing.Point(550, 300))
        ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            ' C arms the current-account lookup handled in the CCorr branch of xDecideWhatToDo.
            mFunction = "CCorr"
            mGridActive = True
        ElseIf KeyCode = System.Windows.Forms.Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A right click cancels an armed mode the same way as Escape; other buttons, or any click with
    ''' no mode armed, change nothing.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If mGridActive And e.Button = System.Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' "Pg Up" and "Pg Dn" page the grid here; every other toolbar key goes to the shared
    ''' xToolBar1Click with the toolbar, the context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        Else
            xToolBar1Click(Toolbar1, e.Tool.Key, Context770, Me)
        End If
    End Sub

    ''' <summary>
    ''' Runs the armed action on the current row: the last column gives the record pointer, column 1
    ''' the account type. It then restores the idle look, hides the cursor and opens the matching
    ''' dialog. mGridActive stays set, so a later Enter repeats the same action.
    ''' </summary>
    Private Function xDecideWhatToDo()

        ' The row test skips fixed header rows; with one fixed row, row 0 is ignored and row 1 is
        ' the first record.
        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mTipoConta = Grid1.GetData(Grid1.Row, 1)

            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            Dim mRefreshScreen = False
            If mFunction = "Print" Then
            ElseIf mFunction = "Modify" Then
                Dim xObject As PCF722_Mod_Item = New PCF722_Mod_Item
                xObject.ShowDialog()
                mRefreshScreen = True
            ElseIf mFunction = "View" Then
                Dim xObject As PCF721_View_Item = New PCF721_View_Item
                xObject.ShowDialog()
            ElseIf mFunction = "Delete" Then
                Dim xObject As PCF723_Del_Item = New PCF723_Del_Item
                xObject.ShowDialog()
                mRefreshScreen = True
            ElseIf mFunction = "CCorr" Then
                ' Two lookups are needed: fPCFPAY is opened shared to read the account code of the
                ' chosen record, then fPCFFOR is searched for that code.
                XUSE(fPCFPAY, "SHARE")
                ' A table at both its beginning and end has no records; it is closed and a message
                ' shown, and Exit Function also skips the refresh.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                ' mPointer1 is used as a record number, and the account code is trimmed of
                ' surrounding spaces before serving as the seek key.
                sx_Go(mPointer1)
                Dim xCodigo = Trim(sx_GetString("P_ACCOUNT"))
                sx_Close()

                XUSE(fPCFFOR, "RW")
                ' Seeks through the PCFFOR1 index tag; sx_Eof being True after the seek means no
                ' supplier matched.
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_Seek(xCodigo)

                If sx_Eof() = False Then
                    ' On a match the record number goes to mPointerP2 and mSeqP is set to 1, after
                    ' the file is closed and before the current-account dialog opens.
                    mPointerP2 = sx_RecNo()
                    sx_Close()
                    mSeqP = 1
                    Dim xObject As ElteVan.PCFFOR_Conta_Corrente = New ElteVan.PCFFOR_Conta_Corrente
                    xObject.ShowDialog()
                Else
                    sx_Close()
                    MsgBox("Erro: não encontra fornecedor " & xCodigo, MsgBoxStyle.Critical)
                    Exit Function
                End If

            Else
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            ' Only Modify and Delete set this flag, so View and the current-account dialog leave
            ' the grid unchanged.
            If mRefreshScreen Then
                Show_Data()
            End If

        End If

    End Function

    Public Function set_prompts(ByVal mLang As String)

    End Function

    ''' <summary>
    ''' Closing this form shows a message, then End stops the whole application immediately.
    ''' </summary>
    Private Sub PCFF80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MsgBox("Fecha o JalvoTro", MsgBoxStyle.Information)
        End
    End Sub

    ''' <summary>
    ''' Attaches a Portuguese help text to the grid through ToolTip1, describing the "/" menu,
    ''' right-click and the letter shortcuts.
    ''' </summary>
    Public Function xSetTooltips()

        Dim xHelpString
        xHelpString = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" &
        vbCrLf & "ou então carregue na tecla direita do rato para ver esse menu. " &
        vbCrLf & "Opcionalmente pode usar uma das teclas correspondentes às opções" &
        vbCrLf & "a que já está habituado em versões anteriores do programa: F5, F6, F7" &
        vbCrLf & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, xHelpString)

    End Function

    ''' <summary>
    ''' Stores the group caption in mGrupo, resets mPointer to 0, sets mLast to "770", then resets
    ''' that area's filter to "All" and stores a program code in m_next_prg. The last four groups
    ''' all reset mForFilter. An unlisted caption leaves the filters and m_next_prg as they were.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "770"
        If mGrupo = "Invoicing" Then
            mInvFilter = "All"
            m_next_prg = "PCF180"
        ElseIf mGrupo = "Client Orders" Then
            mEncFilter = "All"
            m_next_prg = "PCFL80"
        ElseIf mGrupo = "Quotations" Then
            mOrcFilter = "All"
            m_next_prg = "PCFK80"
        ElseIf mGrupo = "Received" Then
            mRecFilter = "All"
            m_next_prg = "PCF580"
        ElseIf mGrupo = "Receivables" Then
            mCRFilter = "All"
            m_next_prg = "PCF590"
        ElseIf mGrupo = "Purchases" Then
            mForFilter = "All"
            m_next_prg = "PCF280"
        ElseIf mGrupo = "Supplier Orders" Then
            mForFilter = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Payments" Then
            mForFilter = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "Payables" Then
            mForFilter = "All"
            m_next_prg = "PCF770"
        End If
    End Sub

    ''' <summary>
    ''' Maps the node caption to an mCPFilter code, e.g. "Suppliers" to "F" and "Letras" to "L". An
    ''' unknown caption keeps the previous filter, but the list still reloads from pointer 0.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        Dim xCode = oNode.Text
        mPointer = 0
        If xCode = "All" Then
            mCPFilter = "All"
        ElseIf xCode = "Suppliers" Then
            mCPFilter = "F"
        ElseIf xCode = "Letras" Then
            mCPFilter = "L"
        ElseIf xCode = "Miscellaneous" Then
            mCPFilter = "D"
        End If
        Show_Data()
    End Sub

    ''' <summary>
    ''' Same as the A key: opens the add dialog and reloads the grid once it closes.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dim xObject As PCF720_Add_Item = New PCF720_Add_Item
        xObject.ShowDialog()
        Show_Data()
    End Sub
End Class
