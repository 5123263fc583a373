' Routes the form's menu and toolbar clicks, and its grid's keyboard and mouse input, to dialogs,
' messages and listing actions. The main menu handler compares the clicked tool key against a
' fixed chain of keys. Most keys open a modal dialog, and some first set shared values such as
' mCallFrom, mSubFunction or mTabela. Grid input drives a selection mode: E, M or R stores an
' action name in mFunction and sets mGridActive, Esc or a right click leaves the mode, and Enter
' (only while the mode is on) or a double click (at any time) calls xDecideWhatToDo. The second
' toolbar handles paging itself and forwards every other key to xToolBar1Click.
Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch ends with Exit Sub, so the message at the bottom is reached only when no key
    ''' matched. Keys are compared as whole strings, so a tool's key must match exactly, including
    ''' the space in "miBaseTabCredit Reasons".
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0F.ToolClick

        ' ShowDialog is modal, so the handler waits here until the dialog closes, and any code
        ' after it in a branch runs only once the user is done with that form.
        If e.Tool.Key = "miUtilCalc" Then
            Dim PCF03_Calculator As New PCFCAL
            PCF03_Calculator.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is held as a string, and only the exact value "0" stops the e-mail
            ' dialog from opening.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", vbCritical)
                Exit Sub
            End If
            Dim PCF04_Email As New PCFEML
            PCF04_Email.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim PCF05_Calendar As New PCFCLD
            PCF05_Calendar.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim PCFF06_Profile As New PCFOPE_Profile
            PCFF06_Profile.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim PCFF02_Config As New PCFCNF
            PCFF02_Config.ShowDialog()
            ' These lines run only after the configuration dialog has closed. mSeq is reset to 1
            ' and mPointer to 0 before Show_Data runs, so the listing is redrawn from those
            ' starting values rather than from its state before the dialog opened.
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub
        ElseIf e.Tool.Key = "miDataDict" Then
            Dim PCFF01_Data_Dict As New PCFDCT_Dicionario_de_Dados
            PCFF01_Data_Dict.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim PCFF03_InternetSpeed As New PCFSYS_InternetSpeed
            PCFF03_InternetSpeed.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim PCFF04_Report_Gen1 As New PCFUTL_Report_Gen1
            PCFF04_Report_Gen1.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miEncBob" Then
            Dim PCF10_Enc_Bobines As New PCFF81_Enc_Bobines
            PCF10_Enc_Bobines.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miEncPec" Then
            MsgBox("List of Encomenda Pending Not Implemented Yet")
            Exit Sub
        ElseIf e.Tool.Key = "miEncOutros" Then
            MsgBox("List of Encomenda Pending Outros a não está implementado")
            Exit Sub

        ElseIf e.Tool.Key = "miUtilLangPort" Then
            mLang = "e"
            Me.Refresh()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        ElseIf e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        ElseIf e.Tool.Key = "miHelpManual" Then
            ' Opens the help file named in mHelpFile at its index, with this form as the parent.
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        ElseIf e.Tool.Key = "miWebPage" Then
            System.Diagnostics.Process.Start("IExplore.exe", "www.softhouse.example")
            Exit Sub
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")
            Exit Sub
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim PCFF02_Version As New PCFVER
            PCFF02_Version.ShowDialog()
            Exit Sub

        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim PCFF11_Cliente As New PCFCLI_New
            PCFF11_Cliente.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim PCFF12_Fornecedor As New PCFFOR_Novo
            PCFF12_Fornecedor.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim PCFF13_Produto As New PCFPRO_Novo
            PCFF13_Produto.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miPrtDocs" Then
            MsgBox("Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPrtItems" Then
            MsgBox("Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPrtSales1" Then
            MsgBox("Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPrtSales2" Then
            MsgBox("Not Implemented Yet", vbCritical)
            Exit Sub


        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim PCFF31_Cliente As New PCFCLI
            PCFF31_Cliente.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim PCFF32_Fornecedor As New PCFFOR
            PCFF32_Fornecedor.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim PCFF33 As New PCFPRO_Lista
            PCFF33.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim PCFF51_Familias As New PCFTAB_Familias
            PCFF51_Familias.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim PCFF52_Vendedores As New PCFTAB_Salesmen
            PCFF52_Vendedores.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim PCFF53_Armazens As New PCFTAB_Armazens
            PCFF53_Armazens.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set to "X" before the discount form is created. This branch leaves
            ' mSubFunction untouched, so it keeps whatever value an earlier client or supplier
            ' discount click stored.
            mCallFrom = "X"
            Dim PCFF54_Descontos As New PCFTAB_Descontos
            PCFF54_Descontos.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim PCFF54_Metodos_Pag As New PCFTAB_Metodos_Pag
            PCFF54_Metodos_Pag.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseDesctCli" Then
            mCallFrom = "X"
            ' The client and supplier discount entries open the same PCFTAB_Descontos form and
            ' differ only in mSubFunction: "C" here and "F" in the next branch.
            mSubFunction = "C"
            Dim PCFF54_Descontos As New PCFTAB_Descontos
            PCFF54_Descontos.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim PCFF54_Descontos As New PCFTAB_Descontos
            PCFF54_Descontos.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim PCFF55_Regiões As New PCFTAB_Regions
            PCFF55_Regiões.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim PCFF55_TiposCli As New PCFTAB_Tipos_Cli
            PCFF55_TiposCli.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim PCFF61_Bancos As New PCFTAB_Bancos
            PCFF61_Bancos.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim PCFF56_Moedas As New PCFTAB_Currencies_Table
            PCFF56_Moedas.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim PCFF57_Depart As New PCFTAB_Departments
            PCFF57_Depart.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim PCFF58_Referencias As New PCFTAB_Referencias
            PCFF58_Referencias.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' These three table entries open the same PCFTAB_Tabelas dialog and differ only in the
            ' one-letter code stored in mTabela beforehand: "G", "M" or "X".
            mTabela = "G"
            Dim PCFF59_Tabelas As New PCFTAB_Tabelas
            PCFF59_Tabelas.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabCredit Reasons" Then
            mTabela = "M"
            Dim PCFF59_Tabelas As New PCFTAB_Tabelas
            PCFF59_Tabelas.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim PCFF59_Tabelas As New PCFTAB_Tabelas
            PCFF59_Tabelas.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miCapacities" Then
            Dim PCFF71_Capacities As New PCFTAB_Capacities
            PCFF71_Capacities.ShowDialog()
            Exit Sub
        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me")
            Exit Sub
        ElseIf e.Tool.Key = "miPendEnc" Then
            MsgBox("Print Pending Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPendItens" Then
            MsgBox("Print Itens de Pending Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miClosedEnc" Then
            MsgBox("Print Orders Completed Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miClosedItens" Then
            MsgBox("Print Itens de Orders Completed Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miAllEnc" Then
            MsgBox("Print All Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miAllItens" Then
            MsgBox("Print Itens de All Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPrazos" Then
            MsgBox("Print Mapa de Gestão de Prazos Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miCompras" Then
            MsgBox("Print Mapa de Sugestão de Compras Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miAtrazoEnc" Then
            MsgBox("Print Delayed Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miAtrazoItens" Then
            MsgBox("Print Itens de Delayed Orders Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miExcesso" Then
            MsgBox("Print Mapa de Entregas em Excesso Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miPrevistas" Then
            MsgBox("Print Mapa de Entregas Previstas Not Implemented Yet", vbCritical)
            Exit Sub
        ElseIf e.Tool.Key = "miControlo" Then
            Dim PCFC As New PCFF79_Controlo_de_Encomendas
            PCFC.ShowDialog()
            Exit Sub
        End If
        ' An unlisted key such as "miFoo" produces a message starting with "miFoo", followed by
        ' whichever of the four " not defined" variants xLang returns.
        MsgBox(e.Tool.Key & xLang(" não definida", " not defined", "no esta definida", "???"))

    End Sub
    ''' <summary>
    ''' A double click calls xDecideWhatToDo whether or not the selection mode is on, unlike Enter,
    ''' which also needs mGridActive.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' The character is converted to its code so that Esc (27) and Enter (13) can be tested by
        ' number. Letter keys are matched in both cases by comparing the character itself.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Esc leaves selection mode and returns the grid to its idle look. Setting FocusRect and
        ' HighLight to 0 switches off the Solid rectangle and the Always highlight, and the focus
        ' colour goes back to LightGoldenrodYellow.
        If KeyAscii = 27 Then
            'ESC
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            'Already Processed Here
            Exit Sub
        ElseIf e.KeyChar = "/" Then
            '/
            ContextF80.Show(Me, New Point(550, 300))
            '-----------------------------------------
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            '---------------------------------------
            Dim PCF11_New As New PCFF11_Nova_Encomenda
            ' A or a opens the new-order dialog directly, without entering selection mode.
            PCF11_New.ShowDialog()
            Exit Sub
            '-----------------------------------------
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            '---------------------------------------
            SubMenu1.Show(Me, New Point(550, 300))
            ' V and P open SubMenu1 and SubMenu2 at the same fixed point (550, 300), relative to
            ' this form, that the "/" key uses for ContextF80.
            Exit Sub
            '-----------------------------------------
        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            '---------------------------------------
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            ' E, M and R all switch on the same highlighted look and set mGridActive. Only the
            ' text stored in mFunction ("Delete", "Change Supplier" or "Recalc") differs between
            ' them, and that text stays set until another of these keys replaces it.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Delete"
            mGridActive = True
            Exit Sub
            '-----------------------------------------
        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            '---------------------------------------
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Change Supplier"
            mGridActive = True
            Exit Sub
            '-----------------------------------------
        ElseIf e.KeyChar = "R" Or e.KeyChar = "r" Then
            '---------------------------------------
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Recalc"
            mGridActive = True
            Exit Sub
            '-----------------------------------------
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            '---------------------------------------
            SubMenu2.Show(Me, New Point(550, 300))
            Exit Sub
            '-----------------------------------------
        End If

        ' This test is reached by Enter and by any key not matched above, including "/", whose
        ' branch does not exit. Enter acts like a double click only while mGridActive is True;
        ' outside selection mode it does nothing here. For example, pressing M, moving to a row
        ' and pressing Enter runs xDecideWhatToDo with mFunction = "Change Supplier".
        If (KeyAscii) = 13 Then
            'Carriage Return means DOUBLE CLICK uf GridMode
            If mGridActive = True Then xDecideWhatToDo()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Releasing the right button ends selection mode with the same resets as Esc. Any other
    ''' button, or a right click outside the mode, changes nothing.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If mGridActive = True And e.Button = MouseButtons.Right Then
            'cancel _GridActive_Mode_
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        ' The page keys are handled locally by Page_Up and Page_Down. Every other key on this
        ' toolbar is passed to xToolBar1Click together with the toolbar, the ContextF80 menu and
        ' this form.
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        Else
            xToolBar1Click(Toolbar1, e.Tool.Key, ContextF80, Me)
        End If
    End Sub
End Class
