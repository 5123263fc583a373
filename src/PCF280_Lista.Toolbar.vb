' Routes clicks on the main menu and toolbar, and keystrokes in the grid, to other forms or to a
' grid action mode. MainMenu02's handler compares the clicked tool key against fixed strings and
' stops at the first match, mostly opening a form modally. A key that matches nothing ends in a
' message naming it. Grid keys set the shared mFunction and mGridActive along with the grid's
' highlight style, and later keys or double-clicks pass through xDecideWhatToDo. Esc, or a right
' click, clears that mode. Toolbar1 handles paging and totals itself and passes every other key to
' xToolBar1Click.
Option Explicit On
Imports C1.Win.C1FlexGrid

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars

Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every matching branch ends with Exit Sub, so the order of these If blocks decides which
    ''' branch runs when the same key is tested twice.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, _
                ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu02.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim FormCalc As New PCFCAL
            FormCalc.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilAgenda" Then
            MsgBox(xLang("List of Endereços", "Address List", _
                                "List of Enderecos", "???"))
            Exit Sub
        End If
        If e.Tool.Key = "miUtilEmail" Then
            ' Only the string "0" in mOutlookInstalled blocks the email form with a critical
            ' message; any other value lets it open.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim FormEmail As New PCFEML
            FormEmail.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilCalend" Then
            Dim FormCalend As New PCFCLD
            FormCalend.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilProfile" Then
            Dim Formx As New PCFOPE_Profile()
            Formx.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilConfig" Then
            Dim FormConfig As New PCFCNF
            FormConfig.ShowDialog()
            ' mSeq and mPointer are set to 1 and 0 before Show_Data runs, so the redraw after the
            ' configuration dialog starts from those values rather than from the ones left by
            ' earlier paging.
            mSeq = 1
            mPointer = 0
            Me.Show_Data()
            Exit Sub
        End If
        If e.Tool.Key = "miDataDict" Then
            Dim Formx As New PCFDCT_Dicionario_de_Dados
            Formx.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miInternetSpeed" Then
            Dim Formx As New PCFSYS_InternetSpeed
            Formx.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miReportGen1" Then
            Dim Formx As New PCFUTL_Report_Gen1
            Formx.ShowDialog()
            Exit Sub
        End If
        ' These four keys return at once, so they neither open a form nor reach the not-defined
        ' message at the end.
        If e.Tool.Key = "miSMS" Then
            Exit Sub
        End If
        If e.Tool.Key = "miUtilBonus" Then
            Exit Sub
        End If
        If e.Tool.Key = "miUtilInventario" Then
            Exit Sub
        End If
        If e.Tool.Key = "miUtilMelhores" Then
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangPort" Then
            ' Of the four language items, only this one changes mLang; the other three show a
            ' notice and refresh the form.
            mLang = "e"
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reserved for future use", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        ' Manual de Instruções / Manual 
        If e.Tool.Key = "miHelpManual" Then
            ' Opens the help file named by mHelpFile on its index tab.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If
        If e.Tool.Key = "miWebPage" Then
            ' Starts Internet Explorer as a separate process with the web address as its argument;
            ' this handler does not wait for it.
            Process.Start("IExplore.exe", "www.vendor.example")
            Exit Sub
        End If
        If e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If e.Tool.Key = "miHelpVersion" Then
            Dim FormHelp As New PCFVER
            FormHelp.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilProfile" Then
            Dim FormGPR As New PCFOPE_Profile
            FormGPR.ShowDialog()
            Exit Sub
        End If

        ' Formularios ADD New Records para 2 tabelas de base
        If e.Tool.Key = "miAddNewCli" Then
            Dim FormNew As New PCFCLI_New
            FormNew.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miAddNewForn" Then
            Dim FormNew As New PCFFOR_Novo
            FormNew.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miAddNewProd" Then
            Dim FormNew As New PCFPRO_Novo
            FormNew.ShowDialog()
            Exit Sub
        End If
        ' Bases de Menu 1
        If e.Tool.Key = "miBaseCli" Then
            Dim FormBase As New PCFCLI
            FormBase.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseSupp" Then
            Dim FormBase As New PCFFOR
            FormBase.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseProd" Then
            Dim FormBase As New PCFPRO_Lista
            FormBase.ShowDialog()
            Exit Sub
        End If
        ' Bases de Menu 2
        If e.Tool.Key = "miBaseTabFam" Then
            Dim FormTab As New PCFTAB_Familias
            FormTab.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabVend" Then
            Dim FormTab As New PCFTAB_Salesmen
            FormTab.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabWareh" Then
            Dim FormTab As New PCFTAB_Armazens
            FormTab.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabDesc" Then
            Dim FormTab As New PCFTAB_Descontos
            FormTab.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMet" Then
            Dim Formx As New PCFTAB_Metodos_Pag
            Formx.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabReg" Then
            Dim FormTab As New PCFTAB_Regions
            FormTab.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabTipos" Then
            Dim FormBase As New PCFTAB_Tipos_Cli
            FormBase.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabBan" Then
            Dim FormBase As New PCFTAB_Bancos
            FormBase.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMoe" Then
            Dim FormBase As New PCFTAB_Currencies_Table
            FormBase.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBarras" Then
            Dim FormBase As New PCFTAB_Codigos_de_Barra
            ' This form is opened with Show rather than ShowDialog, so it stays open while this
            ' form remains usable.
            FormBase.Show()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If e.Tool.Key = "miPrtDocs" Then
            ' mRepName is assigned before the report form is created, so code that runs while that
            ' form is open sees this title.
            mRepName = "List of Documents"
            Dim FormBase As New PCFMAP_250_Documents_Supplier
            FormBase.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miPrtCompras1" Then
            ' When opRent is "N", the report is refused with a critical message and mRepName keeps
            ' its previous value.
            If opRent = "N" Then
                mMsg = "O seu nível de autorização não lhe permite imprimir este mapa"
                MsgBox(mMsg, MsgBoxStyle.Critical)
                Exit Sub
            End If
            mRepName = "List of Itens de Documents"
            Dim FormBase As New PCFMAP_290_Compras_Produtos
            FormBase.ShowDialog()
            Exit Sub
        End If
        ' Reached only when no branch above matched; the text is the raw tool key followed by
        ' whatever xLang returns.
        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", _
                                "no esta definida", "???"))

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, _
                 ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click always goes to xDecideWhatToDo, whatever mGridActive holds.
        xDecideWhatToDo()
    End Sub


    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' Command letters are tested before mGridActive, so a letter always acts as a command in
        ' either case, even in action mode. Esc (character code 27) turns action mode off and
        ' restores the plain focus colour.
        If Asc(e.KeyChar) = 27 Then ' Esc
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' The popup menus appear at the fixed form point (550, 300), not at the cursor or the
            ' current cell.
            Context280.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            SubMenu3.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            SubMenu1.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Doc"
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            ' Opens the totals form without redrawing the list afterwards, unlike the Totais
            ' toolbar button.
            Dim FormTot As New PCF281_Total_Compras
            FormTot.ShowDialog()
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            ' R is the only key that both sets mFunction and turns action mode on. For example,
            ' pressing R and then Enter sets mFunction to "Recalc" and mGridActive to True, and
            ' then Enter, which is not a command key, goes to xDecideWhatToDo.
            mFunction = "Recalc"
            mGridActive = True
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            SubMenu2.Show(Me, New Point(550, 300))
        ElseIf mGridActive Then
            ' Any other key is ignored unless action mode is on.
            xDecideWhatToDo()
        End If
    End Sub


    Private Sub Grid1_MouseUp(ByVal sender As Object, _
                 ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A right click resets the grid the same way Esc does, but only while action mode is on;
        ' otherwise it changes nothing.
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        ' Only three keys are handled here, and each one returns before the shared call at the
        ' end.
        If e.Tool.Key = "Pg Up" Then
            Me.Page_Up()
            Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Me.Page_Down()
            Exit Sub
        End If
        If e.Tool.Key = "Totais" Then
            Dim FormCalc As New PCF281_Total_Compras
            FormCalc.ShowDialog()
            ' The list is redrawn once the totals dialog closes.
            Me.Show_Data()
            Exit Sub
        End If

        ' Every other key is passed to xToolBar1Click together with the toolbar, the Context280
        ' menu and this form.
        xToolBar1Click(Me.Toolbar1, e.Tool.Key, Context280, Me)

    End Sub

End Class
