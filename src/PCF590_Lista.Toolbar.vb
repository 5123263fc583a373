' Routes the PCF590_Lista form's main-menu clicks, its list toolbar clicks and Grid1 keystrokes.
' The menu handler compares the clicked tool key against a fixed chain of checks, opens the
' matching dialog modally and returns, so the first match wins. A few branches first write shared
' values such as mSubFunction, mCallFrom or mTabela before the dialog is created. Grid1 works as a
' two-step selector: a letter key or toolbar button arms it by setting mFunction and mGridActive
' and giving it a highlighted look, then Enter or a double-click calls xDecideWhatToDo. Escape
' returns it to the idle look, and toolbar keys not handled locally go to xToolBar1Click.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Excel
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Data.SqlTypes
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

#Region "variables"


#End Region

#Region "buttons"





    ''' <summary>
    ''' Each block tests one key, acts and exits, so at most one branch runs per click; the key
    ''' strings must match the keys assigned to the menu tools exactly.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu05.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim f20 As New PCFCAL
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilMessage" Then
            Dim f21 As New PCFSYS_Nova_Mensagem
            f21.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilEmail" Then
            ' mOutlookInstalled is a string flag, and only the value "0" stops the mail dialog
            ' from opening.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim f21 As New PCFEML
            f21.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilCalend" Then
            Dim f21 As New PCFCLD
            f21.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miUtilProfile" Then
            Dim f21 As New PCFOPE_Profile
            f21.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilConfig" Then
            Dim f21 As New PCFCNF
            ' ShowDialog blocks until the configuration dialog closes. The reset of mSeq to 1 and
            ' mPointer to 0 and the call to Show_Data therefore run afterwards, with whatever
            ' settings were saved.
            f21.ShowDialog()
            mSeq = 1
            mPointer = 0
            Show_Data()
            Exit Sub
        End If

        If e.Tool.Key = "miDataDict" Then
            Dim f20 As New PCFDCT_Dicionario_de_Dados
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miInternetSpeed" Then
            Dim f20 As New PCFSYS_InternetSpeed
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miReportGen1" Then
            Dim f20 As New PCFUTL_Report_Gen1
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miSMS" Then
            Exit Sub
        End If

        If e.Tool.Key = "miUtilBonus" Then
            Dim f20 As New PCFUTL_Bonus
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilMelhores" Then
            Dim f21 As New PCFGRA_160_Melhores_Clients
            f21.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangPort" Then
            ' Only this language key changes state: it sets mLang to "e" and repaints the form.
            ' The other language keys only show a message.
            mLang = "e"
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reserved for future use", vbInformation)
            Me.Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpManual" Then
            ' Opens mHelpFile on its index, with this form as the parent window.
            System.Windows.Forms.Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If
        If e.Tool.Key = "miWebPage" Then
            ' Starts the browser executable by name with the site address as its argument; if the
            ' process cannot be started, Process.Start raises an exception to the caller of this
            ' handler.
            System.Diagnostics.Process.Start("IExplore.exe", "www.vendorsite.example")
            Exit Sub
        End If
        If e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        If e.Tool.Key = "miHelpVersion" Then

            Dim f20 As New PCFVER
            f20.ShowDialog()

            Exit Sub
        End If
        If e.Tool.Key = "miAddNewCli" Then
            Dim f20 As New PCFCLI_New
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miAddNewForn" Then
            Dim f20 As New PCFFOR_Novo
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miAddNewProd" Then
            Dim f20 As New PCFPRO_Novo
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miContasReceber" Then
            Dim f20 As New PCF570_Saldos_a_Receber
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miExtrato" Then
            ' The three statement reports share one dialog and differ only in the mSubFunction
            ' value. That value is written before the dialog is created, so it is already in place
            ' when the dialog starts.
            mSubFunction = "Extrato"
            Dim f20 As New PCF574_Print_CC_Clientes
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miContaCorrente" Then
            mSubFunction = "Corrente"
            Dim f20 As New PCF574_Print_CC_Clientes
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miSaldos" Then
            mSubFunction = "Saldos"
            Dim f20 As New PCF574_Print_CC_Clientes
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miCobranças" Then
            Dim f20 As New PCF572_Lista_de_Cobranças
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miPrtRecibos" Then
            Dim f20 As New PCF573_Lista_de_Recibos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miMapTotCob" Then
            Dim f20 As New PCF575_Print_Total_de_Cobranças
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miPrevisao" Then
            Dim f20 As New PCF576_Print_Previsão_de_Cobranças
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miFolha" Then
            Dim f20 As New PCF577_Lista_de_Predatados
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseCli" Then
            Dim f20 As New PCFCLI
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseSupp" Then
            Dim f20 As New PCFFOR
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseProd" Then
            Dim f20 As New PCFPRO_Lista
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabFam" Then
            Dim f20 As New PCFTAB_Familias
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabVend" Then
            Dim f20 As New PCFTAB_Salesmen
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabWareh" Then
            Dim f20 As New PCFTAB_Armazens
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set to "X" here, but mSubFunction is not, so the discounts dialog sees
            ' whichever mSubFunction value an earlier branch left behind.
            mCallFrom = "X"
            Dim f20 As New PCFTAB_Descontos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMet" Then
            Dim f20 As New PCFTAB_Metodos_Pag
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseDesctCli" Then
            mCallFrom = "X"
            ' The client and supplier discount keys open the same dialog, with mSubFunction set to
            ' "C" or "F" respectively.
            mSubFunction = "C"
            Dim f20 As New PCFTAB_Descontos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim f20 As New PCFTAB_Descontos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseDesctCli" Then
            mCallFrom = "X"
            mSubFunction = "C"
            Dim f20 As New PCFTAB_Descontos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim f20 As New PCFTAB_Descontos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabReg" Then
            Dim f20 As New PCFTAB_Regions
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabTipos" Then
            Dim f20 As New PCFTAB_Tipos_Cli
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabBan" Then
            Dim f20 As New PCFTAB_Bancos
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMoe" Then
            Dim f20 As New PCFTAB_Currencies_Table
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabDept" Then
            Dim f20 As New PCFTAB_Departments
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabRefs" Then
            Dim f20 As New PCFTAB_Referencias
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' The three generic-table keys reuse PCFTAB_Tabelas and differ only in the one-letter
            ' mTabela value set before it opens.
            mTabela = "G"
            Dim f20 As New PCFTAB_Tabelas
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabCredit Reasons" Then
            mTabela = "M"
            Dim f20 As New PCFTAB_Tabelas
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim f20 As New PCFTAB_Tabelas
            f20.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miPedePag" Then
            ' Hands the click to the separate miPedePag_Click handler, passing the sender and
            ' toolbar event arguments unchanged.
            miPedePag_Click(sender, e)
            Exit Sub
        End If
        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here", vbOKOnly)
            Exit Sub
        End If

        ' Reached only when no block above matched, so a menu tool added without a branch here
        ' shows its key in an error box instead of doing nothing.
        MsgBox(e.Tool.Key & " not defined", vbCritical)

    End Sub
#End Region

#Region "Grid1"

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Unlike Enter in Grid1_KeyPress, a double-click calls xDecideWhatToDo without checking
        ' mGridActive, so it runs with whatever mFunction was last set.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim i As Short
        ' Asc turns the typed character into its code, so Escape (27) and Enter (13) can be tested
        ' numerically; letters and the slash are compared as characters.
        i = Asc(e.KeyChar)
        If i = 27 Then
            ' Escape disarms the grid. mGridActive goes False, and the focus rectangle, highlight
            ' and focus colour return to the same idle look that Grid1_MouseUp restores.
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If
        If e.KeyChar = "/" Then
            ' Shows Context590X at a fixed point relative to the form, wherever the current cell
            ' is.
            Context590X.Show(Me, New Point(550, 300))
            Exit Sub
        End If
        ' R, V and S, in either case, each arm the grid with the same green highlighted look. They
        ' differ only in the mFunction they record: Recon, View or Status.
        If e.KeyChar = "R" Or e.KeyChar = "r" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Recon"
            mGridActive = True
            Exit Sub
        End If

        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "S" Or e.KeyChar = "s" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Status"
            mGridActive = True
            Exit Sub
        End If

        ' Enter acts only while the grid is armed. For example, pressing v then Enter sets
        ' mFunction to View and mGridActive to True, then calls xDecideWhatToDo. Enter without a
        ' prior letter does nothing.
        If i = 13 Then
            If mGridActive Then
                xDecideWhatToDo()
            End If
        End If
    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only a right-button release while the grid is armed changes anything, and it applies the
        ' same reset as Escape.
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

    End Sub

#End Region

#Region "Toolbars"


    ''' <summary>
    ''' Paging, arming the grid, totals and export are handled here; every other key goes to
    ''' xToolBar1Click.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        End If


        ' Cobrança arms the grid in Recon mode exactly as the R key does, and C/Corr matches the S
        ' key's Status mode. The chosen action runs only on a later Enter or double-click.
        If e.Tool.Key = "Cobrança" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Recon"
            mGridActive = True
            Exit Sub
        End If

        If e.Tool.Key = "C/Corr" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Status"
            mGridActive = True
            Exit Sub
        End If

        If e.Tool.Key = "Totais" Then
            Dim f20 As New PCFTOT_Contas_a_Receber
            f20.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "Exporta" Then
            Call xExport()
            Exit Sub
        End If

        ' FilterEvent is passed as Nothing, together with the toolbar, the clicked key and this
        ' form.
        Dim FilterEvent As Object = Nothing


        xToolBar1Click(Toolbar1, e.Tool.Key, FilterEvent, Me)

    End Sub
#End Region

End Class
