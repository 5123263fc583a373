' Relabels the order-list window for a language code: the form title, the keyed tools of the main
' menu manager, the first toolbar's buttons, the context menu and its submenus, the grid's column
' headers and the groups of eBar. set_prompts is the only member here and holds all the text. It
' reads no state and only writes captions, so calling it twice with the same code gives the same
' result as calling it once. It reaches every control through fields of this partial form, so it
' can run only after those controls have been created; before that, each access would throw a
' NullReferenceException.
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a one-letter language code and writes the matching captions in place. The test is a
    ''' plain string comparison against "e" and "s". Any other value falls through both tests and
    ''' leaves every caption as it was, so the screen keeps showing whatever language was applied
    ''' last.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        ' Each branch overwrites only the items it names. An item named in this branch but not in
        ' the other keeps its old text when the other code is used later. Both branches name the
        ' same items, so switching between "e" and "s" replaces every caption either one sets.
        If mLang = "e" Then
            ' The window title is the only item set on the form itself; everything after it goes
            ' through a control field.
            Me.Text = "RobotNet - Client Orders"
            ' Menu tools are looked up by string key, not by position, so reordering tools in the
            ' menu does not affect these lines. A key the manager does not hold is not caught at
            ' compile time and fails only when this line runs. SharedProps holds the settings
            ' shared by every instance of a tool, so one assignment relabels that tool wherever it
            ' is placed.
            MainMenu0L.Tools("miEncCli").SharedProps.Caption = "Options"
            MainMenu0L.Tools("miAddNewCli").SharedProps.Caption = "Add new Client"
            MainMenu0L.Tools("miAddNewForn").SharedProps.Caption = "Add new Supplier"
            MainMenu0L.Tools("miAddNewProd").SharedProps.Caption = "Add new Product"
            MainMenu0L.Tools("miMapas").SharedProps.Caption = "Reports"
            ' Pending, all, late and completed each have an items entry and an orders entry. The
            ' eight entries reuse the same two captions, so a wording change meant for one group
            ' has to be made on its own line, and made again for each group that should follow it.
            MainMenu0L.Tools("miPend").SharedProps.Caption = "Pending Orders"
            MainMenu0L.Tools("miitemsPend").SharedProps.Caption = "List of Order Items"
            MainMenu0L.Tools("miEncPend").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miAll").SharedProps.Caption = "All Orders"
            MainMenu0L.Tools("miitemsAll").SharedProps.Caption = "List of Order Items"
            MainMenu0L.Tools("miEncAll").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miLate").SharedProps.Caption = "Late Orders"
            MainMenu0L.Tools("miitemsLate").SharedProps.Caption = "List of Order Items"
            MainMenu0L.Tools("miEncLate").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miComp").SharedProps.Caption = "Completed Orders"
            MainMenu0L.Tools("miitemsComp").SharedProps.Caption = "List of Order Items"
            MainMenu0L.Tools("miEncComp").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miWaitProc").SharedProps.Caption = "Orders Waiting to be Processed"
            MainMenu0L.Tools("miBase").SharedProps.Caption = "Basic Files"
            MainMenu0L.Tools("miBaseCli").SharedProps.Caption = "Clients File"
            MainMenu0L.Tools("miBaseSupp").SharedProps.Caption = "Suppliers File"
            MainMenu0L.Tools("miBaseProd").SharedProps.Caption = "Products File"
            MainMenu0L.Tools("miBaseTab").SharedProps.Caption = "Miscellaneous Tables"
            MainMenu0L.Tools("miBaseTabBan").SharedProps.Caption = "Banks"
            MainMenu0L.Tools("miBaseTabMoe").SharedProps.Caption = "Currencies"
            MainMenu0L.Tools("miBaseTabVend").SharedProps.Caption = "Salespeople"
            MainMenu0L.Tools("miBaseTabDesc").SharedProps.Caption = "Discounts"
            MainMenu0L.Tools("miBaseTabWareh").SharedProps.Caption = "Warehouses"
            MainMenu0L.Tools("miBaseTabFam").SharedProps.Caption = "Families"
            MainMenu0L.Tools("miBaseTabTipos").SharedProps.Caption = "Client Types"
            MainMenu0L.Tools("miBaseTabReg").SharedProps.Caption = "Regions"
            MainMenu0L.Tools("miBaseTabMet").SharedProps.Caption = "Payment Methods"
            MainMenu0L.Tools("miBaseMemos").SharedProps.Caption = "Memos/Miscellaneous Remarks"
            MainMenu0L.Tools("miUtil").SharedProps.Caption = "Utilities"
            MainMenu0L.Tools("miUtilEmail").SharedProps.Caption = "Send Mail"
            MainMenu0L.Tools("miUtilMessage").SharedProps.Caption = "Send Message"
            MainMenu0L.Tools("miUtilCalc").SharedProps.Caption = "Calculator"
            MainMenu0L.Tools("miUtilCalend").SharedProps.Caption = "Calendar"
            MainMenu0L.Tools("miUtilLang").SharedProps.Caption = "Language"
            ' The language choices are relabelled on every switch as well, so their text follows
            ' the branch that last ran rather than staying fixed.
            MainMenu0L.Tools("miUtilLangPort").SharedProps.Caption = "Portuguese"
            MainMenu0L.Tools("miUtilLangEng").SharedProps.Caption = "English"
            MainMenu0L.Tools("miUtilLangSpa").SharedProps.Caption = "Spanish"
            MainMenu0L.Tools("miUtilLangFre").SharedProps.Caption = "Franch"
            MainMenu0L.Tools("miUtilConfig").SharedProps.Caption = "Database Location"
            MainMenu0L.Tools("miUtilMelhores").SharedProps.Caption = "Best Clients"
            MainMenu0L.Tools("miHelp").SharedProps.Caption = "Help"
            MainMenu0L.Tools("miHelpManual").SharedProps.Caption = "Manual"
            MainMenu0L.Tools("miWebPage").SharedProps.Caption = "Web Page"
            MainMenu0L.Tools("miHelpReadme").SharedProps.Caption = "Readme"
            MainMenu0L.Tools("miHelpVersion").SharedProps.Caption = "Version"


            ' Only the first toolbar of Toolbar1 is touched, and only the five tools named by key.
            ' Any other button on it, or on any other toolbar, keeps its current caption.
            Toolbar1.Toolbars(0).Tools("Help").SharedProps.Caption = "Help"
            Toolbar1.Toolbars(0).Tools("Supplier").SharedProps.Caption = "Supp"
            Toolbar1.Toolbars(0).Tools("Calend").SharedProps.Caption = "Calen"
            Toolbar1.Toolbars(0).Tools("Remarks").SharedProps.Caption = "Notes"
            Toolbar1.Toolbars(0).Tools("Exit").SharedProps.Caption = "Exit"

            ' The context menu is addressed by position, not by key, so these numbers must match
            ' the order of ContextL80's items. Inserting or removing an item shifts every later
            ' index, so these lines would caption the wrong entry, or throw an
            ' ArgumentOutOfRangeException past the end of the collection. Top-level positions 3,
            ' 5, 9 and 12 are never captioned here, so they keep their designer text.
            ContextL80.MenuItems(0).Text = "Add New Order"
            ContextL80.MenuItems(1).Text = "View an Order"
            ContextL80.MenuItems(2).Text = "Print"
            ContextL80.MenuItems(4).Text = "Delete an Order"
            ContextL80.MenuItems(6).Text = "Change the Client"
            ContextL80.MenuItems(7).Text = "Remarks"
            ContextL80.MenuItems(8).Text = "Order Totals"
            ContextL80.MenuItems(10).Text = "Search"
            ContextL80.MenuItems(11).Text = "Change View Sequence"
            ContextL80.MenuItems(13).Text = "Document Scanning"

            'File
            ContextL80.MenuItems(0).MenuItems(0).Text = "Order for an existing Client"
            ContextL80.MenuItems(0).MenuItems(2).Text = "Create Order from a Quote"

            'View
            ContextL80.MenuItems(1).MenuItems(0).Text = "Header"
            ContextL80.MenuItems(1).MenuItems(1).Text = "Details"


            'Print
            ContextL80.MenuItems(2).MenuItems(0).Text = "Order Form"
            ContextL80.MenuItems(2).MenuItems(1).Text = "Word Document"
            ContextL80.MenuItems(2).MenuItems(2).Text = "Order Status"
            ' Index 3 is skipped. Entries 4 and 5 are captioned in both branches.
            ContextL80.MenuItems(2).MenuItems(4).Text = "Print a Barcode"
            ContextL80.MenuItems(2).MenuItems(5).Text = "Barcodes for a Document"

            'Search
            ContextL80.MenuItems(10).MenuItems(0).Text = "Order"
            ContextL80.MenuItems(10).MenuItems(1).Text = "Client"
            ContextL80.MenuItems(10).MenuItems(2).Text = "Date"

            'View Sequence
            ContextL80.MenuItems(11).MenuItems(0).Text = "Order"
            ContextL80.MenuItems(11).MenuItems(1).Text = "Client"
            ContextL80.MenuItems(11).MenuItems(2).Text = "Date"


            'Order List Flexgrid
            Grid1.Cols(1).Caption = "Client"
            Grid1.Cols(2).Caption = "Date"
            Grid1.Cols(3).Caption = "Number"
            Grid1.Cols(4).Caption = "Name"
            Grid1.Cols(5).Caption = "Sta"
            Grid1.Cols(6).Caption = "Local"
            Grid1.Cols(7).Caption = "Sales"
            Grid1.Cols(8).Caption = "Currency"
            Grid1.Cols(9).Caption = "Value"
            Grid1.Cols(10).Caption = "Ref"

            ' eBar groups are set by position 0 to 5, so eBar must hold at least six groups when
            ' this runs. Any group past the sixth keeps its text.
            eBar.Groups(0).Text = "Invoicing"
            eBar.Groups(1).Text = "Orders"
            eBar.Groups(2).Text = "Quotes"
            eBar.Groups(3).Text = "Received"
            eBar.Groups(4).Text = "Receivals"
            eBar.Groups(5).Text = "Tests"

        ElseIf mLang = "s" Then
            ' This branch covers the same items as the English branch. Whatever it leaves out keeps
            ' its current text, as noted above the English branch.
            Me.Text = "RobotNet - Requests de Clientes"
            MainMenu0L.Tools("miEncCli").SharedProps.Caption = "Opciones"
            MainMenu0L.Tools("miAddNewCli").SharedProps.Caption = "Adiciona nuevo Cliente"
            MainMenu0L.Tools("miAddNewForn").SharedProps.Caption = "Adiciona nuevo Provedor"
            MainMenu0L.Tools("miAddNewProd").SharedProps.Caption = "Adiciona nuevo Producto"
            MainMenu0L.Tools("miMapas").SharedProps.Caption = "Impression de Listados"
            MainMenu0L.Tools("miPend").SharedProps.Caption = "Encomendas Pendientes"
            MainMenu0L.Tools("miitemsPend").SharedProps.Caption = "List of Itens de Requests"
            MainMenu0L.Tools("miEncPend").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miAll").SharedProps.Caption = "All Orders"
            MainMenu0L.Tools("miitemsAll").SharedProps.Caption = "List of Itens de Requests"
            MainMenu0L.Tools("miEncAll").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miLate").SharedProps.Caption = "Delayed Orders"
            MainMenu0L.Tools("miitemsLate").SharedProps.Caption = "List of Itens de Requests"
            MainMenu0L.Tools("miEncLate").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miComp").SharedProps.Caption = "Orders Completed"
            MainMenu0L.Tools("miitemsComp").SharedProps.Caption = "List of Itens de Requests"
            MainMenu0L.Tools("miEncComp").SharedProps.Caption = "List of Orders"
            MainMenu0L.Tools("miWaitProc").SharedProps.Caption = "Orders Waiting to be Processed"
            MainMenu0L.Tools("miBase").SharedProps.Caption = "Main Files"
            MainMenu0L.Tools("miBaseCli").SharedProps.Caption = "Clients File"
            MainMenu0L.Tools("miBaseSupp").SharedProps.Caption = "Suppliers File"
            MainMenu0L.Tools("miBaseProd").SharedProps.Caption = "Products File"
            MainMenu0L.Tools("miBaseTab").SharedProps.Caption = "Miscellaneous Tables"
            MainMenu0L.Tools("miBaseTabBan").SharedProps.Caption = "Banks"
            MainMenu0L.Tools("miBaseTabMoe").SharedProps.Caption = "Monedas"
            MainMenu0L.Tools("miBaseTabVend").SharedProps.Caption = "Salesmen"
            MainMenu0L.Tools("miBaseTabDesc").SharedProps.Caption = "Descuentos"
            MainMenu0L.Tools("miBaseTabWareh").SharedProps.Caption = "Almacens"
            MainMenu0L.Tools("miBaseTabFam").SharedProps.Caption = "Familias"
            MainMenu0L.Tools("miBaseTabTipos").SharedProps.Caption = "Client Types"
            MainMenu0L.Tools("miBaseTabReg").SharedProps.Caption = "Regiones"
            MainMenu0L.Tools("miBaseTabMet").SharedProps.Caption = "Metodos de Pago"
            MainMenu0L.Tools("miBaseMemos").SharedProps.Caption = "Memos/Notes"
            MainMenu0L.Tools("miUtil").SharedProps.Caption = "Utilities"
            MainMenu0L.Tools("miUtilEmail").SharedProps.Caption = "Email"
            MainMenu0L.Tools("miUtilMessage").SharedProps.Caption = "Enviar Mensaje"
            MainMenu0L.Tools("miUtilCalc").SharedProps.Caption = "Calculadora"
            MainMenu0L.Tools("miUtilCalend").SharedProps.Caption = "Calendar"
            MainMenu0L.Tools("miUtilLang").SharedProps.Caption = "Language"
            MainMenu0L.Tools("miUtilLangPort").SharedProps.Caption = "Português"
            MainMenu0L.Tools("miUtilLangEng").SharedProps.Caption = "Inglês"
            MainMenu0L.Tools("miUtilLangSpa").SharedProps.Caption = "Espanhol"
            MainMenu0L.Tools("miUtilLangFre").SharedProps.Caption = "Francês"
            MainMenu0L.Tools("miUtilConfig").SharedProps.Caption = "Database Location"
            MainMenu0L.Tools("miUtilMelhores").SharedProps.Caption = "Mejores Clientes"
            MainMenu0L.Tools("miHelp").SharedProps.Caption = "Help"
            MainMenu0L.Tools("miHelpManual").SharedProps.Caption = "Manual"
            MainMenu0L.Tools("miWebPage").SharedProps.Caption = "Pagina en la Internet"
            MainMenu0L.Tools("miHelpReadme").SharedProps.Caption = "Leia-me (Readme)"
            MainMenu0L.Tools("miHelpVersion").SharedProps.Caption = "Version"

            ' As in the English branch, only these five keyed tools on the first toolbar change.
            ' "Calen" is written with the same text by both branches.
            Toolbar1.Toolbars(0).Tools("Help").SharedProps.Caption = "Ayuda"
            Toolbar1.Toolbars(0).Tools("Supplier").SharedProps.Caption = "Prov"
            Toolbar1.Toolbars(0).Tools("Calend").SharedProps.Caption = "Calen"
            Toolbar1.Toolbars(0).Tools("Remarks").SharedProps.Caption = "Remarks"
            Toolbar1.Toolbars(0).Tools("Exit").SharedProps.Caption = "Salida"

            ' These are the same positions as in the English branch: 0, 1, 2, 4, 6, 7, 8, 10, 11
            ' and 13. If ContextL80 gains or loses an item, both branches must be shifted
            ' together, or the two languages will caption different entries.
            ContextL80.MenuItems(0).Text = "Nuevo Request"
            ContextL80.MenuItems(1).Text = "Ver un Request"
            ContextL80.MenuItems(2).Text = "Print"
            ContextL80.MenuItems(4).Text = "Borrar un Request"
            ContextL80.MenuItems(6).Text = "Mudar el Cliente"
            ContextL80.MenuItems(7).Text = "Annotaciones"
            ContextL80.MenuItems(8).Text = "Total de Requests"
            ContextL80.MenuItems(10).Text = "Pesquisar"
            ContextL80.MenuItems(11).Text = "Cambia la Sequencia"
            ContextL80.MenuItems(13).Text = "Escaneo de Documentos"


            'Pasta
            ContextL80.MenuItems(0).MenuItems(0).Text = "Padido para un Clinte ya Existente"
            ContextL80.MenuItems(0).MenuItems(2).Text = "Cria Request a partir de una Oferta"

            'Ver
            ContextL80.MenuItems(1).MenuItems(0).Text = "Cabecera"
            ContextL80.MenuItems(1).MenuItems(1).Text = "Detales"


            'Imprimir
            ContextL80.MenuItems(2).MenuItems(0).Text = "Formulario del Request"
            ContextL80.MenuItems(2).MenuItems(1).Text = "Documento en Word"
            ContextL80.MenuItems(2).MenuItems(2).Text = "Situacione del Request"
            ' The print submenu again skips position 3 and sets 4 and 5, matching the English
            ' branch entry for entry.
            ContextL80.MenuItems(2).MenuItems(4).Text = "Imprimir un Codigo de Barras"
            ContextL80.MenuItems(2).MenuItems(5).Text = "Codigos de Barras para un Documento"


            'Pesquisar
            ContextL80.MenuItems(10).MenuItems(0).Text = "Request"
            ContextL80.MenuItems(10).MenuItems(1).Text = "Client"
            ContextL80.MenuItems(10).MenuItems(2).Text = "Fecha"

            'Ordem
            ContextL80.MenuItems(11).MenuItems(0).Text = "Request"
            ContextL80.MenuItems(11).MenuItems(1).Text = "Client"
            ContextL80.MenuItems(11).MenuItems(2).Text = "Fecha"


            'Order List Flexgrid
            Grid1.Cols(1).Caption = "Client"
            Grid1.Cols(2).Caption = "Fecha"
            Grid1.Cols(3).Caption = "Number"
            Grid1.Cols(4).Caption = "Nombre"
            Grid1.Cols(5).Caption = "Stat"
            Grid1.Cols(6).Caption = "Local"
            Grid1.Cols(7).Caption = "Vend"
            Grid1.Cols(8).Caption = "Moneda"
            Grid1.Cols(9).Caption = "Value"
            Grid1.Cols(10).Caption = "Ref"

            ' The six eBar groups end the list. As with every control above, an item this method
            ' does not name is neither reset nor cleared when the language changes.
            eBar.Groups(0).Text = "Invoicecion"
            eBar.Groups(1).Text = "Requests"
            eBar.Groups(2).Text = "Ofiertas"
            eBar.Groups(3).Text = "Recibido"
            eBar.Groups(4).Text = "A Recibir"
            eBar.Groups(5).Text = "Tests"

        End If
    End Function

End Class
