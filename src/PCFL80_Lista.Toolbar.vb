' Routes the list form's toolbar clicks and grid keystrokes to the rest of the application. The
' toolbar handler compares the clicked tool's key against fixed strings and, for most keys, opens
' another form modally. Where that form needs context, it first writes mode values such as
' mFunction, mSubFunction, mSubFunction1, mTabela or mCallFrom into the shared JalvoTro fields.
' The grid handlers use the same shared fields: letter keys arm an action in mFunction and set
' mGridActive, and Enter or a double-click then hands off to xDecideWhatToDo. Show_Data is rerun
' after dialogs that can change what the list displays.
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.[Shared]
Imports C1.C1Excel.Book
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Sizer
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports System.Text.RegularExpressions 'RegEx
Imports System.DirectoryServices
Imports Microsoft.Office
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Color
Imports System.Data.SqlClient

Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keys are tested in order and only the first match runs. A key not listed here, or one
    ''' spelled even slightly differently, falls through to the final Else and shows a not-defined
    ''' message. Because every form is opened with ShowDialog, any code after it in a branch runs
    ''' only once that form has closed.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0L.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim frmCalc As New PCFCAL
            frmCalc.ShowDialog()
        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim frmMessage As New PCFSYS_Nova_Mensagem
            frmMessage.ShowDialog()
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' The mail form opens only when the shared installed flag holds something other than
            ' the string "0". With "0" the handler warns and returns.
            If JalvoTro.mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook to be installed on your PC", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim frmEmail As New PCFEML
            frmEmail.ShowDialog()
        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim frmCalendar As New PCFCLD
            frmCalendar.ShowDialog()
        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim frmProfile As New PCFOPE_Profile
            frmProfile.ShowDialog()
        ElseIf e.Tool.Key = "miUtilConfig" Then
            Dim frmConfig As New PCFCNF
            frmConfig.ShowDialog()
            ' These resets run after the configuration dialog closes and before Show_Data, so the
            ' refresh starts with the sequence at 1 and the pointer at 0.
            JalvoTro.mSeq = 1
            JalvoTro.mPointer = 0
            Show_Data()
        ElseIf e.Tool.Key = "miDataDict" Then
            Dim frmDictionary As New PCFDCT_Dicionario_de_Dados
            frmDictionary.ShowDialog()
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim frmSpeed As New PCFSYS_InternetSpeed
            frmSpeed.ShowDialog()
        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim frmReportGen As New PCFUTL_Report_Gen1
            frmReportGen.ShowDialog()
        ElseIf e.Tool.Key = "miSMS" Then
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
            ' Opens the help file named in the shared mHelpFile at its index page.
            Help.ShowHelp(Me, JalvoTro.mHelpFile, HelpNavigator.Index)
        ElseIf e.Tool.Key = "miWebPage" Then
            ' Starts the browser executable by name with a fixed address as its argument, so it
            ' relies on the process-start search finding that executable.
            Process.Start("IExplore.exe", "www.softwarevendor.example")
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim frmVersion As New PCFVER
            frmVersion.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim frmNewClient As New PCFCLI_New
            frmNewClient.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim frmNewSupplier As New PCFFOR_Novo
            frmNewSupplier.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim frmNewProduct As New PCFPRO_Novo
            frmNewProduct.ShowDialog()
        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim frmClients As New PCFCLI
            frmClients.ShowDialog()
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim frmSuppliers As New PCFFOR
            frmSuppliers.ShowDialog()
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim frmProducts As New PCFPRO_Lista
            frmProducts.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim frmFamilies As New PCFTAB_Familias
            frmFamilies.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim frmSalesmen As New PCFTAB_Salesmen
            frmSalesmen.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim frmWarehouses As New PCFTAB_Armazens
            frmWarehouses.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set before the discounts form is created and shown. This branch leaves
            ' mSubFunction untouched, so the form sees whatever value the last client or supplier
            ' discount choice left there.
            JalvoTro.mCallFrom = "X"
            Dim frmDiscounts As New PCFTAB_Descontos
            frmDiscounts.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim frmPayMethods As New PCFTAB_Metodos_Pag
            frmPayMethods.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctCli" Then
            JalvoTro.mCallFrom = "X"
            ' Same form as the plain discounts table, told apart only by mSubFunction: "C" here
            ' and "F" in the supplier branch below.
            JalvoTro.mSubFunction = "C"
            Dim frmClientDiscounts As New PCFTAB_Descontos
            frmClientDiscounts.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctForn" Then
            JalvoTro.mCallFrom = "X"
            JalvoTro.mSubFunction = "F"
            Dim frmSupplierDiscounts As New PCFTAB_Descontos
            frmSupplierDiscounts.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim frmRegions As New PCFTAB_Regions
            frmRegions.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim frmClientTypes As New PCFTAB_Tipos_Cli
            frmClientTypes.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim frmBanks As New PCFTAB_Bancos
            frmBanks.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim frmCurrencies As New PCFTAB_Currencies_Table
            frmCurrencies.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim frmDepartments As New PCFTAB_Departments
            frmDepartments.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim frmReferences As New PCFTAB_Referencias
            frmReferences.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' One generic table form serves several tables, and mTabela selects which one ("G",
            ' "M" or "X"). These assignments come before both New and ShowDialog, so the value is
            ' in place by the time the form is constructed and loaded.
            JalvoTro.mTabela = "G"
            Dim frmWorkTypes As New PCFTAB_Tabelas
            frmWorkTypes.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabCredit Reasons" Then
            JalvoTro.mTabela = "M"
            Dim frmCreditReasons As New PCFTAB_Tabelas
            frmCreditReasons.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            JalvoTro.mTabela = "X"
            Dim frmGeneric As New PCFTAB_Tabelas
            frmGeneric.ShowDialog()
        ElseIf e.Tool.Key = "miCapacities" Then
            Dim frmCapacities As New PCFTAB_Capacities
            frmCapacities.ShowDialog()
        ElseIf e.Tool.Key = "miBarras" Then
            Dim frmBarcodes As New PCFTAB_Codigos_de_Barra
            frmBarcodes.ShowDialog()
        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here", MsgBoxStyle.OkOnly)
        ElseIf e.Tool.Key = "miEncPend" Then
            ' Orders and order items share the mode strings "Pending", "All", "Atrazadas" and
            ' "Completas". Each pair of branches sets the same mFunction value and differs only in
            ' which list form it opens.
            JalvoTro.mFunction = "Pending"
            Dim frmOrdersPending As New PCFL32S
            frmOrdersPending.ShowDialog()
        ElseIf e.Tool.Key = "miitemsPend" Then
            JalvoTro.mFunction = "Pending"
            Dim frmItemsPending As New PCFMAP_L33_Itens_Encomendas_Sel
            frmItemsPending.ShowDialog()
        ElseIf e.Tool.Key = "miEncAll" Then
            JalvoTro.mFunction = "All"
            Dim frmOrdersAll As New PCFL32S
            frmOrdersAll.ShowDialog()
        ElseIf e.Tool.Key = "miitemsAll" Then
            JalvoTro.mFunction = "All"
            Dim frmItemsAll As New PCFMAP_L33_Itens_Encomendas_Sel
            frmItemsAll.ShowDialog()
        ElseIf e.Tool.Key = "miEncLate" Then
            JalvoTro.mFunction = "Atrazadas"
            Dim frmOrdersLate As New PCFL32S
            frmOrdersLate.ShowDialog()
        ElseIf e.Tool.Key = "miitemsLate" Then
            JalvoTro.mFunction = "Atrazadas"
            Dim frmItemsLate As New PCFMAP_L33_Itens_Encomendas_Sel
            frmItemsLate.ShowDialog()
        ElseIf e.Tool.Key = "miEncComp" Then
            JalvoTro.mFunction = "Completas"
            Dim frmOrdersComplete As New PCFL32S
            frmOrdersComplete.ShowDialog()
        ElseIf e.Tool.Key = "miitemsComp" Then
            JalvoTro.mFunction = "Completas"
            Dim frmItemsComplete As New PCFMAP_L33_Itens_Encomendas_Sel
            frmItemsComplete.ShowDialog()
        ElseIf e.Tool.Key = "miWaitProc" Then
            JalvoTro.mFunction = "Print"
            ' mSubFunction1 is cleared here so that a value left by the coil or piece request
            ' branches does not carry into this form.
            JalvoTro.mSubFunction1 = ""
            Dim frmWaitProcess As New PCFL34_Aguarda_Processa
            frmWaitProcess.ShowDialog()
        ElseIf e.Tool.Key = "miPedBob" Then
            ' Trim removes surrounding spaces before the comparison, so a padded value still
            ' matches. Only that exact value opens the request form, with mSubFunction1 set to
            ' "Bob". For any other value, the handler builds the notice in the shared mMsg and
            ' shows it instead.
            If Trim(JalvoTro.mContrib) = "502884347" Then
                JalvoTro.mFunction = "Requests"
                JalvoTro.mSubFunction1 = "Bob"
                Dim frmDeliverCoils As New PCFL81_Podem_Ser_Delivered
                frmDeliverCoils.ShowDialog()
                Exit Sub
            End If
            JalvoTro.mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." & vbCrLf
            JalvoTro.mMsg = JalvoTro.mMsg & "Use, mas sem garantia que cubra as necessidades da sua Empresa." & vbCrLf
            JalvoTro.mMsg = JalvoTro.mMsg & "Customização é possível de acordo com as necessidades do Cliente."
            MsgBox(JalvoTro.mMsg, MsgBoxStyle.Information)
        ElseIf e.Tool.Key = "miPedPieces" Then
            ' Same gate as the coil branch, but here the request form gets mSubFunction1 set to
            ' "Pec".
            If Trim(JalvoTro.mContrib) = "502884347" Then
                JalvoTro.mFunction = "Requests"
                JalvoTro.mSubFunction1 = "Pec"
                Dim frmDeliverPieces As New PCFL81_Podem_Ser_Delivered
                frmDeliverPieces.ShowDialog()
                Exit Sub
            End If
            JalvoTro.mMsg = "Esta opção é especial e destina-se unicamente a clientes com Gestão de Bobines." & vbCrLf
            JalvoTro.mMsg = JalvoTro.mMsg & "Use, mas sem garantia que cubra as necessidades da sua Empresa." & vbCrLf
            JalvoTro.mMsg = JalvoTro.mMsg & "Customização é possível de acordo com as necessidades do Cliente."
            MsgBox(JalvoTro.mMsg, MsgBoxStyle.Information)
        ElseIf e.Tool.Key = "miPedOther" Then
            ' Unlike the two branches above, this one has no gate. The notice is shown first, and
            ' the request form then opens anyway with mSubFunction1 set to "Other".
            JalvoTro.mMsg = "Opção em desenvolvimento!"
            MsgBox(JalvoTro.mMsg, MsgBoxStyle.Information)
            JalvoTro.mFunction = "Requests"
            JalvoTro.mSubFunction1 = "Other"
            Dim frmDeliverOther As New PCFL81_Podem_Ser_Delivered
            frmDeliverOther.ShowDialog()
        ElseIf e.Tool.Key = "miVerifyOrders" Then
            Dim frmVerifyOrders As New PCFL30_Verify_Orders
            frmVerifyOrders.ShowDialog()
        Else
            ' xLang is given four suffix variants, and its result is appended to the raw key so
            ' the unmatched key name appears in the message.
            MsgBox(e.Tool.Key & JalvoTro.xLang(" não definida", " not defined", "no esta definida", "???"), MsgBoxStyle.OkOnly)
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click acts at once without checking mGridActive. Enter, by contrast, only acts
        ' after a letter key has armed the grid.
        xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' The typed character is turned into its character code so that Esc (27) and Enter (13)
        ' can be tested by number. Letters are compared as characters, with both cases listed.
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If KeyAscii = 27 Then
            ' Esc disarms the grid and restores its resting look but leaves mFunction as it was,
            ' so a later double-click still calls xDecideWhatToDo with that value.
            JalvoTro.mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        ElseIf e.KeyChar = "/" Then
            ' Pop-up menus appear at a fixed point in the form's coordinates, not at the selected
            ' row.
            ContextL80.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            JalvoTro.mFunction = "Add New"
            ' Add New opens the order form at once instead of arming the grid. mPointer1 is zeroed
            ' first, and Show_Data runs after the modal form closes so that a newly added order
            ' appears.
            JalvoTro.mPointer1 = 0
            Dim frmAddOrder As New PCFL11
            frmAddOrder.ShowDialog()
            Show_Data()
        ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
            SubMenu1.Show(Me, New Point(550, 300))
        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' I, W, L, C and N each arm an action instead of running it. The row highlight and
            ' focus colour show the armed state, mFunction records which action, and mGridActive
            ' lets Enter trigger it. For example, pressing L and then Enter on a row calls
            ' xDecideWhatToDo with mFunction set to "Delete".
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Print Enc"
            JalvoTro.mGridActive = True
        ElseIf e.KeyChar = "W" Or e.KeyChar = "w" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Print Word"
            JalvoTro.mGridActive = True
        ElseIf e.KeyChar = "L" Or e.KeyChar = "l" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Delete"
            JalvoTro.mGridActive = True
        ElseIf e.KeyChar = "C" Or e.KeyChar = "c" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Change Client"
            JalvoTro.mGridActive = True
        ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
            Grid1.HighLight = HighLightEnum.WithFocus
            Grid1.FocusRect = FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            JalvoTro.mFunction = "Notes"
            JalvoTro.mGridActive = True
        ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
            ' T opens the totals form directly, without arming the grid or changing mFunction.
            Dim frmTotals As New PCFL86_TotEnc
            frmTotals.ShowDialog()
        ElseIf e.KeyChar = "P" Or e.KeyChar = "p" Then
            SubMenu2.Show(Me, New Point(550, 300))
        ElseIf KeyAscii = 13 AndAlso JalvoTro.mGridActive Then
            xDecideWhatToDo()
        End If
    End Sub
End Class
