' Routes the list form's main menu, toolbar buttons and grid keystrokes to the matching dialogs
' and grid actions. Most menu entries open a modal dialog, some after setting shared values such
' as mCallFrom, mSubFunction or mTabela. Several grid keys and toolbar buttons only "arm" the
' grid: they store an action name in mFunction, set mGridActive and recolour the focused cell.
' Enter (while armed) or a double-click then calls xDecideWhatToDo. Escape or a right mouse
' release disarms the grid and restores the normal focus colour.
Imports Microsoft.Office.Interop

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

#Region " CODIGO REFERENTE AO MENU (PRINT, ADDNEW, ETC)"
    ''' <summary>
    ''' Compares the clicked tool's Key against literal strings in one If/ElseIf chain, so the first
    ''' matching branch wins. Any key not listed reaches the final Else and is reported as
    ''' undefined.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0K.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim calc2 = New PCFCAL
            calc2.ShowDialog()
        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim mMessage1 = New PCFSYS_Nova_Mensagem
            mMessage1.ShowDialog()
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is compared with the string "0", so the e-mail dialog opens for
            ' any other value it holds.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
            Else
                Dim FormTxt = New PCFEML
                FormTxt.ShowDialog()
            End If
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim CalendarX = New PCFCLD
            CalendarX.ShowDialog()
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim FormX = New PCFOPE_Profile
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim FormX = New PCFCNF
            FormX.ShowDialog()
            ' After the configuration dialog closes, mSeq is set to 1 and mPointer to 0 before
            ' Show_Data runs, so the list reloads from its starting position rather than the page
            ' shown before.
            mSeq = 1 : mPointer = 0
            Show_Data()
        ElseIf e.Tool.Key = "miDataDict" Then
            Dim Form1 = New PCFDCT_Dicionario_de_Dados
            Form1.ShowDialog()
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim speed = New PCFSYS_InternetSpeed
            speed.ShowDialog()

        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim Report1 = New PCFUTL_Report_Gen1
            Report1.ShowDialog()

        ElseIf e.Tool.Key = "miSMS" Then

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
            System.Diagnostics.Process.Start("IExplore.exe", "www.jalvotro.uk")
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim FormX = New PCFVER
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim FormX = New PCFCLI_New
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim FormX = New PCFFOR_Novo
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim FormX = New PCFPRO_Novo
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miPrtOrc" Then
            Dim FormX = New PCFMAP_K32_Orçamentos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miPrtItemsOrc" Then
            Dim FormX = New PCFMAP_K33_Itens_Orçamentos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miPrtStatusOrc" Then
            Dim FormX = New PCFMAP_K34_Status_Orçamentos
            FormX.ShowDialog()

        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim FormX = New PCFCLI
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim FormX = New PCFFOR
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim FormX = New PCFPRO_Lista
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim FormX = New PCFTAB_Familias
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim FormX = New PCFTAB_Salesmen
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim FormX = New PCFTAB_Armazens
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set before the dialog is constructed, so the value is already in place
            ' when the form loads. The two entries below also set mSubFunction, "C" or "F", before
            ' opening the same discounts form.
            mCallFrom = "X"
            Dim FormX = New PCFTAB_Descontos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim FormX = New PCFTAB_Metodos_Pag
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctCli" Then
            mCallFrom = "X"
            mSubFunction = "C"
            Dim FormX = New PCFTAB_Descontos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim FormX = New PCFTAB_Descontos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim FormX = New PCFTAB_Regions
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim FormX = New PCFTAB_Tipos_Cli
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim FormX = New PCFTAB_Bancos
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim FormX = New PCFTAB_Currencies_Table
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim FormX = New PCFTAB_Departments
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim FormX = New PCFTAB_Referencias
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' One generic table form, PCFTAB_Tabelas, serves three menu entries. The letter stored
            ' in mTabela ("G", "M" or "X") is the only thing that differs between them.
            mTabela = "G"
            Dim FormX = New PCFTAB_Tabelas
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabCredit Reasons" Then
            mTabela = "M"
            Dim FormX = New PCFTAB_Tabelas
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim FormX = New PCFTAB_Tabelas
            FormX.ShowDialog()
        ElseIf e.Tool.Key = "miBarras" Then
            Dim FormX = New PCFTAB_Codigos_de_Barra
            ' This is the only dialog here opened with Show rather than ShowDialog, so the handler
            ' returns at once and the form stays modeless beside the list.
            FormX.Show()

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here", MsgBoxStyle.OkOnly)
        Else
            ' xLang receives four alternative texts for the suffix, and the result is appended to
            ' the unmatched tool key.
            MsgBox(e.Tool.Key + xLang(" não definida", " not defined", "no esta definida", "???"))
        End If
    End Sub
