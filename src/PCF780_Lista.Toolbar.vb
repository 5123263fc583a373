' Routes this form's menu, toolbar and grid input to the rest of the program. Main-menu clicks are
' matched by tool key and either open a modal dialog or show a message. Grid keypresses pick an
' action name in mFunction and arm the grid through mGridActive. Enter, or a double-click, then
' hands that choice to xDecideWhatToDo, while Escape or a right-button release disarms it. The
' second toolbar pages the list itself and passes every other button to xToolBar1Click.
Imports CrystalDecisions.CrystalReports

Partial Public Class PCF780_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the action by exact string equality on e.Tool.Key, so a key must match in spelling and
    ''' case. ShowDialog blocks until the opened dialog closes, so this form does nothing further
    ''' until then. A key that no branch names reaches the final Else.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu07.ToolClick

        ' Each If in this first group leaves the method once it has handled its key, so the ElseIf
        ' chain further down only sees keys that none of these matched.
        If e.Tool.Key = "miUtilCalc" Then
            Dim z As New PCFCAL
            z.ShowDialog()
            Return
        End If

        If e.Tool.Key = "miUtilAgenda" Then
            MsgBox(xLang("List of Endereços", "Address List", "List of Enderecos", "???"))
            Exit Sub
        End If

        If e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is compared as the string "0". Any other value, including an empty
            ' string, lets the e-mail dialog open.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
                Return
            End If
            Dim z As New PCFEML
            z.ShowDialog()
            Return
        End If

        If e.Tool.Key = "miUtilCalend" Then
            Dim z As New PCFCLD
            z.ShowDialog()
            Return
        End If

        If e.Tool.Key = "miUtilProfile" Then
            Dim z As New PCFOPE_Profile
            z.ShowDialog()
            Return
        End If

        If e.Tool.Key = "miUtilConfig" Then
            Dim z As New PCFCNF
            z.ShowDialog()
            ' mSeq and mPointer are reset after the configuration dialog closes and before
            ' Show_Data redraws the list. This makes the refresh start from those fixed values
            ' rather than from the position held before the dialog opened.
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub
        End If

        If e.Tool.Key = "miDataDict" Then
            Dim z As New PCFDCT_Dicionario_de_Dados
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miInternetSpeed" Then
            Dim z As New PCFSYS_InternetSpeed
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miReportGen1" Then
            Dim z As New PCFUTL_Report_Gen1
            z.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miSMS" Then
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
            ' HelpNavigator.Index opens mHelpFile on its index page rather than its contents.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
        ElseIf e.Tool.Key = "miWebPage" Then
            Process.Start("IExplore.exe", "www.jalvotro.example")
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub
        ElseIf e.Tool.Key = "miHelpVersion" Then
            ' Unlike the neighbouring branches this one has no Exit Sub, but control falls
            ' straight to the end of the method, so the effect is the same.
            Dim z As New PCFVER
            z.ShowDialog()

        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim z As New PCFCLI_New
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim z As New PCFFOR_Novo
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim z As New PCFPRO_Novo
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim z As New PCFCLI
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim z As New PCFFOR
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim z As New PCFPRO_Lista
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim z As New PCFTAB_Familias
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim z As New PCFTAB_Salesmen
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim z As New PCFTAB_Armazens
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            Dim z As New PCFTAB_Descontos
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim z As New PCFTAB_Metodos_Pag
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim z As New PCFTAB_Regions
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim z As New PCFTAB_Tipos_Cli
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim z As New PCFTAB_Bancos
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim z As New PCFTAB_Currencies_Table
            z.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")

        ElseIf e.Tool.Key = "miMapa1" Then
            MsgBox("Antiguidade de Saldos ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miMapa2" Then
            MsgBox("List of Contas a Pagar ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miMapa3" Then
            MsgBox("List of Pagamentos ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miCCForn" Then
            MsgBox("Conta Corrente de Supplier ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miCCLetras" Then
            MsgBox("Conta Corrente de Letras a Pagar ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miCCDiv" Then
            MsgBox("Conta Corrente de Diversos ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miBalForn" Then
            MsgBox("Balancete de Suppliers ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miBalLetras" Then
            MsgBox("Balancete Letras de Supplier ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miBalDiv" Then
            MsgBox("Balancet de Letras ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        ElseIf e.Tool.Key = "miAtrazos" Then
            MsgBox("List of Atrazos ainda não está disponível", MsgBoxStyle.Critical)
            Exit Sub

        Else
            ' This is the catch-all for a key with no branch, for example a menu item added to the
            ' menu but not handled here. It shows the key followed by the xLang text for the
            ' current language.
            MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

        End If

    End Sub

    ''' <summary>
    ''' A double-click calls xDecideWhatToDo whether or not the grid is armed. The Enter key checks
    ''' mGridActive first.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        ' Character 27 is Escape. It clears mGridActive and removes the focus rectangle and
        ' highlight, giving the inactive yellow focus colour. mFunction keeps its last value, so a
        ' later arming key simply overwrites it.
        Select Case Asc(e.KeyChar)
            Case Is = 27
                mGridActive = False
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
                Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
                Exit Sub

        End Select

        ' The "/" key opens Context780 at the fixed form-relative point 550,300, not at the mouse
        ' or the current cell.
        If e.KeyChar = "/" Then
            Context780.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        ' V, M, E and C each follow the same pattern. They store a mode name in mFunction, turn on
        ' the green focus highlight and arm the grid. Pressing a second letter only replaces the
        ' mode. Note that E stores "Delete".
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
            Exit Sub
        End If

        ' P opens SubMenu2 at the same fixed point and leaves mFunction and mGridActive untouched.
        If e.KeyChar = "P" Or e.KeyChar = "p" Then
            SubMenu2.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        If e.KeyChar = "C" Or e.KeyChar = "c" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "CCorr"
            mGridActive = True
            Exit Sub
        End If

        ' Character 13 is Enter, and it is ignored unless a mode key armed the grid first. For
        ' example, pressing M and then Enter runs xDecideWhatToDo with mFunction set to "Modify".
        If Asc(e.KeyChar) = 13 Then
            If mGridActive Then xDecideWhatToDo()
        End If

    End Sub

    ''' <summary>
    ''' Releasing the right button disarms the grid the same way Escape does, but only while it is
    ''' armed. Any other button, or an unarmed grid, leaves the state as it is.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If mGridActive And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' "Pg Up" and "Pg Dn" are handled here by Page_Up and Page_Down. Every other key goes to
    ''' xToolBar1Click along with the toolbar, Context780 and this form, so new buttons must be
    ''' handled there.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        Else
            xToolBar1Click(Toolbar1, e.Tool.Key, Context780, Me)
        End If
    End Sub

End Class
