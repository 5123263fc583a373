' Handles the commands of a document-items screen: its buttons, its key presses and its
' context-menu items. Many commands do not act at once. The V, M, E and Z keys and the serial and
' label menu items put the grid into a highlighted selection mode by setting mGridActive and
' storing a command name in mFunction. Pressing Enter then calls xDecideWhatToDo, which takes the
' current row's record number and runs the stored command, while Escape cancels the mode and
' restores the grid's normal look. Table access always follows the same order: XUSE opens a table,
' sx_ calls work on the open table, and sx_Close releases it.
Imports System.Data
Imports Microsoft.Office.Interop
Imports Apollo.ApolloAPI
Partial Public Class PCF120
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ShowDialog blocks, so Dispose runs only after the header screen has been closed.
    ''' </summary>
    Private Sub btnHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeader.Click
        Me.Hide()
        Dim F_PCFCNF0 As New PCF112
        F_PCFCNF0.ShowDialog()
        Me.Dispose()   ' hidden while the next screen was open; disposed now, as first written (Mono: a disposed owner breaks that screen's menus)

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
 
        ' Items can be added only while the document status is "A". After the add dialog closes,
        ' the grid is reloaded so the new item appears.
        If RobotNet.mStatus = "A" Then
            Dim F_PCFMOVadd As New PCF122
            F_PCFMOVadd.ShowDialog()
            Get_PcfMov_Items()
        Else
            MsgBox("Document is closed. Cannot add new items.", MsgBoxStyle.Information)
        End If


    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
    
        ' An open document (status "A") cannot be printed, which is the reverse of the rule for
        ' adding items.
        If RobotNet.mStatus = "A" Then MsgBox("Document is Open - cannot be printed.", MsgBoxStyle.Critical) : Exit Sub
        ' Reads R_FORM_FCT from the first record of the configuration table. A non-blank value is
        ' taken as the path of a customized print layout.
        XUSE(RobotNet.fPCFCNF2, "SHARE")
        sx_GoTop()

        'Verificar se existe mapeamento "Customizado"
        RobotNet.mReport = Trim(sx_GetString("R_FORM_FCT"))
        sx_Close()
        ' A custom layout prints with xPrintDoc("X","1") only if its file exists. A missing file
        ' gives a warning and falls back to the standard call, the same one used when no layout is
        ' set.
        If Trim(RobotNet.mReport) <> "" Then ' Existe definição para um mapeamento Customizado
            'Verificar se o fichiero existe
            If System.IO.File.Exists(RobotNet.mReport) = True Then
                Call RobotNet2.xPrintDoc("X", "1")
            Else
                MsgBox("Customized document file does not exist:" + vbCrLf + Trim(RobotNet.mReport), MsgBoxStyle.Critical)
                RobotNet2.xPrintDoc("1", "1")
            End If
        Else
            RobotNet2.xPrintDoc("1", "1")
        End If
    End Sub
    ''' <summary>
    ''' Escape disposes the form directly instead of hiding it.
    ''' </summary>
    Private Sub PCFL23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If

        Exit Sub

    End Sub
    ''' <summary>
    ''' Letter commands accept both upper and lower case by testing each letter twice.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim mChar As Short = Asc(e.KeyChar)
        ' Character 27 is Escape. It cancels any pending command and returns the grid to its
        ' unhighlighted look.
        If mChar = 27 Then
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        ElseIf e.KeyChar = "/" Then
            ' The context menu opens at a fixed point on the form, not at the current cell.
            Dim newPoint As New Point(550, 300)

            Context120.Show(Me, newPoint)
            Exit Sub
        End If ' Aqui, activar o menú dos documentos

        ' Enter does nothing unless a command has first been chosen with a letter key or a menu
        ' item.
        If mChar = 13 Then
            If mGridActive = True Then
                Call xDecideWhatToDo()
            End If

        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
                ' The A key opens the add dialog and reloads the grid after it closes.
                Dim F_PCFMOVadd As New PCF122
                F_PCFMOVadd.ShowDialog()
                Get_PcfMov_Items()

            ElseIf e.KeyChar = "V" Or e.KeyChar = "v" Then
                ' HighLight 2, FocusRect 3 and the DarkSeaGreen focus colour mark the selection
                ' mode. The same block is repeated for every command that waits for a row.
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "View Item"

            ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Modify Item"

            ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Delete Item"

            ElseIf e.KeyChar = "T" Or e.KeyChar = "t" Then
                ' T shows the totals dialog straight away, with no row selection.
                Dim mF As New PCFL29_Totais
                mF.ShowDialog()

            ElseIf e.KeyChar = "Z" Or e.KeyChar = "z" Then
                Grid1.HighLight = 2
                Grid1.FocusRect = 3
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                mGridActive = True
                mFunction = "Memorize Product code"

            ElseIf e.KeyChar = "N" Or e.KeyChar = "n" Then
                ' N opens the new-product dialog straight away.
                Dim F_PCFPRO_Novo As New PCFPRO_Novo
                F_PCFPRO_Novo.ShowDialog()


        End If

        Exit Sub

    End Sub
    ''' <summary>
    ''' Runs the command stored in mFunction against the grid's current row. Every path leaves
    ''' through the mX label at the end.
    ''' </summary>
    Function xDecideWhatToDo()
        Dim mItemRec As Object
        Dim mProduct As Object
        Dim mLoc As Object
        Dim mDate As Object

        ' Rows below Rows.Fixed are header rows, so a command is ignored while the cursor sits on
        ' a header.
        If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then
            If mFunction = "Modify Item" Or mFunction = "Delete Item" Then
                ' The year is compared as text. For example, "2015" is greater than "2010", so a
                ' 2015 document whose status is not "A" cannot be modified or deleted, while a
                ' 2009 document passes this check whatever its status.
                If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
                    MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
                    GoTo mX
                End If
            End If

            ' The last grid column holds the item's record number. The selection mode is cleared
            ' before any dialog opens, so the grid is back to normal when control returns.
            mMovRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mGridActive = False
            Grid1.FocusRect = 0
            Grid1.HighLight = 0
            Grid1.FocusRect = 0
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Serials" Then
                Dim F_PCF123_S As PCF123_Serial_Numbers
                F_PCF123_S = New PCF123_Serial_Numbers
                F_PCF123_S.ShowDialog()
            End If
            If mFunction = "Modify Item" Then
                Dim F_PCFMOVmod As PCF124_Modify
                F_PCFMOVmod = New PCF124_Modify
                F_PCFMOVmod.ShowDialog()
                Get_PcfMov_Items()
            End If
            ' View opens the same form as Modify but does not reload the grid afterwards.
            If mFunction = "View Item" Then
                Dim F_PCFMOVmod As PCF124_Modify
                F_PCFMOVmod = New PCF124_Modify
                F_PCFMOVmod.ShowDialog()
            End If

            If mFunction = "Delete Item" Then

                If Mid(DTOS(mInvDt), 1, 4) > "2010" And mStatus <> "A" Then
                    MsgBox("Document closed: cannot be changed.", MsgBoxStyle.Critical)
                    GoTo mX
                End If


                ' Every field needed afterwards is read before sx_Delete, because the record is
                ' gone once it is deleted.
                If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    XUSE(RobotNet.fPCFMOV, "RW")
                    sx_Go(mMovRec)
                    ' The record number is kept so the log entry can name the deleted record.
                    mItemRec = sx_RecNo() 'Guardando registo
                    mNumber = sx_GetString("A_NUMBER")
                    mType = sx_GetString("A_DOC_TP")
                    mProduct = Trim(sx_GetString("A_PRODUCT"))
                    mLoc = sx_GetString("A_LOC")
                    mQuant = sx_GetDouble("A_QUANT")
                    mDate = xx_GetDateString("A_DATE")
                    Dim mCabo As String = sx_GetString("A_CABO")
                    sx_Delete()
                    sx_Close()
                    'Actualizar Pó
                    xUpdatePro("Del", mProduct, mType, mQuant, mLoc, mDate)

                    ' Items flagged A_CABO = "S" only get a message here.
                    If mCabo = "S" Then
                        'Actualizar no Ficheno de Rolos
                        MsgBox("Update stocks on the Reels file is not implemented yet. Sorry.")
                    End If

                    xLog("DELETED", "CLIENT DOCUMENT ITEM", mNumber, mItemRec, mProduct) 'Recuperar a descrição do artigo para 6º O



                    ' The document's totals are recalculated from its remaining items before the
                    ' grid is reloaded.
                    xCalcDocCli(mNumber)
                    Get_PcfMov_Items()
                End If
            End If

            ' The comparison ignores case because the Z key stores "Memorize Product code" with a
            ' lowercase c, which a plain = test would not match.
            If String.Equals(mFunction, "Memorize Product Code", StringComparison.OrdinalIgnoreCase) Then
                XUSE(RobotNet.fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim mProd = sx_GetString("A_PRODUCT")
                sx_Close()
                ' Copies the item's product code to the clipboard for pasting elsewhere.
                Clipboard.SetDataObject(mProd)
            End If

            If mFunction = "Print Barras G" Then
                XUSE(RobotNet.fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim mDoc = sx_GetString("A_NUMBER")
                Dim mLine = sx_GetString("A_LINHA")
                sx_Close()
                ' The G label uses CR_PCFL73G.rpt from mPath8. The filter limits the report to
                ' this document number and line.
                mReport = mPath8 + "CR_PCFL73G.rpt"
                mPrtFilter = "{pcfmov.A_NUMBER}='" + mDoc + "' and {pcfmov.A_LINHA}='" + mLine + "'"
                mSubRep = ""
                mChangeSeq = False

                mRepName = "Labels"
                ' The wait cursor stays on while the print dialog runs modally and is reset when
                ' it closes.
                Cursor = Cursors.WaitCursor
                Dim F_CRObjecto As CRPrint
                F_CRObjecto = New CRPrint
                F_CRObjecto.ShowDialog()
                Cursor = Cursors.Default
            End If


            If mFunction = "Print Barras P" Then
                XUSE(RobotNet.fPCFMOV, "SHARE")
                sx_Go(mMovRec)
                Dim mDoc = sx_GetString("A_NUMBER")
                Dim mLine = sx_GetString("A_LINHA")
                sx_Close()

                ' Same as the G label except for the report file, CR_PCFL73.rpt.
                mReport = mPath8 + "CR_PCFL73.rpt"
                mPrtFilter = "{pcfmov.A_NUMBER}='" + mDoc + "' and {pcfmov.A_LINHA}='" + mLine + "'"
                mSubRep = ""
                mChangeSeq = False

                mRepName = "Labels"
                Cursor = Cursors.WaitCursor
                Dim F_CRObjecto As CRPrint
                F_CRObjecto = New CRPrint
                F_CRObjecto.ShowDialog()
                Cursor = Cursors.Default
            End If

        End If
mX:

    End Function
    ''' <summary>
    ''' KeyValue 118, 117 and 116 are F7, F6 and F5. Each opens its screen modally and stops further
    ''' key handling.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        'Mostrar a ficha do artigo off-line
        If e.KeyValue = 118 Then
            Dim F_PCFPRO_LISTA As New PCFPRO_Lista
            F_PCFPRO_LISTA.ShowDialog
            Exit Sub
        End If
        'Mostrar a ficha do fornecedor off-line
        If e.KeyValue = 117 Then
            Dim F_PCFFOR As New PCFFOR
            F_PCFFOR.ShowDialog
            Exit Sub
        End If
        'Mostrar a ficha do cliente off-line
        If e.KeyValue = 116 Then
            Dim F_PCFCLI As New PCFCLI
            F_PCFCLI.ShowDialog
            Exit Sub
        End If
       
    End Sub
    Function xSetTooltips()

    End Function
    Private Sub m1Pending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Looks up the client mCliCode by the PCFCLI1 index and stores the found record number in
        ' mPointerP2 before the orders screen opens.
        XUSE(RobotNet.fPCFCLI, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCLI1"))
        sx_Seek(mCliCode)
        mPointerP2 = sx_RecNo()
        sx_Close()
        Dim F_PCFCLI_Encomendas As New PCFCLI_Encomendas
        F_PCFCLI_Encomendas.ShowDialog()

    End Sub

    Private Sub m1Serial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1Serial.Click
        ' Arms serial-number mode. Enter on an item row then opens the serial-number form.
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Serials"

    End Sub


    Private Sub miLabelG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLabelG.Click
        ' Arms the G label print for the row picked next.
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Print Barras G"
    End Sub

    Private Sub miLabelP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLabelP.Click
        ' Arms the P label print for the row picked next.
        Grid1.HighLight = 2
        Grid1.FocusRect = 3
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Print Barras P"
    End Sub

End Class
