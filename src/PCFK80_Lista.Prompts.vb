' Sets up the quote-list form's display and actions. set_prompts replaces the design-time captions
' with English or Spanish text, chosen by a one-letter code, on five groups of controls: the main
' menu, the toolbar, the context menu, the grid header and the side bar. xSetTooltips attaches a
' fixed Portuguese help tooltip to Grid1. The miArquivo click handler restyles the grid's focus
' and records the grid mode in shared RobotNet fields. xPrintCat builds a temporary database,
' fills it, writes column labels into a PCFOPE record, and opens the CRPrint dialog once the
' report file is found.
Imports Apollo.ApolloAPI

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The match is exact and case-sensitive: "e" selects English and "s" selects Spanish. "E", "",
    ''' Nothing or any other code changes nothing, so the form keeps its designer captions. There is
    ''' no Return, so as an untyped Function it returns Nothing and callers use it only for its
    ''' effect.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Me.Text = "RobotNet - Client Quotes"
            ' Main-menu tools are addressed by key string rather than position. Renaming a tool
            ' key in the designer therefore means editing the matching line in both language
            ' branches.
            Me.MainMenu0K.Tools("miEncCli").SharedProps().Caption = "Options"
            Me.MainMenu0K.Tools("miAddNewCli").SharedProps().Caption = "Add new Client"
            Me.MainMenu0K.Tools("miAddNewForn").SharedProps().Caption = "Add new Supplier"
            Me.MainMenu0K.Tools("miAddNewProd").SharedProps().Caption = "Add new Product"
            Me.MainMenu0K.Tools("miMapas").SharedProps().Caption = "Reports"
            Me.MainMenu0K.Tools("miBase").SharedProps().Caption = "Basic Files"
            Me.MainMenu0K.Tools("miBaseCli").SharedProps().Caption = "Clients File"
            Me.MainMenu0K.Tools("miBaseSupp").SharedProps().Caption = "Suppliers File"
            Me.MainMenu0K.Tools("miBaseProd").SharedProps().Caption = "Products File"
            Me.MainMenu0K.Tools("miBaseTab").SharedProps().Caption = "Miscellaneous Tables"
            Me.MainMenu0K.Tools("miBaseTabBan").SharedProps().Caption = "Banks"
            Me.MainMenu0K.Tools("miBaseTabMoe").SharedProps().Caption = "Currencies"
            Me.MainMenu0K.Tools("miBaseTabVend").SharedProps().Caption = "Salespeople"
            Me.MainMenu0K.Tools("miBaseTabDesc").SharedProps().Caption = "Discounts"
            Me.MainMenu0K.Tools("miBaseTabWareh").SharedProps().Caption = "Warehouses"
            Me.MainMenu0K.Tools("miBaseTabFam").SharedProps().Caption = "Families"
            Me.MainMenu0K.Tools("miBaseTabTipos").SharedProps().Caption = "Client Types"
            Me.MainMenu0K.Tools("miBaseTabReg").SharedProps().Caption = "Regions"
            Me.MainMenu0K.Tools("miBaseTabMet").SharedProps().Caption = "Payment Methods"
            Me.MainMenu0K.Tools("miBaseMemos").SharedProps().Caption = "Memos/Miscellaneous Remarks"
            Me.MainMenu0K.Tools("miUtil").SharedProps().Caption = "Utilities"
            Me.MainMenu0K.Tools("miUtilEmail").SharedProps().Caption = "Email"
            Me.MainMenu0K.Tools("miUtilCalc").SharedProps().Caption = "Calculator"
            Me.MainMenu0K.Tools("miUtilCalend").SharedProps().Caption = "Calendar"
            Me.MainMenu0K.Tools("miUtilLang").SharedProps().Caption = "Language"
            Me.MainMenu0K.Tools("miUtilLangPort").SharedProps().Caption = "Portuguese"
            Me.MainMenu0K.Tools("miUtilLangEng").SharedProps().Caption = "English"
            Me.MainMenu0K.Tools("miUtilLangSpa").SharedProps().Caption = "Spanish"
            Me.MainMenu0K.Tools("miUtilLangFre").SharedProps().Caption = "Franch"
            Me.MainMenu0K.Tools("miUtilConfig").SharedProps().Caption = "Database Location"
            Me.MainMenu0K.Tools("miHelp").SharedProps().Caption = "Help"
            Me.MainMenu0K.Tools("miHelpManual").SharedProps().Caption = "Manual"
            Me.MainMenu0K.Tools("miWebPage").SharedProps().Caption = "Web Page"
            Me.MainMenu0K.Tools("miHelpReadme").SharedProps().Caption = "Readme"
            Me.MainMenu0K.Tools("miHelpVersion").SharedProps().Caption = "Version"

            ' Only these five tools on the first toolbar are given captions here. Any other tool
            ' on that toolbar keeps the text it already has.
            Toolbar1.Toolbars(0).Tools("Help").SharedProps.Caption = "Help"
            Toolbar1.Toolbars(0).Tools("Supplier").SharedProps.Caption = "Supp"
            Toolbar1.Toolbars(0).Tools("Calend").SharedProps.Caption = "Calen"
            Toolbar1.Toolbars(0).Tools("Remarks").SharedProps.Caption = "Notes"
            Toolbar1.Toolbars(0).Tools("Exit").SharedProps.Caption = "Exit"

            ' Context-menu items are addressed by position, and positions 3, 5 and 11 are never
            ' assigned. Inserting, removing or reordering an item in the designer shifts every
            ' later index, so each of these lines must be renumbered to match.
            Me.ContextK80.MenuItems(0).Text = "Add New Quote"
            Me.ContextK80.MenuItems(1).Text = "View a Quote"
            Me.ContextK80.MenuItems(2).Text = "Print"
            Me.ContextK80.MenuItems(4).Text = "Delete a Quote"
            Me.ContextK80.MenuItems(6).Text = "Status"
            Me.ContextK80.MenuItems(7).Text = "Adjust a Quote"
            Me.ContextK80.MenuItems(8).Text = "Change the Client"
            Me.ContextK80.MenuItems(9).Text = "Remarks"
            Me.ContextK80.MenuItems(10).Text = "Follow Ups"
            Me.ContextK80.MenuItems(12).Text = "Search"
            Me.ContextK80.MenuItems(13).Text = "Change View Sequence"

            ' Submenus are reached through their parent's index. Under item 2, position 2 is
            ' skipped just as the top-level gaps are, so it keeps whatever text it already has.
            Me.ContextK80.MenuItems(1).MenuItems(0).Text = "Header"
            Me.ContextK80.MenuItems(1).MenuItems(1).Text = "Details"
            Me.ContextK80.MenuItems(2).MenuItems(0).Text = "Quote Form w/Discounts"
            Me.ContextK80.MenuItems(2).MenuItems(1).Text = "Quote Form w/o Discounts"
            Me.ContextK80.MenuItems(2).MenuItems(3).Text = "Word Document"
            Me.ContextK80.MenuItems(2).MenuItems(4).Text = "Catalogue"
            Me.ContextK80.MenuItems(12).MenuItems(0).Text = "Quote"
            Me.ContextK80.MenuItems(12).MenuItems(1).Text = "Client"
            Me.ContextK80.MenuItems(12).MenuItems(2).Text = "Date"
            Me.ContextK80.MenuItems(13).MenuItems(0).Text = "Quote"
            Me.ContextK80.MenuItems(13).MenuItems(1).Text = "Client"
            Me.ContextK80.MenuItems(13).MenuItems(2).Text = "Date"

            ' Column 0 is not captioned. Indexes 1 to 11 must match the grid's column order, or
            ' the headers will sit above the wrong data.
            Me.Grid1.Cols(1).Caption = "Aut"
            Me.Grid1.Cols(2).Caption = "Client"
            Me.Grid1.Cols(3).Caption = "Date"
            Me.Grid1.Cols(4).Caption = "Number"
            Me.Grid1.Cols(5).Caption = "Name"
            Me.Grid1.Cols(6).Caption = "Sta"
            Me.Grid1.Cols(7).Caption = "Sales"
            Me.Grid1.Cols(8).Caption = "Currency"
            Me.Grid1.Cols(9).Caption = "Value"
            Me.Grid1.Cols(10).Caption = "Eml"
            Me.Grid1.Cols(11).Caption = "Ref"

            ' The six side-bar groups are likewise set by position, from 0 to 5.
            eBar.Groups(0).Text = "Invoicing"
            eBar.Groups(1).Text = "Orders"
            eBar.Groups(2).Text = "Quotes"
            eBar.Groups(3).Text = "Contract Ids"
            eBar.Groups(4).Text = "Received"
            eBar.Groups(5).Text = "Receivals"
        ElseIf mLang = "s" Then
            Me.Text = "RobotNet - Requests de Clientes"
            Me.MainMenu0K.Tools("miEncCli").SharedProps().Caption = "Opciones"
            Me.MainMenu0K.Tools("miAddNewCli").SharedProps().Caption = "Adiciona nuevo Cliente"
            Me.MainMenu0K.Tools("miAddNewForn").SharedProps().Caption = "Adiciona nuevo Provedor"
            Me.MainMenu0K.Tools("miAddNewProd").SharedProps().Caption = "Adiciona nuevo Producto"
            Me.MainMenu0K.Tools("miMapas").SharedProps().Caption = "Impression de Listados"
            Me.MainMenu0K.Tools("miBase").SharedProps().Caption = "Main Files"
            Me.MainMenu0K.Tools("miBaseCli").SharedProps().Caption = "Fichero de Clientes"
            Me.MainMenu0K.Tools("miBaseSupp").SharedProps().Caption = "Fichero de Provedores"
            Me.MainMenu0K.Tools("miBaseProd").SharedProps().Caption = "Products File"
            Me.MainMenu0K.Tools("miBaseTab").SharedProps().Caption = "Miscellaneous Tables"
            Me.MainMenu0K.Tools("miBaseTabBan").SharedProps().Caption = "Banks"
            Me.MainMenu0K.Tools("miBaseTabMoe").SharedProps().Caption = "Monedas"
            Me.MainMenu0K.Tools("miBaseTabVend").SharedProps().Caption = "Salesmen"
            Me.MainMenu0K.Tools("miBaseTabDesc").SharedProps().Caption = "Descuentos"
            Me.MainMenu0K.Tools("miBaseTabWareh").SharedProps().Caption = "Almacens"
            Me.MainMenu0K.Tools("miBaseTabFam").SharedProps().Caption = "Familias"
            Me.MainMenu0K.Tools("miBaseTabTipos").SharedProps().Caption = "Client Types"
            Me.MainMenu0K.Tools("miBaseTabReg").SharedProps().Caption = "Regiones"
            Me.MainMenu0K.Tools("miBaseTabMet").SharedProps().Caption = "Metodos de Pago"
            Me.MainMenu0K.Tools("miBaseMemos").SharedProps().Caption = "Memos/Notes"
            Me.MainMenu0K.Tools("miUtil").SharedProps().Caption = "Utilities"
            Me.MainMenu0K.Tools("miUtilEmail").SharedProps().Caption = "Email"
            Me.MainMenu0K.Tools("miUtilCalc").SharedProps().Caption = "Calculadora"
            Me.MainMenu0K.Tools("miUtilCalend").SharedProps().Caption = "Calendar"
            Me.MainMenu0K.Tools("miUtilLang").SharedProps().Caption = "Linguagen"
            Me.MainMenu0K.Tools("miUtilLangPort").SharedProps().Caption = "Portugués"
            Me.MainMenu0K.Tools("miUtilLangEng").SharedProps().Caption = "Inglés"
            Me.MainMenu0K.Tools("miUtilLangSpa").SharedProps().Caption = "Espanhol"
            Me.MainMenu0K.Tools("miUtilLangFre").SharedProps().Caption = "Francés"
            Me.MainMenu0K.Tools("miUtilConfig").SharedProps().Caption = "Localizacione de la Base de Dados"
            Me.MainMenu0K.Tools("miHelp").SharedProps().Caption = "Ayuda"
            Me.MainMenu0K.Tools("miHelpManual").SharedProps().Caption = "Manual"
            Me.MainMenu0K.Tools("miWebPage").SharedProps().Caption = "Pagina en la Internet"
            Me.MainMenu0K.Tools("miHelpReadme").SharedProps().Caption = "Leia-me (Readme)"
            Me.MainMenu0K.Tools("miHelpVersion").SharedProps().Caption = "Version"

            Toolbar1.Toolbars(0).Tools("Help").SharedProps.Caption = "Ayuda"
            Toolbar1.Toolbars(0).Tools("Supplier").SharedProps.Caption = "Prov"
            Toolbar1.Toolbars(0).Tools("Calend").SharedProps.Caption = "Calen"
            Toolbar1.Toolbars(0).Tools("Remarks").SharedProps.Caption = "Remarks"
            Toolbar1.Toolbars(0).Tools("Exit").SharedProps.Caption = "Salida"


            Me.ContextK80.MenuItems(0).Text = "Nuevo Request"
            Me.ContextK80.MenuItems(1).Text = "Ver un Request"
            Me.ContextK80.MenuItems(2).Text = "Print"
            Me.ContextK80.MenuItems(4).Text = "Borrar un Request"
            Me.ContextK80.MenuItems(6).Text = "Mudar la Situacion"
            Me.ContextK80.MenuItems(7).Text = "Cambiar un Request"
            Me.ContextK80.MenuItems(8).Text = "Mudar el Cliente"
            Me.ContextK80.MenuItems(9).Text = "Annotaciones"
            Me.ContextK80.MenuItems(10).Text = "Follow Ups"
            Me.ContextK80.MenuItems(12).Text = "Pesquisar"
            Me.ContextK80.MenuItems(13).Text = "Cambia la Sequencia"

            Me.ContextK80.MenuItems(1).MenuItems(0).Text = "Cabecera"
            Me.ContextK80.MenuItems(1).MenuItems(1).Text = "Detales"
            Me.ContextK80.MenuItems(2).MenuItems(0).Text = "Formulario del Request c/Discuentos"
            Me.ContextK80.MenuItems(2).MenuItems(1).Text = "Formulario del Request s/Discuentos"
            Me.ContextK80.MenuItems(2).MenuItems(3).Text = "Documento en Word"
            Me.ContextK80.MenuItems(2).MenuItems(4).Text = "Catalogo"
            Me.ContextK80.MenuItems(12).MenuItems(0).Text = "Request"
            Me.ContextK80.MenuItems(12).MenuItems(1).Text = "Client"
            Me.ContextK80.MenuItems(12).MenuItems(2).Text = "Fecha"
            Me.ContextK80.MenuItems(13).MenuItems(0).Text = "Request"
            Me.ContextK80.MenuItems(13).MenuItems(1).Text = "Client"
            Me.ContextK80.MenuItems(13).MenuItems(2).Text = "Fecha"


            Me.Grid1.Cols(1).Caption = "Aut"
            Me.Grid1.Cols(2).Caption = "Client"
            Me.Grid1.Cols(3).Caption = "Fecha"
            Me.Grid1.Cols(4).Caption = "Number"
            Me.Grid1.Cols(5).Caption = "Nombre"
            Me.Grid1.Cols(6).Caption = "Stat"
            Me.Grid1.Cols(7).Caption = "Vend"
            Me.Grid1.Cols(8).Caption = "Moneda"
            Me.Grid1.Cols(9).Caption = "Value"
            Me.Grid1.Cols(10).Caption = "Cor"
            Me.Grid1.Cols(11).Caption = "Ref"

            eBar.Groups(0).Text = "Invoicecion"
            eBar.Groups(1).Text = "Requests"
            eBar.Groups(2).Text = "Ofiertas"
            eBar.Groups(3).Text = "Contract Ids"
            eBar.Groups(4).Text = "Recibido"
            eBar.Groups(5).Text = "A Recibir"
        End If

    End Function

    ''' <summary>
    ''' Closing the form hands control to RobotNet.Exit_Query. The CancelEventArgs is not passed
    ''' along, so nothing inside that call can set e.Cancel for this close.
    ''' </summary>
    Private Sub PCFF80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        RobotNet.Exit_Query()
    End Sub

    ''' <summary>
    ''' Builds one five-line message, joining the lines with carriage return plus line feed (Chr(13)
    ''' &amp; Chr(10)), and sets it as Grid1's tooltip. The text is Portuguese and this method takes
    ''' no language argument, so set_prompts has no effect on it. Like set_prompts, it returns
    ''' Nothing.
    ''' </summary>
    Public Function xSetTooltips()
        Dim w_Mensagem As String
        w_Mensagem = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & Chr(13) & Chr(10)
        w_Mensagem = w_Mensagem & "ou então carregue na tecla direita do rato para ver esse menu. " & Chr(13) & Chr(10)
        w_Mensagem = w_Mensagem & "Opcionalmente pode usar uma das teclas correspondentes às opções" & Chr(13) & Chr(10)
        w_Mensagem = w_Mensagem & "a que já está habituado em versões anteriores do programa: F5, F6, F7" & Chr(13) & Chr(10)
        w_Mensagem = w_Mensagem & "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        Me.ToolTip1.SetToolTip(Me.Grid1, w_Mensagem)
    End Function

    ''' <summary>
    ''' Styles the grid so the highlight shows only while it has focus, with a solid focus rectangle
    ''' on a DarkSeaGreen background. It then stores the mode "Docs" and an active-grid flag in
    ''' RobotNet's shared fields, where any code reading those fields will see them.
    ''' </summary>
    Private Sub miArquivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miArquivo.Click
        Me.Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        RobotNet.mFunction = "Docs"
        RobotNet.mGridActive = True
    End Sub

    ''' <summary>
    ''' The steps must run in order: create the temporary MDB, fill it through xExtraiDados, then
    ''' check the result. The path is plain concatenation, so mTempFolder must already end with a
    ''' folder separator. If mResult is anything other than "1", nothing further happens and no
    ''' message is shown.
    ''' </summary>
    Public Function xPrintCat()
        w_file = RobotNet.mTempFolder & "T0000PR4.mdb"
        RobotNet3.xCriaMDB(w_file)
        xExtraiDados()
        If ElteVan.RobotNet.mResult = "1" Then
            ' PCFOPE is opened EXCLUSIVE, its order is set to the PCFOPE tag, and it is reindexed
            ' before the seek, so the lookup runs on a freshly rebuilt order.
            RobotNetX.XUSE(RobotNet.fPCFOPE, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_Reindex()

            ' The seek key is always exactly four characters: mOper is padded with spaces and then
            ' cut. For example, "AB" becomes "AB  " and "ABCDE" becomes "ABCD", so the key length
            ' matches a four-character index key.
            sx_Seek(Mid$(RobotNet.mOper & Space(4), 1, 4))
            ' On a match, the six shared column labels mCol1 to mCol6 are copied into O_LABEL1 to
            ' O_LABEL6. Both branches call sx_Close, so the exclusively opened table is released
            ' whether or not a record was found.
            If sx_Found() Then
                sx_PutString("O_LABEL1", RobotNet.mCol1)
                sx_PutString("O_LABEL2", RobotNet.mCol2)
                sx_PutString("O_LABEL3", RobotNet.mCol3)
                sx_PutString("O_LABEL4", RobotNet.mCol4)
                sx_PutString("O_LABEL5", RobotNet.mCol5)
                sx_PutString("O_LABEL6", RobotNet.mCol6)
                sx_Close()
            Else
                sx_Close()
            End If

            ' The report path is plain concatenation, so mPath8 needs a trailing separator. The
            ' subreport, filter and sort fields are cleared so nothing set earlier carries into
            ' this report. Trim drops the title's trailing space when mNumber is empty, so ""
            ' produces a title without it.
            ElteVan.RobotNet.mReport = ElteVan.RobotNet.mPath8 & "CR_PCFPRO4.rpt"
            ElteVan.RobotNet.mSubRep = ""
            ElteVan.RobotNet.mPrtFilter = ""
            ElteVan.RobotNet.mChangeSeq = False
            ElteVan.RobotNet.mSelectedSort = ""
            ElteVan.RobotNet.mRepName = Trim("Especificações para o Orçamento " & RobotNet.mNumber)
            ' The cursor is reset before either the error message box or the modal dialog appears.
            Me.Cursor = System.Windows.Forms.Cursors.Default

            ' If the .rpt file is missing, a critical message names the full path and the form
            ' stays open. CRPrint is constructed with no arguments, so every report field above
            ' must already be set before this check.
            If System.IO.File.Exists(ElteVan.RobotNet.mReport) = False Then
                MsgBox("Report " & ElteVan.RobotNet.mReport & " does not exist", MsgBoxStyle.Critical)
            Else
                Dim frm = New CRPrint()
                ' ShowDialog blocks until the print dialog closes. The dialog is disposed first,
                ' then this list form, so a successful print ends with the list form gone.
                frm.ShowDialog()
                frm.Dispose()
                Me.Dispose()
            End If
        End If
    End Function

End Class
