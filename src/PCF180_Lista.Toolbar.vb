' Handles the list form's vertical scrollbar, toolbar menu and grid double-click. Scrolling opens
' the CodeBase file named by fPCFFCT and picks an index tag from mSeq. It moves to a fractional
' position in that order, shows the record's key in a tooltip, and saves the key in mSearchDate,
' mSearchNumber or mSearchClient. Releasing the mouse then calls Show_Data. A toolbar click checks
' the tool key and opens one modal form. Some branches first set shared values such as mRepName,
' mTabela, mCallFrom or mSubFunction. A grid double-click goes to xDecideWhatToDo.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports ElteVan.Util_Outlook

Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every scroll step. It only previews the record under the scroll position and saves
    ''' its key; loading the grid waits for VScroll1_MouseUp.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim RecTemp As Object
        Dim mField As Integer
        Dim xx As Object
        Dim yy As Object
        Dim zz As Object
        Dim bb As Object
        Dim nn As Object
        Dim bNewValue As Object
        Dim bNewValue1 As Object
        bNewValue1 = e.NewValue

        'decimals
        bNewValue = Round(e.NewValue / 91, 2)

        ' The engine and file are opened fresh on each scroll event and released by code4initUndo
        ' below. No handle is kept between events, so each event pays the open cost.
        cb = CodeBase.code4init()
        db = CodeBase.d4open(cb, fPCFFCT)

        ' mSeq picks the index order: 1 uses PCFFCT3, 2 uses PCFFCT1 and 3 uses PCFFCT2. Any other
        ' value leaves Tag as it was before the call.
        Select Case mSeq
            Case 1
                Tag = CodeBase.d4tag(db, "PCFFCT3")
            Case 2
                Tag = CodeBase.d4tag(db, "PCFFCT1")
            Case 3
                Tag = CodeBase.d4tag(db, "PCFFCT2")

        End Select

        ' The tag must be selected before positioning, because d4positionSet places the file
        ' relative to the selected index order, not physical record order.
        Call CodeBase.d4tagSelect(db, Tag)

        rc = CodeBase.d4positionSet(db, bNewValue)

        ' mPointer keeps the record number found at the scroll position, so later code can work
        ' from that record.
        mPointer = CodeBase.d4recNo(db)
        ' With the "VD" filter and client order, RecTemp has not been assigned yet. The tooltip
        ' therefore shows an empty first line and the name. RecTemp is then set to "99999999", and
        ' that value ends up in mSearchClient.
        If mInvFilter = "VD" And mSeq = 3 Then
            mField = CodeBase.d4field(db, "F_NAME")
            bb = CodeBase.f4str(mField)
            ToolTip1.SetToolTip(VScroll1, CStr(RecTemp & vbCrLf & Trim(bb)))
            RecTemp = "99999999"
        Else
            zz = ""
            Select Case mSeq
                Case 1
                    mField = CodeBase.d4field(db, "F_INV_DT")
                    RecTemp = CodeBase.f4str(mField)
                    ' date4format fills zz with the DD/MM/CCYY text, which is used only for the
                    ' tooltip. RecTemp keeps the raw field text, and that raw text goes into
                    ' mSearchDate.
                    CodeBase.date4format(RecTemp, zz, "DD/MM/CCYY")
                    ToolTip1.SetToolTip(VScroll1, CStr(zz))
                Case 2
                    mField = CodeBase.d4field(db, "F_NUMBER")
                    RecTemp = CodeBase.f4str(mField)
                    ToolTip1.SetToolTip(VScroll1, CStr(RecTemp))
                Case 3
                    ' In client order, the tooltip shows the client code on the first line and the
                    ' trimmed name on the second. Only the code is kept as the search key.
                    mField = CodeBase.d4field(db, "F_CLIENT")
                    RecTemp = CodeBase.f4str(mField)
                    mField = CodeBase.d4field(db, "F_NAME")
                    bb = CodeBase.f4str(mField)
                    ToolTip1.SetToolTip(VScroll1, CStr(RecTemp & vbCrLf & Trim(bb)))
            End Select
        End If
        ' All field values are copied into strings before this call, because the engine and its
        ' field handles are released here.
        rc = CodeBase.code4initUndo(cb)

        ' The key goes into the search variable that matches the current order. mAfterScroll tells
        ' other code that the position came from a scroll.
        If mSeq = 1 Then
            mSearchDate = RecTemp
        ElseIf mSeq = 2 Then
            mSearchNumber = RecTemp
        ElseIf mSeq = 3 Then
            mSearchClient = RecTemp
        End If

        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' The data is refreshed only when the mouse is released, so dragging the thumb updates just
    ''' the tooltip.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub

    ''' <summary>
    ''' Matches the tool key against a fixed chain of string comparisons. Each matching branch opens
    ''' its form modally, and the handler continues only after that form closes.
    ''' </summary>
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu01.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim Modal_Form As New PCFCAL
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miUtilMessage" Then
            Dim Modal_Form As New PCFSYS_Nova_Mensagem
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miUtilEmail" Then
            ' The email form opens only when mOutlookInstalled is not "0". Otherwise the user gets
            ' a message and nothing opens.
            If mOutlookInstalled = "0" Then
                MsgBox("This option requires MS Outlook installed on your computer", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim Modal_Form As New PCFEML
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miUtilCalend" Then
            Dim Modal_Form As New PCFCLD
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miDataDict" Then
            Dim Modal_Form As New PCFDCT_Dicionario_de_Dados
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miInternetSpeed" Then
            Dim Modal_Form As New PCFSYS_InternetSpeed
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miReportGen1" Then
            Dim Modal_Form As New PCFUTL_Report_Gen1
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miSMS" Then

        ElseIf e.Tool.Key = "miUtilBonus" Then
            Dim Modal_Form As New PCFUTL_Bonus
            Modal_Form.ShowDialog()

            'Impressoes
        ElseIf e.Tool.Key = "miPrtDocs" Then
            ' mRepName is set to the report title before the report form opens. The same title,
            ' "List of Documents", is used by both the documents and the sales-by-client entries.
            mRepName = "List of Documents"
            Dim Modal_Form As New PCFMAP_150_Documentos_Cliente
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtSalesCli" Then
            mRepName = "List of Documents"
            Dim Modal_Form As New PCFMAP_154_Sales_por_Cliente
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtInvoices" Then
            mRepName = "List of Invoices"
            Dim Modal_Form As New PCFMAP_153_Invoices
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtItems" Then
            mRepName = "List of Document Items"
            Dim Modal_Form As New PCFMAP_190_Sales_Produto
            Modal_Form.ShowDialog()


        ElseIf e.Tool.Key = "miPrtSalesDiarias" Then
            mRepName = "Daily Sales"
            Dim Modal_Form As New PCFMAP_197_Sales_Diarias
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtSalesMensais" Then
            mRepName = "Monthly Sales by Client"
            Dim Modal_Form As New PCFMAP_194_Sales_Mensais
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtSalesFamilia" Then
            mRepName = "Sales by Family"
            Dim Modal_Form As New PCFMAP_195_Sales_Salesperson_Familia
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtAnaliseFam" Then
            mRepName = "Sales by Family Analysis"
            Dim Modal_Form As New PCFMAP_198_Analise_Vendas_Familia
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtMapaDesc" Then
            mRepName = "List of Discounts"
            Dim Modal_Form As New PCFMAP_199_Analise_Descontos
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtSalesperson" Then
            mRepName = "Sales by Salesperson"
            Dim Modal_Form As New PCFMAP_151_Sales_por_Salesperson
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtEcovalores" Then
            mRepName = "List of Ecotaxes"
            Dim Modal_Form As New PCFMAP_196_Ecovalores
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtCortes" Then
            mRepName = "Reel Cuts Control"
            Dim Modal_Form As New PCFMAP_193_Controlo_de_Cortes
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miPrtPesos" Then
            mRepName = "List of Weights"
            Dim Modal_Form As New PCFMAP_152_Lista_de_Pesos
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miSalesForn" Then
            mRepName = "Sales by Supplier Code"
            Dim Modal_Form As New PCFMAP_192_Sales_CodForn
            Modal_Form.ShowDialog()


        ElseIf e.Tool.Key = "miComUnidade" Then
            mRepName = "Commissions by Unit Sales"
            Dim Modal_Form As New PCFMAP_155_Unidades_por_Salesperson
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miUtilMelhores" Then
            Dim Modal_Form As New PCFGRA_160_Melhores_Clients
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miUtilFam" Then
            Dim Modal_Form As New PCFGRA_161_Sales_por_Family
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miGraSales" Then
            ' For the sales totals graph, mFunction is set to "All" and mCliCode is cleared, so
            ' the graph is not tied to one client.
            mFunction = "All"       'Graph of sales
            mCliCode = ""
            Dim Modal_Form As New PCFGRA_162_Totais_de_Sales
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miGraMelhores" Then
            Dim Modal_Form As New PCFGRA_160_Melhores_Clients
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miGraFam" Then
            Dim Modal_Form As New PCFGRA_161_Sales_por_Family
            Modal_Form.ShowDialog()

            'Options Menu
        ElseIf e.Tool.Key = "miUtilLangPort" Then
            ' Only this language option changes mLang, setting it to "e". The other language
            ' entries just show a message and refresh.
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

            'Help Menu
        ElseIf e.Tool.Key = "miHelpManual" Then
            Help.ShowHelp(Me, mHelpFile, HelpNavigator.Index)
        ElseIf e.Tool.Key = "miWebPage" Then
            ' Starts Internet Explorer as a separate process with the vendor address as its
            ' argument.
            System.Diagnostics.Process.Start("IExplore.exe", "www.vendor-site.example")
        ElseIf e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
        ElseIf e.Tool.Key = "miRegisto" Then
            Dim Modal_Form As New PCFSYS_Registo
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miHelpVersion" Then
            Dim Modal_Form As New PCFVER
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miUtilProfile" Then
            Dim Modal_Form As New PCFOPE_Profile
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miUtilConfig" Then
            ' After the configuration dialog closes, the order is reset to sequence 1 and mPointer
            ' to 0. Show_Data then redraws the list from that state.
            Dim Modal_Form As New PCFCNF
            Modal_Form.ShowDialog()

            'resets Sequence
            mSeq = 1
            mPointer = 0
            Call Show_Data()
        ElseIf e.Tool.Key = "miCompanyProfile" Then
            Dim Modal_Form As New PCFSYS_Company_Profile
            Modal_Form.ShowDialog()

            'Add new clients, suppliers and products
        ElseIf e.Tool.Key = "miAddNewCli" Then
            Dim Modal_Form As New PCFCLI_New
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewForn" Then
            Dim Modal_Form As New PCFFOR_Novo
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miAddNewProd" Then
            Dim Modal_Form As New PCFPRO_Novo
            Modal_Form.ShowDialog()

            'BASE de Dados
            'Base Clients, suppliers and products
        ElseIf e.Tool.Key = "miBaseCli" Then
            Dim Modal_Form As New PCFCLI
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseSupp" Then
            Dim Modal_Form As New PCFFOR
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseProd" Then
            Dim Modal_Form As New PCFPRO_Lista
            Modal_Form.ShowDialog()

            'Tabelas
        ElseIf e.Tool.Key = "miBaseTabFam" Then
            Dim Modal_Form As New PCFTAB_Familias
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabVend" Then
            Dim Modal_Form As New PCFTAB_Salesmen
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabWareh" Then
            Dim Modal_Form As New PCFTAB_Armazens
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMet" Then
            Dim Modal_Form As New PCFTAB_Metodos_Pag
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctCli" Then
            ' Both discount entries open the same form. mCallFrom is "X" in both cases, and
            ' mSubFunction is "C" for clients or "F" for suppliers.
            mCallFrom = "X"
            mSubFunction = "C"
            Dim Modal_Form As New PCFTAB_Descontos
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseDesctForn" Then
            mCallFrom = "X"
            mSubFunction = "F"
            Dim Modal_Form As New PCFTAB_Descontos
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabReg" Then
            Dim Modal_Form As New PCFTAB_Regions
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTipos" Then
            Dim Modal_Form As New PCFTAB_Tipos_Cli
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabBan" Then
            Dim Modal_Form As New PCFTAB_Bancos
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabMoe" Then
            Dim Modal_Form As New PCFTAB_Currencies_Table
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabDept" Then
            Dim Modal_Form As New PCFTAB_Departments
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabRefs" Then
            Dim Modal_Form As New PCFTAB_Referencias
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' The same table form is used for several tables. The letter in mTabela ("G", "M" or
            ' "X") picks which one it works on.
            mTabela = "G"
            Dim Modal_Form As New PCFTAB_Tabelas
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabCredit Reasons" Then
            mTabela = "M"
            Dim Modal_Form As New PCFTAB_Tabelas
            Modal_Form.ShowDialog()
        ElseIf e.Tool.Key = "miBaseTabGenericos" Then
            mTabela = "X"
            Dim Modal_Form As New PCFTAB_Tabelas
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miBarras" Then
            Dim Modal_Form As New PCFTAB_Codigos_de_Barra
            Modal_Form.ShowDialog()

        ElseIf e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here")

        Else
            ' Any key with no branch shows the key followed by the xLang text for the current
            ' language.
            MsgBox(e.Tool.Key & xLang(" not defined", " not defined", "no esta definida", "???"))
        End If
    End Sub

    ''' <summary>
    ''' A double-click on the grid is passed to xDecideWhatToDo, which decides what to do with the
    ''' selected row.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub
End Class
