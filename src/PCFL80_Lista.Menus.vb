' Holds the menu and navigator-bar handlers for the client-orders list form. Most menu items do
' not act at once: each puts Grid1 into a visible selection style, records the chosen action as a
' text code in mFunction and sets mGridActive, so the action waits for whatever code reads those
' fields. Expanding a navigator group resets mPointer and sets the filter and next program code
' for that group. Clicking a node either changes mEncFilter and reloads through Show_Data, opens a
' test dialog, or builds an Access database with ADOX.
Imports PureComponents.Navigator
Imports PureComponents.Renderer
Imports System.Drawing
Imports System.IO
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic
Imports System.Net.Mail
Imports System.Runtime.InteropServices.Marshal
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs Exit_Query on every close; e.Cancel is never set here, so this handler never stops the
    ''' form from closing.
    ''' </summary>
    Private Sub PCFL80_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '
        ' Fim de programa
        '
        Call Exit_Query()
    End Sub

#Region " Tooltips "

    Public Function xSetTooltips()

    End Function

#End Region

    ''' <summary>
    ''' Shared pattern: always highlight, draw a solid focus rectangle and tint the focused cell
    ''' dark sea green so the user sees the grid is waiting for a row choice. Only the mFunction
    ''' text differs between these handlers, and that text is what tells the actions apart.
    ''' </summary>
    Private Sub miPrintLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintLabels.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print Labels"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Records "Print List Labels", which is a different code from "Print Labels", so the two
    ''' strings must stay distinct.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print List Labels"
        mGridActive = True
    End Sub

    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArquivo.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Docs"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' The theme handlers change only eBar's appearance and leave grid and filter state untouched.
    ''' </summary>
    Private Sub XP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles XP.Click
        eBar.Theme = NavigatorTheme.XP
    End Sub

    Private Sub Messager_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Messager.Click
        eBar.Theme = NavigatorTheme.Messager
    End Sub

    ''' <summary>
    ''' The Outlook item maps to the Office2003 navigator theme.
    ''' </summary>
    Private Sub Outlook_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Outlook.Click
        eBar.Theme = NavigatorTheme.Office2003
    End Sub

    Private Sub miEnvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Envio"
        mGridActive = True
    End Sub

