' Runs the list form's main menu, toolbar and grid keys. Most menu keys just open a modal dialog,
' and some first set shared JalvoTro fields that the new form is shown with. The toolbar's Receipt
' and C/Corr buttons do not act at once: they store an action code in JalvoTro.mFunction, set
' JalvoTro.mGridActive and give the grid a highlighted look. A later double-click or Enter calls
' xDecideWhatToDo, which reads the selected row's record, copies its client code and number into
' JalvoTro, runs the stored action and reloads the list with Show_Data. Escape, a right-button
' release or a completed run clears the flag and restores the plain grid look, so the order is
' always arm first, then pick a row.
Imports Apollo.ApolloAPI

Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch compares e.Tool.Key exactly and opens its form with ShowDialog, which blocks.
    ''' Any step after ShowDialog, as in the configuration branch, runs only after the dialog is
    ''' closed.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu05.ToolClick

        If e.Tool.Key = "miUtilCalc" Then
            Dim PCFCalc As New PCFCAL
            PCFCalc.ShowDialog()
        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim PCFMsg As New PCFSYS_Nova_Mensagem
            PCFMsg.ShowDialog()
        ElseIf e.Tool.Key = "miUtilEmail" Then

            ' When the shared flag is "0", the user gets a message and the handler returns without
            ' creating the e-mail form. Any other value opens it.
            If JalvoTro.mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to have been installed on your PC", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim PCFMail As New PCFEML
            PCFMail.ShowDialog()
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim PCFCld As New PCFCLD
            PCFCld.ShowDialog()
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim PCFProf As New PCFOPE_Profile
            PCFProf.ShowDialog()
        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim PCFCfg As New PCFCNF
            PCFCfg.ShowDialog()
            ' Runs after the configuration dialog closes. The shared sequence and pointer are
            ' reset before Show_Data rebuilds the list, so the reload does not start from the
            ' values held before the dialog.
            JalvoTro.mSeq = 1
            JalvoTro.mPointer = 0
            Show_Data()
        ElseIf e.Tool.Key = "miDataDict" Then
            Dim PCFData As New PCFDCT_Dicionario_de_Dados
            PCFData.ShowDialog()
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim PCFNet As New PCFSYS_InternetSpeed
            PCFNet.ShowDialog()
        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim PCFRep As New PCFUTL_Report_Gen1
            PCFRep.ShowDialog()

        ElseIf e.Tool.Key = "miSMS" Then

        ElseIf e.Tool.Key = "miUtilBonus" Then

            Dim PCFCal As New PCFUTL_Bonus
            PCFCal.ShowDialog()

        ElseIf e.Tool.Key = "miUtilMelhores" Then

            Dim PCFCli As New PCFGRA_160_Melhores_Clients
            PCFCli.ShowDialog()

        ElseIf e.Tool.Key = "miUtilLangPort" Then
            JalvoTro.mLang = "e"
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
            Help.ShowHelp(Me, JalvoTro.mHelpFile, HelpNavigator.Index)
        ElseIf e.Tool.Key = "miWebPage" Then
            System.Diagnostics.Process.Start("IExplore.exe", "www.software-vendor.example")

        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me")

        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim mVer As New PCFVER
            mVer.ShowDialog()

        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim PCFPrf As New PCFOPE_Profile
            PCFPrf.ShowDialog()

        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim PCFCli As New PCFCLI_New
            PCFCli.ShowDialog()

        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim PCFFor As New PCFFOR_Novo
            PCFFor.ShowDialog()

        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim PCFProd As New PCFPRO_Novo
            PCFProd.ShowDialog()

        ElseIf e.Tool.Key = "miContasReceber" Then
            Dim PCFRec As New PCF570_Saldos_a_Receber
            PCFRec.ShowDialog()

        ElseIf e.Tool.Key = "miExtrato" Then

            ' The three statement keys open the same form and differ only in this mode string. It
            ' is set before the form is created, so the form sees the mode that matches the key.
            JalvoTro.mSubFunction = "Extrato"
            Dim PCFExt As New PCF574_Print_CC_Clientes
            PCFExt.ShowDialog()

        ElseIf e.Tool.Key = "miContaCorrente" Then

            JalvoTro.mSubFunction = "Corrente"
            Dim PCFExt As New PCF574_Print_CC_Clientes
            PCFExt.ShowDialog()

        ElseIf e.Tool.Key = "miSaldos" Then

            JalvoTro.mSubFunction = "Saldos"
            Dim PCFExt As New PCF574_Print_CC_Clientes
            PCFExt.ShowDialog()

        ElseIf e.Tool.Key = "miCobranças" Then
            Dim PCFCob As New PCF572_Lista_de_Cobranças
            PCFCob.ShowDialog()

        ElseIf e.Tool.Key = "miPrtRecibos" Then
            Dim PCFRec As New PCF573_Lista_de_Recibos
            PCFRec.ShowDialog()

        ElseIf e.Tool.Key = "miMapTotCob" Then
            Dim xPCFPrt As New PCF575_Print_Total_de_Cobranças
            xPCFPrt.ShowDialog()

        ElseIf e.Tool.Key = "miPrevisao" Then

            Dim xPCFPrev As New PCF576_Print_Previsão_de_Cobranças
            xPCFPrev.ShowDialog()

        ElseIf e.Tool.Key = "miFolha" Then

            Dim xPCFPre As New PCF577_Lista_de_Predatados
            xPCFPre.ShowDialog()



        ElseIf e.Tool.Key = "miBaseCli" Then

            Dim PCFCli As New PCFCLI
            PCFCli.ShowDialog()

        ElseIf e.Tool.Key = "miBaseSupp" Then

            Dim PCFFornecedores As New PCFFOR
            PCFFornecedores.ShowDialog()

        ElseIf e.Tool.Key = "miBaseProd" Then

            Dim PCFProd As New PCFPRO_Lista
            PCFProd.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabFam" Then

            Dim PCFFam As New PCFTAB_Familias
            PCFFam.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabVend" Then

            Dim PCFVen As New PCFTAB_Salesmen
            PCFVen.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabWareh" Then

            Dim PCFFornecedores As New PCFTAB_Armazens
            PCFFornecedores.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabDesc" Then

            ' Unlike the client and supplier discount branches below, this one leaves
            ' JalvoTro.mSubFunction untouched. The discount form therefore receives whatever value
            ' was last assigned elsewhere.
            JalvoTro.mCallFrom = "X"
            Dim mPCFTDesc As New PCFTAB_Descontos
            mPCFTDesc.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabMet" Then

            Dim PCFTMet As New PCFTAB_Metodos_Pag
            PCFTMet.ShowDialog()

        ElseIf e.Tool.Key = "miBaseDesctCli" Then

            JalvoTro.mCallFrom = "X"
            ' "C" here and "F" in the next branch are what distinguish the client and supplier
            ' discount screens, since both open the same discount form.
            JalvoTro.mSubFunction = "C"
            Dim PCFTCli As New PCFTAB_Descontos
            PCFTCli.ShowDialog()

        ElseIf e.Tool.Key = "miBaseDesctForn" Then

            JalvoTro.mCallFrom = "X"
            JalvoTro.mSubFunction = "F"
            Dim PCFTCli As New PCFTAB_Descontos
            PCFTCli.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim PCFTReg As New PCFTAB_Regions
            PCFTReg.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim PCFTTpCli As New PCFTAB_Tipos_Cli
            PCFTTpCli.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim PCFTb As New PCFTAB_Bancos
            PCFTb.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim PCFTMoeda As New PCFTAB_Currencies_Table
            PCFTMoeda.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim PCFTab As New PCFTAB_Departments
            PCFTab.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim PCFTRef As New PCFTAB_Referencias
            PCFTRef.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' The three generic-table keys share one form. The letter in JalvoTro.mTabela ("G",
            ' "M" or "X") is the only thing that tells it which table to show, so it must be set
            ' before the form is created.
            JalvoTro.mTabela = "G"
            Dim xPCFTTab As New PCFTAB_Tabelas
            xPCFTTab.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabCredit Reasons" Then
            JalvoTro.mTabela = "M"
            Dim xPCFTTab As New PCFTAB_Tabelas
            xPCFTTab.ShowDialog()

        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            JalvoTro.mTabela = "X"
            Dim xPCFTTab As New PCFTAB_Tabelas
            xPCFTTab.ShowDialog()

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")

        ElseIf e.Tool.Key = "Letras" Then
            ' Arms the grid for the bills account of the selected row's client.
            JalvoTro.mFunction = "CLet"
            JalvoTro.mGridActive = True

        Else
            ' A key with no branch is reported with its text instead of being ignored silently.
            MsgBox("Error:" & e.Tool.Key & " not defined")
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub


    Private Sub Grid1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        ' Asc returns the character code. 27 is Escape and 13 is Enter, and both are tested below.
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Escape disarms the grid and restores the idle look, the same one xDecideWhatToDo leaves.
        ' The early exit keeps this keystroke away from the Enter test.
        If KeyAscii = 27 Then
            JalvoTro.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then
            ' "/" opens the context menu at a fixed point on the form (550, 300), whatever the
            ' current cell is.
            Context580X.Show(Me, New Point(550, 300))
        End If


        If KeyAscii = 13 Then
            ' Enter acts only while an action is armed. Otherwise it falls through and does
            ' nothing.
            If JalvoTro.mGridActive Then
                xDecideWhatToDo()
            End If
        End If
    End Sub

    Private Sub Grid1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' Releasing the right button disarms the grid only when it is armed. In that case it
        ' restores the same idle style as Escape.
        If JalvoTro.mGridActive And e.Button = Windows.Forms.MouseButtons.Right Then
            JalvoTro.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub Toolbar1_ToolClick(sender As System.Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
        ElseIf e.Tool.Key = "Pg Dn" Then
            Page_Down()
        ElseIf e.Tool.Key = "Receipt" Then
            ' Arming gives the grid a heavy focus rectangle and a green focus colour, so the user
            ' can see that the next row choice will run "PrintRec".
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "PrintRec"
            JalvoTro.mGridActive = True
        ElseIf e.Tool.Key = "C/Corr" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            ' Same arming as Receipt, but the stored action is "CCorr". xDecideWhatToDo will open
            ' the client current account for the chosen row.
            JalvoTro.mFunction = "CCorr"
            JalvoTro.mGridActive = True
        Else
            Dim mDummy As Object
            ' Keys not handled here are passed on to xToolBar1Click, together with the toolbar and
            ' this form.
            xToolBar1Click(Toolbar1, e.Tool.Key, mDummy, Me)
        End If
    End Sub

    ''' <summary>
    ''' Runs the action chosen on the toolbar (held in JalvoTro.mFunction) against the selected grid
    ''' row. It does nothing unless the grid was armed first.
    ''' </summary>
    Private Function xDecideWhatToDo()

        ' It stays empty unless an action path runs. Only the dialog branches set it True, and
        ' that is what triggers the reload at the end.
        Dim mMustRefresh

        ' Rows below Rows.Fixed are headers. With one fixed row, Row = 0 is the header and nothing
        ' happens; Row = 1 is the first data row.
        If JalvoTro.mGridActive And Grid1.Row >= Grid1.Rows.Fixed Then
            ' The last column of each row holds the record position that sx_Go moves to below.
            JalvoTro.mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            JalvoTro.mGridActive = False
            mMustRefresh = False

            XUse(fPCFREC, "SHARE")

            ' Bof and Eof both true means the opened file has no records. The file is closed
            ' before the message so it is not left open.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox("Empty file", MsgBoxStyle.Exclamation)
            Else
                sx_Go(JalvoTro.mPointer1)
                ' The client code and receipt number reach the next screens only through these
                ' JalvoTro fields.
                JalvoTro.mCliCode = sx_GetString("R_CLIENT")
                JalvoTro.mNumber = Trim(sx_GetString("R_RECNUM"))
                ' The file is closed before any dialog opens, so the following screens get only
                ' the copied JalvoTro values.
                sx_Close()

                If JalvoTro.mFunction = "PrintRec" Then

                    ' Printing only reveals the panel. No dialog is shown and mMustRefresh stays
                    ' False, so the list is not reloaded.
                    NicePanel1.Visible = True

                ElseIf JalvoTro.mFunction = "Modify" Then
                    Dim PCFMdc1 As New PCF581_Modify
                    PCFMdc1.ShowDialog()
                    mMustRefresh = True
                ElseIf JalvoTro.mFunction = "Delete" Then
                    Dim PCFPY1 As New PCF583_Delete_Received_Payment
                    PCFPY1.ShowDialog()
                    mMustRefresh = True
                ElseIf mFunction = "View" Then
                    Dim PCFPay As New PCF592_View_Item_Recebido
                    PCFPay.ShowDialog()
                    mMustRefresh = True
                ElseIf JalvoTro.mFunction = "CCorr" Then
                    XUse(fPCFCLI, "SHARE")
                    sx_SetOrder(sx_TagArea("PCFCLI1"))
                    ' The client file is searched by client code through the PCFCLI1 order. Eof =
                    ' 0 means a record was found, and its number goes into JalvoTro.mPointerP2 for
                    ' the account screen. When nothing is found, the file is closed and the
                    ' function returns with no dialog and no reload.
                    sx_Seek(JalvoTro.mCliCode)
                    If sx_Eof() = 0 Then
                        JalvoTro.mPointerP2 = sx_RecNo()
                        sx_Close()
                    Else
                        sx_Close()
                        Exit Function
                    End If

                    Dim PCFCCT1 As New PCFCLI_Current_Account
                    PCFCCT1.ShowDialog()

                    mMustRefresh = True
                ElseIf JalvoTro.mFunction = "CLet" Then
                    ' Same client lookup as "CCorr", but a found client opens the bills account
                    ' screen instead.
                    XUse(fPCFCLI, "SHARE")
                    sx_SetOrder(sx_TagArea("PCFCLI1"))
                    sx_Seek(JalvoTro.mCliCode)
                    If sx_Eof() = 0 Then
                        JalvoTro.mPointerP2 = sx_RecNo()
                        sx_Close()
                    Else
                        sx_Close()
                        Exit Function
                    End If

                    Dim PCFCLT1 As New PCF550_Conta_Letras
                    PCFCLT1.ShowDialog()

                    mMustRefresh = True
                Else
                    ' An action code with no branch is reported. The grid has already been
                    ' disarmed, so the user must arm it again.
                    MsgBox("Error: " & JalvoTro.mFunction & " not defined")
                End If
                ' The list is reloaded only after a dialog that may have changed the records,
                ' keeping the grid in step with the file.
                If mMustRefresh Then
                    Show_Data()
                End If
            End If
        End If
    End Function

    Private Sub PCF580_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The Closing event fires whenever the form is closing, so Exit_Query runs on every close
        ' of the form.
        Exit_Query()
    End Sub

    Public Function xSetTooltips()

    End Function

End Class
