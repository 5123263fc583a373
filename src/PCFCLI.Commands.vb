' Gives the client list form its menu commands, its double-click actions and its scroll bar. Most
' menu handlers only arm the grid: they give Grid2 a visible focus style, store an action name in
' RobotNet.mFunction and set RobotNet.mGridActive. A later double-click sends that action to
' xDecideWhatToDo. That method reads the record pointer from the selected row and opens the
' matching dialog or runs the client-data sequence. The sort, find and discover commands change
' shared RobotNet state and redraw the grid with Show_Data. The scroll bar turns its position into
' a record through CodeBase and shows that record in a tooltip.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class PCFCLI
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Sets mCallFrom to "C" and then opens the discover dialog. Work goes on only if
    ''' RobotNet.mFilter is not empty once the dialog has closed. The client table is opened in
    ''' "SHARE" mode and ordered by tag PCFCLI2, which is the same tag the scroll bar uses for
    ''' sequence 2. The filter is then run as a query. Every path returns True, so callers cannot
    ''' tell a match from a miss by the return value.
    ''' </summary>
    Public Function xDescobre() As Object


        RobotNet.mCallFrom = "C"
        Dim f As New PCFCLI_Descobre
        f.ShowDialog()
        If RobotNet.mFilter <> "" Then
            Dim mResult As Object
            mResult = RobotNetX.XUSE(RobotNet.fPCFCLI, "SHARE")

            Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFCLI2"))

            ' A count of zero means no record matched. The table is closed, the user is warned and
            ' mFilter is cleared, so the failed sequence is not left as the current filter.
            If Apollo.ApolloAPI.sx_Query(RobotNet.mFilter) = 0 Then
                Apollo.ApolloAPI.sx_Close()
                MsgBox("Nao encontra nenhum nome com essa sequência de characters", MsgBoxStyle.Exclamation)
                RobotNet.mFilter = ""
                Return True
            End If

            ' The table is closed on this path as well before the grid is redrawn. mPointerP1 is
            ' reset to 0, the same reset the sort-sequence commands do before they call Show_Data.
            Apollo.ApolloAPI.sx_Close()

            RobotNet.mPointerP1 = 0
            Show_Data()

            Return True

        End If
        Return True
    End Function
	
	''' <summary>
	''' Runs only while a menu command has armed the grid and a data row, not a fixed header row, is
	''' selected. mGridActive is not cleared here, so each further double-click repeats the same
	''' action until another command replaces mFunction.
	''' </summary>
	Private Function xDecideWhatToDo() As Object
		'UPGRADE_WARNING: Couldn't resolve default property of object RobotNet.mPointerP2. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		'UPGRADE_WARNING: Couldn't resolve default property of object Grid2.GetData(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		If RobotNet.mGridActive = True And Grid2.Row >= Grid2.Rows.Fixed Then
			
			' The grid's last column holds the record pointer. It is later passed to
			' xLoadClientData and to sx_Go for "Memorize", so every action works on the row under
			' the cursor.
			RobotNet.mPointerP2 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
			'Set grid so that it is not highlighted
			Grid2.FocusRect = FocusRectEnum.None
			Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
			Grid2.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
			Grid2.ShowCursor = False
			
			' Only the "View" branch sets this flag, so the grid is redrawn after the client card
			' closes but not after any other action.
			Dim mShowData As Object = False
			If RobotNet.mFunction = "View" Then
				Dim f As New PCFCLI_Ficha
				f.ShowDialog()
				mShowData = True
			ElseIf RobotNet.mFunction = "Orders" Then 
				Dim f As New PCFCLI_Encomendas
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Invoices" Then 
				Dim f As New PCFFCT_Invoices_de_Cliente
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Trans" Then 
				Dim f As New PCFCLI_Transacções
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Print" Then 
				' A mTab5 value of "AD" blocks "Print", "Generic" and "Account". The early return
				' skips the dialog, but the grid has already been given its unarmed style above.
				If RobotNet.mTab5 = "AD" Then
                    MsgBox("Access not allowed", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
					Return True
				Else
               	' The client is loaded first from mPointerP2. Six calculation steps follow, with
               	' xCalcTotais last before the print. The "Generic" branch runs the same sequence
               	' and then shows a form instead of printing.
               	RobotNet2.xLoadClientData(RobotNet.mPointerP2)
                    RobotNet2.xCalcLetras()
                    RobotNet2.xReceivables()
                    RobotNet2.xInvoiced()
                    RobotNet2.xComprasUltAno()
                    RobotNet2.xGuiasPending()
                    RobotNet2.xPendingOrders()
                    RobotNet2.xCalcTotais()
                    RobotNet2.xPrintFichaCli()
				End If
			ElseIf RobotNet.mFunction = "Generic" Then 
				If RobotNet.mTab5 = "AD" Then
                    MsgBox("Access not allowed", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
					Return True
				Else
                    RobotNet2.xLoadClientData(RobotNet.mPointerP2)
                    RobotNet2.xCalcLetras()
                    RobotNet2.xReceivables()
                    RobotNet2.xInvoiced()
                    RobotNet2.xComprasUltAno()
                    RobotNet2.xGuiasPending()
                    RobotNet2.xPendingOrders()
                    RobotNet2.xCalcTotais()
					Dim f As New PCFCLI_Generic_Info
					f.ShowDialog()
				End If
			ElseIf RobotNet.mFunction = "Account" Then 
				If RobotNet.mTab5 = "AD" Then
                    MsgBox("Access not allowed", MsgBoxStyle.Exclamation, RobotNet.mSystemName)
					Return True
				Else
					Dim f As New PCFCLI_Current_Account
					f.ShowDialog()
				End If
			ElseIf RobotNet.mFunction = "Local" Then 
				Dim f As New PCFCLI_Addresses
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Remarks" Then 
				Dim f As New PCFCLI_Notes
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Ficha" Then 
				Dim f As New PCF282_Print_Cli_Instructions
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Sales" Then 
				' mFunction is overwritten with "Cli" before the form opens. It is set back to
				' "Sales" afterwards, so the next double-click shows the totals again.
				RobotNet.mFunction = "Cli"
				Dim f As New PCFGRA_162_Totais_de_Sales
				f.ShowDialog()
				RobotNet.mFunction = "Sales"
			ElseIf RobotNet.mFunction = "Docs" Then 
				' "Docs", "Orc", "Activities", "Discounts" and "Address" all set mCallFrom to "C"
				' before their dialog opens, as xDescobre and xPesquisa do. "Discounts" also sets
				' mSubFunction to "C".
				RobotNet.mCallFrom = "C"
				Dim f As New PCFSYS_List_Documents
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Orc" Then 
				RobotNet.mCallFrom = "C"
				Dim f As New PCFCLI_Orçamentos
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Activities" Then 
				RobotNet.mCallFrom = "C"
				Dim f As New PCFCLI_Activities_List
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Consulta" Then 
				Dim f As New PCFCLI_Inquiry
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Discounts" Then 
				RobotNet.mCallFrom = "C"
				RobotNet.mSubFunction = "C"
				Dim f As New PCFTAB_Descontos
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Address" Then 
				RobotNet.mCallFrom = "C"
				Dim f As New PCFCLI_Address_Label
				f.ShowDialog()
			ElseIf RobotNet.mFunction = "Memorize" Then 
				Dim mResult As Object
                ' Opens the client table in "RW" mode, while xDescobre uses "SHARE". It moves to
                ' the selected record, reads C_CLIENT and closes the table before the code goes to
                ' the clipboard.
                mResult = RobotNetX.XUSE(RobotNet.fPCFCLI, "RW")
										
				Apollo.ApolloAPI.sx_Go(RobotNet.mPointerP2)
				Dim mCOD As String = Apollo.ApolloAPI.sx_GetString("C_CLIENT")
				Apollo.ApolloAPI.sx_Close()
				
				Clipboard.SetDataObject(mCOD)
                ' xLang takes one text per language, and its result is stored in the shared mMsg
                ' before it is shown.
                RobotNet.mMsg = RobotNet.xLang("Código de Cliente Copydo para o Clibboard", "Client Code copied to clipboard", "Codido de Cliente Copydo para el clipboard", "???")
                MsgBox(RobotNet.mMsg, MsgBoxStyle.Information)
			Else
                ' Any mFunction value with no branch above is shown to the user by name, followed
                ' by a localized "not defined" suffix.
                MsgBox(RobotNet.mFunction & RobotNet.xLang(" não definida", " not defined", "no esta definida", "???"), MsgBoxStyle.OKOnly)
            End If
            If mShowData Then Show_Data()
        End If
        Return True
    End Function
	
	''' <summary>
	''' Escape clears the shared mFilter before it disposes the form, so a filter set by xDescobre
	''' does not outlast the form.
	''' </summary>
	Private Sub PCFCLI_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		If e.KeyCode = Keys.Escape Then
			RobotNet.mFilter = ""
			Me.Dispose()
			Exit Sub
		End If
	End Sub
	
	''' <summary>
	''' A double-click is the only place here where an armed menu action actually runs.
	''' </summary>
	Private Sub Grid2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
		xDecideWhatToDo()
	End Sub
	
	''' <summary>
	''' Turns the scroll value into a fraction by dividing by 91 and rounding to two places. For
	''' example, a value of 30 gives 30/91 = 0.3297, which becomes 0.33, and a value of 91 gives
	''' 1.00. The record at that position becomes mPointerP1, and its key fields appear in the
	''' scroll bar's tooltip.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As ScrollEventArgs) Handles VScroll1.Scroll
		Dim mNewValue As Object = e.NewValue
		'UPGRADE_WARNING: Couldn't resolve default property of object mNewValue,. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Dim mRecNum As Object = RobotNet.Round(mNewValue / 91, 2)
		
		' A new CodeBase session is opened on every scroll event, and the client file is opened in
		' it. mSeqP chooses tag PCFCLI1, PCFCLI2 or PCFCLI3, so the position follows the current
		' sort order.
		cb = CodeBase.code4init
		db = CodeBase.d4open(cb, RobotNet.fPCFCLI)
        Select Case RobotNet.mSeqP
            Case 1
                Tag = CodeBase.d4tag(db, "PCFCLI1")
            Case 2
                Tag = CodeBase.d4tag(db, "PCFCLI2")
            Case 3
                Tag = CodeBase.d4tag(db, "PCFCLI3")
        End Select
		
		CodeBase.d4tagSelect(db, Tag)
		
		'UPGRADE_WARNING: Couldn't resolve default property of object mRecNum. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		rc = CodeBase.d4positionSet(db, mRecNum)
		
		' Only the record number is stored here. The grid is redrawn later in VScroll1_MouseUp,
		' once the thumb is released, not on every scroll step.
		RobotNet.mPointerP1 = CodeBase.d4recNo(db)
		
		Dim mValue As Object
		Dim mValue2 As Object
		Dim mField As Integer
		
		' The tooltip matches the sort: code and name for sequence 1, name alone for 2, and C_SIN
		' and name for 3. CR LF puts the two values on separate lines, and only the name is
		' trimmed.
		Select Case RobotNet.mSeqP
            Case 1
                mField = CodeBase.d4field(db, "C_CLIENT")
                mValue = CodeBase.f4str(mField)
                mField = CodeBase.d4field(db, "C_NAME")
                mValue2 = CodeBase.f4str(mField)
                ToolTip1.SetToolTip(Me.VScroll1, (mValue & Chr(13) & Chr(10)) & Trim(mValue2))

            Case 2
                mField = CodeBase.d4field(db, "C_NAME")
                mValue = CodeBase.f4str(mField)
                ToolTip1.SetToolTip(Me.VScroll1, Trim(mValue))
            Case 3
                mField = CodeBase.d4field(db, "C_SIN")
                mValue = CodeBase.f4str(mField)
                mField = CodeBase.d4field(db, "C_NAME")
                mValue2 = CodeBase.f4str(mField)
                ToolTip1.SetToolTip(Me.VScroll1, (mValue & Chr(13) & Chr(10)) & Trim(mValue2))

        End Select

		' Ends the CodeBase session started at the top of this handler, so every scroll event
		' opens and releases its own session.
		rc = CodeBase.code4initUndo(cb)
		
		' Marks that a scroll has just happened, for code that reads mAfterScroll.
		mAfterScroll = True

	End Sub
	
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        ' Redraws the grid from the mPointerP1 value set during scrolling.
        Show_Data()

    End Sub

    ''' <summary>
    ''' PageUp and PageDown go to the form's own paging routines; any other key is left to the grid.
    ''' </summary>
    Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown
		Select Case e.KeyCode
			Case Keys.PageUp
				Page_Up()
			Case Keys.PageDown
				Page_Down()
		End Select
	End Sub
	
	''' <summary>
	''' mCallFrom is set to "C", and callers set mFindInd ("Cod", "Nom" or "Sin") before this runs.
	''' Unlike xDescobre, the grid is redrawn every time, whatever the search dialog did.
	''' </summary>
	Public Function xPesquisa() As Object
		RobotNet.mCallFrom = "C"
		Dim f As New PCFCLI_Pesquisa
		f.ShowDialog()
        Show_Data()
        Return True

	End Function
	
    Private Sub PCFCLI_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Giving the grid focus whenever the form is activated lets PageUp and PageDown reach
        ' Grid2_KeyDown.
        Grid2.Focus()

    End Sub
	
	''' <summary>
	''' Opens the new-client dialog, and the grid is not redrawn afterwards.
	''' </summary>
	Private Sub mxAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mxAdd.Click
		Dim f As New PCFCLI_New
		f.ShowDialog()
	End Sub
	
	''' <summary>
	''' All the arming handlers follow this pattern: a highlight with focus, a solid focus rectangle
	''' and a DarkSeaGreen focus colour show that a double-click will now run the chosen action.
	''' </summary>
	Private Sub mxView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxView.Click

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

		RobotNet.mFunction = "View"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxEnc.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Orders"
		RobotNet.mGridActive = True

	End Sub
	
	Private Sub mxInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxInv.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Invoices"
		RobotNet.mGridActive = True
		
	End Sub
	
	Private Sub mxOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxOrc.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Orc"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxPrintLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintLista.Click
		Dim f As New PCFCLI_Imprime
		f.ShowDialog()
	End Sub
	
	Private Sub mxPrintContacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintContacts.Click
		Dim f As New PCFMAP_CLI_Imprime_Contacts
		f.ShowDialog()
	End Sub
	
	Private Sub mxPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFicha.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Print"
		RobotNet.mGridActive = True
		
	End Sub
	
	Private Sub mxPrintlabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintlabels.Click
		Dim f As New PCFCLI_Labels
		f.ShowDialog()
	End Sub
	
	Private Sub mxPrintAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintAddress.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Address"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxGenerica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGenerica.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Generic"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatus.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Account"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxLocais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxLocais.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Local"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxMem.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Memorize"
		RobotNet.mGridActive = True
	End Sub

    ''' <summary>
    ''' mSeqP values 1, 2 and 3 match tags PCFCLI1, PCFCLI2 and PCFCLI3 in the scroll handler. The
    ''' pointer is reset to 0 so the redraw starts fresh in the new order.
    ''' </summary>
    Private Sub mxSeqCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqCode.Click
		RobotNet.mSeqP = 1
        RobotNet.mPointerP1 = 0
		Show_Data()

    End Sub
	
	Private Sub mxSeqName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqName.Click
		RobotNet.mSeqP = 2
        RobotNet.mPointerP1 = 0
		Show_Data()

	End Sub
	
	Private Sub mxSeqContrib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqContrib.Click
		RobotNet.mSeqP = 3
        RobotNet.mPointerP1 = 0
		Show_Data()
	End Sub
	
	Private Sub mxTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxTot.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        ' The "Sales" branch of xDecideWhatToDo briefly swaps this value for "Cli" and then sets
        ' it back.
        RobotNet.mFunction = "Sales"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxDesct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDesct.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Discounts"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxArquivo.Click
     Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

		RobotNet.mFunction = "Docs"
		RobotNet.mGridActive = True
	End Sub
	
	Private Sub mxCRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxCRM.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

		RobotNet.mFunction = "Activities"
		RobotNet.mGridActive = True
		
	End Sub
	
	''' <summary>
	''' Arms the "Consulta" action, which opens PCFCLI_Inquiry on double-click.
	''' </summary>
	Private Sub mxConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Consulta"
		RobotNet.mGridActive = True
	End Sub
	
	''' <summary>
	''' Each find command sets only the search key in mFindInd and leaves the dialog and the redraw
	''' to xPesquisa.
	''' </summary>
	Private Sub mxFindCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindCode.Click
		RobotNet.mFindInd = "Cod"
        xPesquisa()

    End Sub
	
	Private Sub mxFindName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindName.Click
		RobotNet.mFindInd = "Nom"
		xPesquisa()

	End Sub
	
	Private Sub mxDescobre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDescobre.Click
        ' Return value is ignored, since xDescobre returns True on every path.
        xDescobre()
		
	End Sub
	
	Private Sub mxFindContrib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindContrib.Click
		RobotNet.mFindInd = "Sin"
		xPesquisa()

	End Sub
	
    Private Sub mxTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxTrans.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        RobotNet.mFunction = "Trans"
        RobotNet.mGridActive = True
    End Sub
	
    ''' <summary>
    ''' Opens the financial print dialog straight away, without arming the grid or refreshing it
    ''' afterwards.
    ''' </summary>
    Private Sub mxPrintFinanceiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFinanceiro.Click
        Dim F As New PCFMAP_CLI_Print_Financeiro
        F.ShowDialog()

    End Sub
End Class