#End Region
    ''' <summary>
    ''' A double-click calls xDecideWhatToDo without checking mGridActive, whereas Enter in
    ''' Grid1_KeyPress does check it.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Each key is tested in order and most branches exit at once, so one keystroke triggers at
    ''' most one action. Letter keys match in either case because each test compares both the upper
    ''' and lower character.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mControl As Short
        mControl = Asc(e.KeyChar)
        ' Asc gives 27 for Escape. Escape disarms the grid by zeroing the highlight and focus
        ' rectangle and restoring the LightGoldenrodYellow focus colour, and it is checked before
        ' any letter.
        If mControl = 27 Then
            mGridActive = False : Me.Grid1.FocusRect = 0 : Me.Grid1.HighLight = 0 : Me.Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
        ' "/", "V" and "P" pop up menus at the fixed client point (550, 300) of the form rather
        ' than at the mouse or the current cell.
        If e.KeyChar = "/" Then
            Me.ContextK80.Show(Me, New Point(550, 300)) : Exit Sub
        End If
        ' "A" is the only letter that opens a form straight away. It sets mFunction to "Add New"
        ' and mPointer1 to 0 before showing PCFL11.
        If e.KeyChar = "A" Or e.KeyChar = "a" Then
            mFunction = "Add New" : mPointer1 = 0
            Dim FormX = New PCFL11
            FormX.ShowDialog()
            Exit Sub
        End If
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Me.SubMenu1.Show(Me, New Point(550, 300)) : Exit Sub
        End If
        ' This key and the others that set mGridActive (E, N, F, S, R) do not act right away. They
        ' set the grid to HighLight 2 and FocusRect 3 with a DarkSeaGreen focus colour, and store
        ' the pending action for the next Enter or double-click.
        If e.KeyChar = "I" Or e.KeyChar = "i" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Print Orc P" : mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "E" Or e.KeyChar = "e" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Delete" : mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "N" Or e.KeyChar = "n" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Notes" : mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "F" Or e.KeyChar = "f" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "FollowUp" : mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "P" Or e.KeyChar = "p" Then
            Me.SubMenu2.Show(Me, New Point(550, 300)) : Exit Sub
        End If
        If e.KeyChar = "T" Or e.KeyChar = "t" Then
            Dim FormX = New PCFK70_Totais
            FormX.ShowDialog() : Exit Sub
        End If
        If e.KeyChar = "S" Or e.KeyChar = "s" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Account" : mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "R" Or e.KeyChar = "r" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Recalc" : mGridActive = True
            Exit Sub
        End If
        ' Asc gives 13 for Enter. When the grid is not armed, Enter does nothing here.
        If mControl = 13 Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Disarms the grid on a right-button release, but only while it is armed. Assigning False to
    ''' FocusRect and HighLight converts to 0, the same values Escape uses.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False : Me.Grid1.FocusRect = False : Me.Grid1.HighLight = False : Me.Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub
    ''' <summary>
    ''' Pg Up, Pg Dn, FollowUp, Totais and Print are handled locally, and each exits before the
    ''' shared handler is reached. Every other key goes to xToolBar1Click.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Call Page_Up() : Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Call Page_Down() : Exit Sub
        End If
        If e.Tool.Key = "FollowUp" Then
            Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen : mGridActive = True
            mFunction = "FollowUp" : Exit Sub
        End If
        If e.Tool.Key = "Totais" Then

            Dim FormX = New PCFK70_Totais
            FormX.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "Print" Then
            ' The trimmed mContrib is compared with one fixed value. A match arms the grid with
            ' "Print Orc 3", and any other value arms it with "Print Orc 2".
            If Trim(mContrib) = "502884347" Then
                Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen : mGridActive = True
                JalvoTro.mFunction = "Print Orc 3" : Exit Sub
            Else
                Me.Grid1.HighLight = 2 : Me.Grid1.FocusRect = 3 : Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen : mGridActive = True
                JalvoTro.mFunction = "Print Orc 2" : Exit Sub
            End If
        End If
        ' xToolBar1Click receives the toolbar, the clicked key, the ContextK80 menu and this form.
        xToolBar1Click(Toolbar1, e.Tool.Key, ContextK80, Me)

        ' "Orç Rápido" is first passed to xToolBar1Click like the other keys, and then the list is
        ' reloaded with Show_Data.
        If e.Tool.Key = "Orç Rápido" Then
            Show_Data()
        End If
    End Sub

End Class
