' Handles the product list's commands from the toolbar, the grid's keys, double-clicks and
' context-menu items. Most commands "arm" a mode by storing its name in mFunction, setting
' mGridActive and turning on a green focus highlight. A later Enter or double-click on a data row
' then runs xDecideWhatToDo, which reads that row's record pointer into mPointerP2 and opens the
' dialog for the armed mode. Other commands act at once: closing the form, paging, searching
' through xPesquisa, or opening a dialog. Enter or a double-click does nothing until a mode has
' been armed.
Imports System.Array
Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid
Imports C1.C1Schedule
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Excel = Microsoft.Office.Interop.Excel
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Lista
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Closes the form on "Return", arms the Generic mode on "GenericProd" and pages on "Pg Up"/"Pg
    ''' Dn". Every other key goes to the shared xToolBar1Click together with the toolbar, the
    ''' context menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Return" Then
            ' Both filter values are cleared before disposing, the same pair that the Escape paths
            ' of the two key handlers below clear.
            Filter = ""
            mFilterPro = ""
            Dispose()
            Exit Sub
        End If
        If e.Tool.Key = "GenericProd" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Generic"
            mGridActive = True
            Exit Sub
        End If
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        End If
        xToolBar1Click(Toolbar1, e.Tool.Key, ContextMenuStrip1, Me)
    End Sub

    ''' <summary>
    ''' Letters are matched in either case, so "v" and "V" both arm View. Escape works in two steps:
    ''' while a mode is armed, it only disarms it and restores the normal focus colour; a second
    ''' Escape, or one with no mode armed, clears the filters and closes the form.
    ''' </summary>
    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        Dim mKey As Int16
        ' Asc gives the character code, and Keys.Escape (27) and Keys.Enter (13) have the same
        ' values as the ASCII codes, so the comparisons below work on KeyPress characters.
        mKey = Asc(e.KeyChar)
        If mKey = Keys.Escape Then
            If mGridActive = True Then
                mGridActive = False
                Grid2.FocusRect = FocusRectEnum.None
                Grid2.HighLight = HighLightEnum.Never
                Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
                Exit Sub
            End If
            Filter = ""
            mFilterPro = ""
            Dispose()
            Exit Sub
        End If
        If e.KeyChar = "/" Then
            ' The context menu opens at the fixed point (550, 300) in this form's client
            ' coordinates, whatever the selected row is.
            ContextMenuStrip1.Show(Me, New System.Drawing.Point(550, 300))
            Exit Sub
        End If
        If e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' The new-product dialog is modal, and the grid is not reloaded after it closes.
            Dim fx As New PCFPRO_Novo
            fx.ShowDialog()
            Exit Sub

        End If
        If e.KeyChar = "V" Or e.KeyChar = "v" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "View"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "B" Or e.KeyChar = "b" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Reels"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "T" Or e.KeyChar = "t" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Transactions"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "Q" Or e.KeyChar = "q" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Orders"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "W" Or e.KeyChar = "w" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Warehouse"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "U" Or e.KeyChar = "u" Then
            Dim fx As New PCFPRO_Last
            fx.ShowDialog()
            Exit Sub
        End If
        If e.KeyChar = "Z" Or e.KeyChar = "z" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Memoriza"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "O" Or e.KeyChar = "o" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Orc"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "C" Or e.KeyChar = "c" Then
            ' The search keys only set mFindInd to a field tag ("Cod", "Nom", "Ref", "Gen") and
            ' then open the search dialog through xPesquisa.
            mFindInd = "Cod"
            xPesquisa()
            Exit Sub
        End If
        If e.KeyChar = "N" Or e.KeyChar = "n" Then
            mFindInd = "Nom"
            xPesquisa()
            Exit Sub
        End If
        If e.KeyChar = "R" Or e.KeyChar = "r" Then
            mFindInd = "Ref"
            xPesquisa()
            Exit Sub
        End If
        If e.KeyChar = "G" Or e.KeyChar = "g" Then
            mFindInd = "Gen"
            xPesquisa()
            Exit Sub
        End If
        If e.KeyChar = "D" Or e.KeyChar = "d" Then
            ' "D" runs xDescobre at once, without arming a mode or using the selected row.
            xDescobre()
            Exit Sub
        End If
        If e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' "I" arms the same "Generic" mode as the toolbar's GenericProd tool.
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Generic"
            mGridActive = True
            Exit Sub
        End If
        If e.KeyChar = "P" Or e.KeyChar = "p" Then
            Grid2.HighLight = HighLightEnum.WithFocus
            Grid2.FocusRect = FocusRectEnum.Solid
            Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Capacities"
            mGridActive = True
            Exit Sub
        End If
        ' Enter reaches KeyPress as character 13 and runs whichever mode is armed, just as a
        ' double-click does.
        If mKey = Keys.Enter Then
            xDecideWhatToDo()
        End If
    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        xDecideWhatToDo()
    End Sub


    ''' <summary>
    ''' Acts only when a mode is armed and the current row is below the fixed header rows; otherwise
    ''' it does nothing and returns True. mGridActive is not reset here, so after a dialog closes,
    ''' another Enter or double-click repeats the same mode on the new row.
    ''' </summary>
    Private Function xDecideWhatToDo()
        If mGridActive = True And Grid2.Row >= Grid2.Rows.Fixed Then
            ' The record pointer comes from the grid's last column. With 17 columns, Cols.Count -
            ' 1 is 16, the column that set_prompts captions "Recno".
            mPointerP2 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
            ' The highlight is switched off and the cursor hidden before any dialog opens.
            Grid2.FocusRect = FocusRectEnum.None
            Grid2.HighLight = HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid2.ShowCursor = False
            ' Only the View branch sets this flag, so only the product sheet causes a reload
            ' through Show_Data.
            Dim mRefresh As Object = False
            If mFunction = "View" Then
                Dim f As New PCFPRO_Ficha_Produto()
                f.ShowDialog()
                mRefresh = True
            ElseIf mFunction = "Reels" Then
                Dim f As New PCFPRO_Bobines()
                f.ShowDialog()
            ElseIf mFunction = "Transactions" Then
                Dim f As New PCFPRO_Transacções()
                f.ShowDialog()
            ElseIf mFunction = "Orders" Then
                Dim f As New PCFPRO_Encomendas()
                f.ShowDialog()
            ElseIf mFunction = "Orc" Then
                Dim f As New PCFPRO_Orçamentos()
                f.ShowDialog()
            ElseIf mFunction = "Serials" Then
                ' mMovRec is reset to 0 before the serial-numbers dialog opens.
                mMovRec = 0
                Dim f As New PCF123_Serial_Numbers()
                f.ShowDialog()
            ElseIf mFunction = "Consulta1" Then

            ElseIf mFunction = "Explode" Then
                Dim f As New PCFPRO_Explode_Implode()
                f.ShowDialog()

            ElseIf mFunction = "Implode" Then
                Dim f As New PCFPRO_Explode_Implode()
                f.ShowDialog()

            ElseIf mFunction = "Warehouse" Then
                Dim f As New PCFPRO_Armazens()
                f.ShowDialog()
            ElseIf mFunction = "Label" Then
                ' Opens the product table in "SHARE" mode. A table that is at both BOF and EOF is
                ' empty, so it is closed, a warning is shown and the method returns before the
                ' mRefresh check.
                XUSE(fPCFPRO, "SHARE")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Return True
                End If
                ' Moves to the selected row's record, reads the trimmed product code and closes
                ' the table before the report runs.
                sx_Go(mPointerP2)
                Dim mPromo As Object = Trim(sx_GetString("P_PRODUCT"))
                sx_Close()
                mReport = mPath8 + "CR_PCFLBL.rpt"
                ' Builds the report's selection formula, doubling single quotes inside the code:
                ' the code O'X becomes {pcfpro.P_PRODUCT}='O''X'.
                mPrtFilter = "{pcfpro.P_PRODUCT}='" & Replace(mPromo, "'", "''") & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = ""
                ' The wait cursor stays on while the report dialog is open and is reset after it
                ' closes.
                Me.Cursor = Cursors.WaitCursor
                Dim fr As New CRPrint()
                fr.ShowDialog()
                Me.Cursor = Cursors.Default


            ElseIf mFunction = "Memoriza" Then
                Dim aFile As String
                ' Unlike the Label branch, this opens the table in "RW" mode and copies P_PRODUCT
                ' untrimmed.
                XUSE(fPCFPRO, "RW")
                sx_Go(mPointerP2)
                aFile = sx_GetString("P_PRODUCT")
                sx_Close()
                ' SetDataObject with just a data argument places data on the clipboard that does
                ' not stay there after the application exits.
                Clipboard.SetDataObject(aFile)
                mMsg = xLang("Product Code Copydo para o Clibboard", "Product Code copied to clipboard", "Codigo de Producto Copydo para el clipboard", "???")
                MsgBox(mMsg, MsgBoxStyle.Information)

            ElseIf mFunction = "PMC" Then
                MsgBox("Recalculo do PMC Not Implemented Yet", MsgBoxStyle.Information)
            ElseIf mFunction = "Docs" Then
                mCallFrom = "P"
                Dim f As New PCFSYS_List_Documents()
                f.ShowDialog()
            ElseIf mFunction = "Ultimos" Then
                Dim f As New PCFPRO_Ultimos_Preços()
                f.ShowDialog()
            ElseIf mFunction = "Capacities" Then
                Dim f As New PCFPRO_Capacities()
                f.ShowDialog()
            ElseIf mFunction = "Generic" Then
                If Trim(mContrib) = "502884347" Then
                    Dim f As New PCFPRO_Generic_Info()
                    f.ShowDialog()
                Else
                    Dim f As New PCFPRO_Generic_Info()
                    f.ShowDialog()
                End If
            Else
                ' Any mode name that matches no branch is shown back to the user, followed by the
                ' localized "not defined".
                MsgBox(mFunction + xLang(" não definida", " not defined", "no esta definida", "???"), vbOKOnly)
            End If
            If mRefresh Then
                Show_Data()
            End If
        End If
        ' Always returns True; the callers here ignore the result.
        Return True

    End Function
    ''' <summary>
    ''' PageUp and PageDown produce no KeyPress character, so they are handled here on KeyDown.
    ''' </summary>
    Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub
        End If
        If e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Form-level Escape clears both filters and closes the form without checking mGridActive,
    ''' unlike the grid's KeyPress handler.
    ''' </summary>
    Private Sub PCFPRO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            mFilterPro = ""
            Filter = ""
            Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Shows the search dialog modally and then always reloads the grid with Show_Data, whatever
    ''' the dialog did.
    ''' </summary>
    Public Function xPesquisa()
        Dim fr As New PCFPRO_Pesquisa()
        fr.ShowDialog()
        Show_Data()
        Return True
    End Function



    ''' <summary>
    ''' Sets the form title and grid column captions for "e" (English) or "s" (Spanish); any other
    ''' value leaves them unchanged. Column indexes 1–16 are assumed to exist.
    ''' </summary>
    Public Function set_prompts(ByVal mLang As String)
        If mLang = "e" Then
            Text = "RobotNet - Products File"
            Grid2.Cols(1).Caption = "Code"
            Grid2.Cols(2).Caption = "Description"
            Grid2.Cols(3).Caption = "Stock"
            Grid2.Cols(4).Caption = "Virtual"
            Grid2.Cols(5).Caption = "Price 1"
            Grid2.Cols(6).Caption = "A.C.P."
            Grid2.Cols(7).Caption = "Generic"
            Grid2.Cols(8).Caption = "Supp Ref"
            Grid2.Cols(9).Caption = "Price 2"
            Grid2.Cols(10).Caption = "Price 3"
            Grid2.Cols(11).Caption = "Price 4"
            Grid2.Cols(12).Caption = "Price 5"
            Grid2.Cols(13).Caption = "Price 6"
            Grid2.Cols(14).Caption = "Class"
            Grid2.Cols(15).Caption = "Phot"
            Grid2.Cols(16).Caption = "Recno"
        End If

        If mLang = "s" Then
            Text = "RobotNet - Fichero de Productos"
            Grid2.Cols(1).Caption = "Codigo"
            Grid2.Cols(2).Caption = "Description"
            Grid2.Cols(3).Caption = "Stock"
            Grid2.Cols(4).Caption = "Virtual"
            Grid2.Cols(5).Caption = "Precio 1"
            Grid2.Cols(6).Caption = "P.M.C."
            Grid2.Cols(7).Caption = "Generic"
            Grid2.Cols(8).Caption = "Ref Prov"
            Grid2.Cols(9).Caption = "Precio 2"
            Grid2.Cols(10).Caption = "Precio 3"
            Grid2.Cols(11).Caption = "Precio 4"
            Grid2.Cols(12).Caption = "Precio 5"
            Grid2.Cols(13).Caption = "Precio 6"
            Grid2.Cols(14).Caption = "Recno"
            ' Column 14 is assigned twice in the Spanish set; this second assignment is the
            ' caption that remains.
            Grid2.Cols(14).Caption = "Class"
            Grid2.Cols(15).Caption = "Foto"
            Grid2.Cols(16).Caption = "Recno"

        End If
        Return True
    End Function

    ''' <summary>
    ''' The View menu item arms the same mode as the "V" key.
    ''' </summary>
    Private Sub xiView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiView.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
        Exit Sub
    End Sub

    ''' <summary>
    ''' The orders menu item arms "Orders", like the "Q" key.
    ''' </summary>
    Private Sub xiEnc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiEnc.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orders"
        mGridActive = True
        Exit Sub
    End Sub

    ''' <summary>
    ''' The quotes menu item arms "Orc", like the "O" key.
    ''' </summary>
    Private Sub xiOrc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles xiOrc.Click
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Orc"
        mGridActive = True
        Exit Sub
    End Sub
    ''' <summary>
    ''' Arms "Reels", the same mode the "B" key sets in Grid2_KeyPress.
    ''' </summary>
    Private Sub xiBob_Click(ByVal sender As Object, ByVal e As EventArgs)
        Grid2.HighLight = HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Reels"
        mGridActive = True
        Exit Sub
    End Sub

End Class