#Region " Bar Code "

    ''' <summary>
    ''' mGrupo is taken from the group caption, so the comparisons below depend on the exact caption
    ''' text, including case.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As Group) Handles eBar.AfterGroupExpand

        '________________________________________________________________________________________
        '
        '   Executa quando se faz Expand force a Grupo
        '________________________________________________________________________________________
        '
        mGrupo = oGroup.Text
        ' Resetting mPointer and marking mLast as "L80" happens for every group, before any
        ' caption is matched.
        mPointer = 0
        mLast = "L80"

        '
        ' Muda Filtros para o grupo principal
        '
        If mGrupo = "Invoicing" Then
            ' For example, expanding "Quotations" sets mOrcFilter to "All" and m_next_prg to
            ' "PCFK80". A caption that matches no branch leaves every filter and m_next_prg as
            ' they were.
            mInvFilter = "All"
            m_next_prg = "PCF180"
        ElseIf mGrupo = "Client Orders" Then
            mEncFilter = "All"
            m_next_prg = "PCFL80"
        ElseIf mGrupo = "Quotations" Then
            mOrcFilter = "All"
            m_next_prg = "PCFK80"
        ElseIf mGrupo = "Received" Then
            mRecFilter = "All"
            m_next_prg = "PCF580"
        ElseIf mGrupo = "Receivables" Then
            mCRFilter = "All"
            m_next_prg = "PCF590"
        ElseIf mGrupo = "Purchases" Then
            ' The four supplier-side groups all reset the same mForFilter and differ only in
            ' m_next_prg.
            mForFilter = "All"
            m_next_prg = "PCF280"
        ElseIf mGrupo = "Supplier Orders" Then
            mForFilter = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Payments" Then
            mForFilter = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "Payables" Then
            mForFilter = "All"
            m_next_prg = "PCF770"
        End If

    End Sub

    ''' <summary>
    ''' The node caption chooses the case, and mPointer is reset before that choice, even for test
    ''' nodes.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As EventArgs, ByVal oNode As Node) Handles eBar.NodeMouseClick
        '_______________________________________________________________________________
        '
        ' Muda Filtros para cada Node
        '_______________________________________________________________________________
        mPointer = 0
        Select Case oNode.Text
            ' The three filter nodes only set mEncFilter and reload; the "Pending" caption is
            ' stored as the shorter code "Pend".
            Case "All"                   ' Opcao de Modo=All ENC-000
                mEncFilter = "All"
                '
                ' Gather Data from Table
                '
                Call Show_Data()

            Case "Pending"                ' Opcao de Modo=Pend ENC-000
                mEncFilter = "Pend"
                '
                ' Gather Data from Table
                '
                Call Show_Data()

            Case "Closed"                ' Opcao de Modo=Pagos
                mEncFilter = "Closed"
                '
                ' Gather Data from Table
                '
                Call Show_Data()

            ' Each test entry opens its form modally, so this handler does not return until the
            ' dialog closes. Every Case is its own scope, which lets each one declare its own t.
            Case "Teste 1 Gera Código"
                Dim t As New Teste_01_Gera_Codigo
                t.ShowDialog()

            Case "Teste 2 Bitmaps"
                Dim t As New Teste_02_Send_SMS
                t.ShowDialog()

            Case "Teste 3 Grids"
                Dim t As New Teste3
                t.ShowDialog()

            Case "Teste 4 Print VB Refs"
                Dim t As New PCFGRA_162_Totais_de_Sales
                t.ShowDialog()

            Case "Teste 5 Word"
                Dim t As New Teste_05_Word
                t.ShowDialog()

            Case "Teste 6 Velocidade"
                Dim t As New PCFSYS_InternetSpeed
                t.ShowDialog()

            Case "Teste 7 Open SSL"
                Dim t As New Teste_07_Open_SSL
                t.ShowDialog()

            Case "Teste 8 AS400"
                Dim t As New Teste_08_AS400
                t.ShowDialog()

            Case "Teste 9 xHarbour"
                Dim t As New Teste_09_xHarbour
                t.ShowDialog()

            Case "Teste A Cria Database"
                Dim t As New PCFSYS_Registo
                t.ShowDialog()

            Case "Teste B Lawson Access"
                Dim t As New PCFPRO_Leon
                t.ShowDialog()

            ' The existing file is deleted first because Catalog.Create raises an error when the
            ' target database already exists. Engine Type=5 selects the Jet 4.0 file format.
            Case "Teste X Cria MDB"
                MsgBox("Vai criar um ficheiro C:\NewMDB.mdb usando o ADOX Catalog", MsgBoxStyle.Information)
                If System.IO.File.Exists("c:\NewMDB.mdb") Then
                    System.IO.File.Delete("c:\NewMDB.mdb")
                End If
                Dim cat As New ADOX.Catalog
                Dim connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\NewMDB.mdb;Jet OLEDB:Engine Type=5"
                cat.Create(connStr)
                ' Closing the catalog's connection releases the new file, so the next test can
                ' open it.
                CType(cat.ActiveConnection, ADODB.Connection).Close()
                MsgBox("File c:\NewMDB.mdb foi criado!")

            ' Expects c:\NewMDB.mdb to exist already, normally created by "Teste X".
            Case "Teste Y Cria Tabela"
                MsgBox("Vai criar uma tabela Produtos no ficheiro C:\NewMDB.mdb usando o ADOX Catalog", MsgBoxStyle.Information)

                Dim cn As New ADODB.Connection
                Dim cat As New ADOX.Catalog
                Dim tbl As New ADOX.Table

                '// Build connection string.
                Dim connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                    "Data Source=c:\NewMDB.mdb"

                '// Open the Catalog.
                cn.Open(connStr)
                ' cn.Open sits before the Try, so a failed open leaves no connection to close.
                ' After a successful open, Finally closes the connection even when an append
                ' fails, for example when Products already exists.
                Try
                cat.ActiveConnection = cn

                '// Create table
                tbl.Name = "Products"

                '// Add Fields.
                tbl.Columns.Append("Codigo", ADOX.DataTypeEnum.adWChar, 16)
                tbl.Columns.Append("Name", ADOX.DataTypeEnum.adWChar, 50)
                ' Descr and Foto are long types, a memo for text and a binary field that could
                ' hold an image, so they take no size argument.
                tbl.Columns.Append("Descr", ADOX.DataTypeEnum.adLongVarWChar)
                tbl.Columns.Append("Price1", ADOX.DataTypeEnum.adDouble)
                tbl.Columns.Append("Price2", ADOX.DataTypeEnum.adDouble)
                tbl.Columns.Append("Foto", ADOX.DataTypeEnum.adLongVarBinary)

                '// Append a primary key.
                tbl.Keys.Append("PrimaryKey", ADOX.KeyTypeEnum.adKeyPrimary, "Codigo")

                '// Append table to catalog.
                cat.Tables.Append(tbl)
                tbl = Nothing

                Finally
                cn.Close()
                End Try
                cn = Nothing

                MsgBox("Tabela Produtos adicionada ao c:\NewMDB.mdb!")

            Case "Teste C POS"
                Dim t As New Teste_11_POS
                t.ShowDialog()

            Case "Teste D Memos"
                Dim t As New Teste_10_Memos
                t.ShowDialog()

            ' Any caption not listed above, including a renamed node, ends up here and shows its
            ' text in an error box.
            Case Else
                MsgBox("Teste desconhecido " & oNode.Text, MsgBoxStyle.Critical)

        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Focus returns to Grid1 each time the form becomes active, such as after a test dialog
    ''' closes.
    ''' </summary>
    Private Sub PCFL80_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        '__________________________________________
        '
        '   Entra para a linha inicial
        '__________________________________________
        '
        Grid1.Focus()
    End Sub


    Private Sub miPending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPending.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' This mFunction value "Pending" is separate from the node filter code "Pend"; the two are
        ' stored in different fields.
        mFunction = "Pending"
        mGridActive = True
    End Sub

    Private Sub miContaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miContaCorr.Click
        Grid1.HighLight = HighLightEnum.Always
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Records the "Account" action with the same grid selection style as the other menu items.
        mFunction = "Account"
        mGridActive = True
    End Sub
End Class
