' Event handlers for the client form's toolbar, main menu, filter radio buttons, type selector and
' context menu items. Most grid-bound commands do not act immediately: they switch Grid2 to an
' always-on highlight with a solid dark-sea-green focus cell and store a mode string in mFunction
' with mGridActive set to True, leaving the chosen action pending on the grid. Filter and sort
' handlers instead rewrite mFilter or mSeqP and call Show_Data to reload the list. Report, label
' and new-client commands open modal dialogs and dispose them once they close.
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing.Printing.PrinterSettings
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared

Partial Public Class PCFCLI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on the tool's Key string, so a key renamed in the toolbar designer must be
    ''' renamed in its Case too or the click does nothing. Each grid-bound case repeats the same
    ''' three styling lines before setting its own mFunction value.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        Select Case e.Tool.Key
            Case "Return"
                ' Disposing the form closes it.
                Me.Dispose()
            Case "Help"
                MsgBox("Text de Ajuda aqui")
            Case "Ficha"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                ' The toolbar's "Ficha" key stores "View", while the context menu item handled at
                ' the end of this class stores "Ficha".
                mFunction = "View"
                mGridActive = True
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
                mFunction = "Trans"
                mGridActive = True
            Case "Quotations"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Orc"
                mGridActive = True
            Case "Scanner"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Docs"
                mGridActive = True
            Case "Menu"
                ' ContextMenuStrip.Show with a Point uses screen coordinates, so the menu appears
                ' at a fixed spot on screen, independent of where the form sits.
                ContextMenuStrip1.Show(New Point(350, 110))
            Case "Keyboard"
                ' Shell's window style 1 starts the program in a normal window that takes focus;
                ' the call does not wait for the program to exit.
                Call Shell(mProgramsFolder + "\RobotNet\FreeVK.exe", 1)
            Case "Conta Corrente"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Account"
                mGridActive = True
            Case "Informação Genérica"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Generic"
                mGridActive = True
            Case "Locais"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Local"
                mGridActive = True
            Case "Totais"
                ' Unlike the other modes, this one sets no grid styling and does not set
                ' mGridActive; it only leaves "Cli" in mFunction while the totals dialog runs.
                mFunction = "Cli"
                Dim Form As PCFGRA_162_Totais_de_Sales
                Form = New PCFGRA_162_Totais_de_Sales
                ' ShowDialog blocks until the dialog closes, and a form shown modally is not
                ' disposed on close, so Dispose follows it.
                Call Form.ShowDialog()
                Form.Dispose()
            Case "CRM"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Activities"
                mGridActive = True
            Case "Invoices"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Invoices"
                mGridActive = True
            Case "Pg Up"
                Call Page_Up()
            Case "Pg Dn"
                Call Page_Down()
        End Select

    End Sub
     Private Sub sType_SelChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles sType.SelChange
        ' Filters on the first character of C_TYPE; single quotes are doubled so the SQL literal
        ' stays closed. Example: EditText " O'Neil " is trimmed to "O'Neil" and becomes
        ' SUBSTR(C_TYPE, 1, 1) = 'O''Neil'.
        mFilter = "SUBSTR(C_TYPE, 1, 1) = '" + Replace(Trim(sType.EditText), "'", "''") + "'"
        ' Resetting mPointerP1 to 0 starts the reloaded data from its first position rather than
        ' from the old filter's position.
        mPointerP1 = 0
        Call Show_Data()
    End Sub

    Private Sub rbActivos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbActivos.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set, so
        ' this check reloads only once, for the newly chosen status.
        If rbActivos.Checked = True Then
            mFilter = "(C_STATUS = 'A')"
            mPointerP1 = 0
            Call Show_Data()
        End If
    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        If rbTodos.Checked = True Then
            ' This handler clears the filter but leaves mPointerP1 as it was, unlike the status
            ' filters on either side of it.
            mFilter = ""
            Call Show_Data()
        End If
    End Sub

    Private Sub rbCongelados_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCongelados.CheckedChanged
        If rbCongelados.Checked = True Then
            mFilter = "(C_STATUS = 'X')"
            mPointerP1 = 0
            Call Show_Data()
        End If
    End Sub

    Private Sub rbCod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCod.CheckedChanged
        ' There is no Checked test here, so this runs both when rbCod is set and when it is
        ' cleared. Example: moving from rbCod to rbName first sets mSeqP to 1 and calls Show_Data,
        ' then sets it to 2 and calls it again, ending at 2.
        mSeqP = 1
        Call Show_Data()
    End Sub

    Private Sub rbName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbName.CheckedChanged
        mSeqP = 2
        Call Show_Data()
    End Sub

    Private Sub rbSin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSin.CheckedChanged
        mSeqP = 3
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' Print and label entries either open a modal dialog, disposed once it closes, or arm a grid
    ''' mode the same way the main toolbar does.
    ''' </summary>
    Private Sub MainMenu01_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick
        Select Case e.Tool.Key
            Case "Novo Cliente"
                Dim Form As PCFCLI_New
                Form = New PCFCLI_New
                Call Form.ShowDialog()
                Form.Dispose()
            Case "List of Clientes"
                Dim Form As PCFCLI_Imprime
                Form = New PCFCLI_Imprime
                Call Form.ShowDialog()
                Form.Dispose()
            Case "List of Contacts"
                Dim Form As PCFMAP_CLI_Imprime_Contacts
                Form = New PCFMAP_CLI_Imprime_Contacts
                Call Form.ShowDialog()
                Form.Dispose()
            Case "Controlo Financeiro"
                Dim Form As PCFMAP_CLI_Print_Financeiro
                Form = New PCFMAP_CLI_Print_Financeiro
                Call Form.ShowDialog()
                Form.Dispose()
            Case "Client Data"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Print"
                mGridActive = True
            Case "Mailing Labels"
                Dim Form As PCFCLI_Labels
                Form = New PCFCLI_Labels
                Call Form.ShowDialog()
                Form.Dispose()
            Case "Address Label"
                Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
                Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
                mFunction = "Address"
                mGridActive = True

        End Select
    End Sub

    Private Sub btnLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpa.Click
        ' Clears whichever filter is set without changing the radio buttons, so a status button
        ' can stay checked while all rows are shown.
        mFilter = ""
        Call Show_Data()
    End Sub

    Private Sub mxNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxNotes.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Arms the grid in "Remarks" mode using the same styling as the toolbar modes.
        mFunction = "Remarks"
        mGridActive = True
    End Sub

    Private Sub FichuntilcnicaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FichuntilcnicaToolStripMenuItem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Ficha"
        mGridActive = True
    End Sub

End Class
