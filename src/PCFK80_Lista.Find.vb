' Lets the user browse quotation records in Grid1 and act on the selected one. The scroll bar
' opens the quotation file, jumps to a relative position under the index chosen by mSeq, and shows
' that record's key in a tooltip; the data itself is reloaded only on mouse release. Menu items
' set mFunction and mGridActive. xDecideWhatToDo then reads the selected row's record number and
' dispatches on mFunction to print, edit, delete or recalculate. Nearly all state passes through
' shared module fields rather than parameters, so each field must be set before the form or
' routine that reads it is called.
#Region " Imports "
Imports Microsoft.Win32

Imports CrystalDecisions.CrystalReports.Engine
Imports C1.C1Pdf
Imports System.IO
Imports Apollo.ApolloAPI
#End Region

Partial Public Class PCFK80_Lista
	Inherits System.Windows.Forms.Form

	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		' eventNewValue is never read after this line; xPos is the new scroll value over 91,
		' rounded to two places (for example 45 gives 0.49), and is passed to d4positionSet as a
		' relative position.
		Dim eventNewValue As Object = eventArgs.NewValue
		Dim xPos As Object = Round(eventArgs.NewValue / 91, 2)
		cb = CodeBase.code4init()
		db = CodeBase.d4open(cb, CStr(fPCFORC))
		' mSeq picks the index tag that matches the grid's current sort order. For a value outside
		' 1 to 4, Me.Tag keeps whatever it held before.
		Select Case mSeq
			Case 1
				Me.Tag = CodeBase.d4tag(db, "PCFORC3")
			Case 2
				Me.Tag = CodeBase.d4tag(db, "PCFORC1")
			Case 3
				Me.Tag = CodeBase.d4tag(db, "PCFORC2")
			Case 4
				Me.Tag = CodeBase.d4tag(db, "PCFORC6")
		End Select
		CodeBase.d4tagSelect(db, Me.Tag)
		rc = CodeBase.d4positionSet(db, xPos)
		' mPointer keeps the record number found at the scrolled position, so later code can go
		' straight to that record.
		mPointer = CodeBase.d4recNo(db)
		Dim xField1 As Object = ""
		Select Case mSeq
			Case 1
				' In the date order, the raw field string stays in xField1 through cDate, while
				' the tooltip shows fDate after date4format.
				Dim xSearchDate As Integer = CodeBase.d4field(db, "K_ORC_DT")
				xField1 = CodeBase.f4str(xSearchDate)
				Dim mWorkDate As Object = ""
				Dim [cDate] As String = CType(xField1, String)
				Dim fDate As String = CType(mWorkDate, String)
				Dim fFormat As String = "DD/MM/CCYY"
				CodeBase.date4format([cDate], fDate, fFormat)
				mWorkDate = fDate
				xField1 = [cDate]
				ToolTip1.SetToolTip(Me.VScroll1, mWorkDate)
			Case 2
				Dim xSearchField As Integer = CodeBase.d4field(db, "K_ORCAM")
				xField1 = CodeBase.f4str(xSearchField)
				ToolTip1.SetToolTip(Me.VScroll1, xField1)
			Case 3
				Dim xSearchField As Integer = CodeBase.d4field(db, "K_CLIENT")
				xField1 = CodeBase.f4str(xSearchField)
				Dim xSearchFieldN As Integer = CodeBase.d4field(db, "K_NAME")
				Dim xField1N As Object = CodeBase.f4str(xSearchFieldN)
				' The client order shows code and name on two lines, using a CR+LF pair.
				ToolTip1.SetToolTip(Me.VScroll1, xField1 & Chr(13) & Chr(10) & Trim(xField1N))
			Case 4
				Dim xSearchField As Integer = CodeBase.d4field(db, "K_REF")
				xField1 = CodeBase.f4str(xSearchField)
				ToolTip1.SetToolTip(Me.VScroll1, xField1)
		End Select

		' The engine is released only after every field string has been copied into locals,
		' because the field handles belong to cb.
		rc = CodeBase.code4initUndo(cb)

		' Only the date and client orders store the scrolled key for later searches; the other
		' orders set only mPointer and mAfterScroll.
		If mSeq = 1 Then
			mSearchDate = xField1
		ElseIf mSeq = 3 Then
			mSearchClient = xField1
		End If
		mAfterScroll = True

	End Sub
	Private Sub Grid1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
		' Paging is handed to Page_Up and Page_Down; the arrow keys below wrap around at the edges
		' of the visible rows.
		If eventArgs.KeyCode = System.Windows.Forms.Keys.PageUp Then
			Page_Up()
		End If
		If eventArgs.KeyCode = System.Windows.Forms.Keys.PageDown Then
			Page_Down()
		End If

		If eventArgs.KeyCode = System.Windows.Forms.Keys.Up Then
			If Grid1.Row = Grid1.TopRow Then
				Grid1.Row = Grid1.BottomRow
			End If
		ElseIf eventArgs.KeyCode = System.Windows.Forms.Keys.Down Then
			If Grid1.Row = Grid1.BottomRow Then
				' Down on the bottom row goes to row 0, while Up on the top row goes to BottomRow.
				Grid1.Row = 0
			End If
		End If
	End Sub

	Private Sub VScroll1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
		' Scroll events only move the pointer and tooltip, so the grid is refreshed once here,
		' when the thumb is released.
		Call Show_Data()
	End Sub

	''' <summary>
	''' The return value is never assigned; the outcome is whether mAction ends True, which triggers
	''' Show_Data at the end. Every Exit Function skips that refresh.
	''' </summary>
	Private Function xDecideWhatToDo() As Object

		Dim mAction As Object
		' Runs only after a menu item has armed the grid, and only when a data row (not a fixed
		' header row) is selected.
		If mGridActive = True And Grid1.Row >= Grid1.Rows.Fixed Then
			' The last grid column holds the record number of the row's quotation.
			mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
			' Undoes the armed look set by the menu handlers, so the grid returns to its normal
			' style before the action runs.
			Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
			Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
			Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

			Grid1.ShowCursor = False
			mAction = False
			XUSE(fPCFORC, "SHARE")
			' Both BOF and EOF true means the file has no records.
			If sx_Bof() And sx_Eof() Then
				sx_Close()
				MsgBox(xLang("File vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
				Exit Function
			End If
			sx_Go(mPointer1)
			Dim xCliCode As Object = sx_GetString("K_CLIENT")
			mCliCode = xCliCode
			mNumber = Trim(sx_GetString("K_ORCAM"))
			mStatus = Trim(sx_GetString("K_STATUS"))
			Dim xAutoriza As Object = Trim(sx_GetString("K_AUTORIZA"))
			sx_Close()
			' Every print route first checks the authorization flag for one specific mContrib
			' value, then recalculates the quotation with xCalcOrcCli.
			If Mid(mFunction, 1, 9) = "Print Orc" Or mFunction = "Print Word" Or mFunction = "Print Cat" Then
				If Trim(mContrib) = "502021535" Then
					If xAutoriza = "?" Then
						MsgBox("Impressão só depois de Orçamento Aprovado", MsgBoxStyle.Exclamation)
						Exit Function
					ElseIf xAutoriza = "x" Then
						MsgBox("Orçamento Não foi Autorizado - Não pode imprimir", MsgBoxStyle.Critical)
						Exit Function
					End If
				End If

				Call xCalcOrcCli(mNumber)
				If Mid(mFunction, 1, 9) = "Print Orc" Then
					Call xCriaOrcHeader()
					If mFunction = "Print Orc P" Then
						' Routes P, 2, 3 and 4 build the item rows with xCriaOrcItens and leave
						' mSubFilter empty. Routes S and E skip that step and instead filter the
						' subreport by quotation number.
						Call xCriaOrcItens(mNumber)
						mReport = mPath8 & "CR_PCFK70.rpt"
						If mContrib = "502012595" Then
							mRepName = "PROPOSTA:"
						Else
							mRepName = "ORÇAMENTO:"
						End If
						mSubFilter = ""
						mSubRep = "Subreport1"
					ElseIf mFunction = "Print Orc S" Then
						mReport = mPath8 & "CR_PCFK70_Spa.rpt"
						mRepName = "OFERTA:"
						mSubFilter = "{pcfite.I_ORCAM}='" & mNumber & "'"
						mSubRep = "Subreport1"
					ElseIf mFunction = "Print Orc E" Then
						mReport = mPath8 & "CR_PCFK70_Eng.rpt"
						mRepName = "QUOTATION:"
						mSubFilter = "{pcfite.I_ORCAM}='" & mNumber & "'"
						mSubRep = "Subreport1"
					ElseIf mFunction = "Print Orc 2" Then
						Call xCriaOrcItens(mNumber)
						mReport = mPath8 & "CR_PCFK71_Por.rpt"
						If mContrib = "502012595" Then
							mRepName = "PROPOSTA:"
						Else
							mRepName = "ORÇAMENTO:"
						End If
						mSubFilter = ""
						mSubRep = "Subreport1"
					ElseIf mFunction = "Print Orc 3" Then
						Call xCriaOrcItens(mNumber)
						mReport = mPath8 & "CR_PCFK73_Por.rpt"
						If mContrib = "502012595" Then
							mRepName = "PROPOSTA:"
						Else
							mRepName = "ORÇAMENTO:"
						End If
						mSubFilter = ""
						mSubRep = "Subreport1"
					ElseIf mFunction = "Print Orc 4" Then
						Call xCriaOrcItens(mNumber)
						mReport = mPath8 & "CR_PCFK74_Por.rpt"
						If mContrib = "502012595" Then
							mRepName = "PROPOSTA:"
						Else
							mRepName = "ORÇAMENTO:"
						End If
						mSubFilter = ""
						mSubRep = "Subreport1"

					End If
					mPrtFilter = ""
					mChangeSeq = False
					' OkCancel returns 1 for OK. The report fields are cleared only after a
					' confirmed print; on Cancel they keep the values set above.
					rc = (MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, mSystemName))
					If rc = 1 Then
						Me.Cursor = Cursors.WaitCursor
						Dim xForm As New CRPrint()
						xForm.ShowDialog()
						Me.Cursor = Cursors.Default
						mSubFilter = ""
						mSubRep = ""
						mAction = True
					End If

				ElseIf mFunction = "Print Word" Then
					' mFunction is overwritten here, so the chosen menu function no longer holds a
					' print value after this branch.
					mFunction = "ORC"
					Dim xForm As New PCFPRT_Print_Word()
					xForm.ShowDialog()

				ElseIf mFunction = "Print Cat" Then
					xPrintCat()
				End If

			ElseIf mFunction = "Change Client" Then
				Dim xForm As New PCFL26_Muda_Cliente()
				xForm.ShowDialog()
				mAction = True

			ElseIf mFunction = "FollowUp" Then
				Dim xForm As New PCFK40_Lista_FollowUps()
				xForm.ShowDialog()
				mAction = False

			ElseIf mFunction = "Notes" Then
				Dim xForm As New PCFL27_Notas()
				xForm.ShowDialog()
				mAction = False

			ElseIf mFunction = "View Header" Then
				Me.Cursor = Cursors.WaitCursor
				Dim xForm As New PCFK22_OrcHdr_Mod
				xForm.ShowDialog()
				Me.Cursor = Cursors.Default
				mAction = True

			ElseIf mFunction = "View Items" Then
				Me.Cursor = Cursors.WaitCursor
				Dim xForm As New PCFK23_ListItems
				xForm.ShowDialog()
				mAction = True
				Me.Cursor = Cursors.Default

			ElseIf mFunction = "Docs" Then
				mCallFrom = "O"
				Dim xForm As New PCFSYS_List_Documents
				xForm.ShowDialog()

			ElseIf mFunction = "StatA" Then
				mCallFrom = "A"
				Dim xForm As New PCFK29_Muda_Situação
				xForm.ShowDialog()
				mAction = True
			ElseIf mFunction = "StatB" Then
				If Trim(mContrib) = "502021535" Then
					If xAutoriza = "?" Or xAutoriza = "x" Then
						MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
						Exit Function
					End If
				End If
				mCallFrom = "B"
				Dim xForm As New PCFK29_Muda_Situação
				xForm.ShowDialog()
				mAction = True
			ElseIf mFunction = "StatC" Then
				If Trim(mContrib) = "502021535" Then
					If xAutoriza = "?" Or xAutoriza = "x" Then
						MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
						Exit Function
					End If
				End If
				mCallFrom = "C"
				Dim xForm As New PCFK29_Muda_Situação
				xForm.ShowDialog()
				mAction = True
			ElseIf mFunction = "StatD" Then
				If Trim(mContrib) = "502021535" Then
					If xAutoriza = "?" Or xAutoriza = "x" Then
						MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
						Exit Function
					End If
				End If
				mCallFrom = "D"
				Dim xForm As New PCFK29_Muda_Situação
				xForm.ShowDialog()
				mAction = True
			ElseIf mFunction = "StatX" Then
				If Trim(mContrib) = "502021535" Then
					If xAutoriza = "?" Or xAutoriza = "x" Then
						MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
						Exit Function
					End If
				End If
				mCallFrom = "X"
				Dim xForm As New PCFK29_Muda_Situação
				xForm.ShowDialog()
				mAction = True

			ElseIf mFunction = "Account" Then
				' The cash-sales client code and operators limited by opOperLim or mTab5 are
				' refused. Otherwise the client's record number is left in mPointerP2 for the
				' account form.
				If xCliCode = "99999999" Then
					MsgBox("Cliente de Cash Sales não tem Conta Corrente", MsgBoxStyle.Exclamation, mSystemName)
					Exit Function
				End If
				If opOperLim = "S" Or mTab5 = "AD" Then
					MsgBox("Access not allowed", MsgBoxStyle.Exclamation, mSystemName)
					Exit Function
				End If
				XUSE(fPCFCLI, "SHARE")
				sx_SetOrder(sx_TagArea("PCFCLI1"))
				sx_Seek(mCliCode)
				mPointerP2 = sx_RecNo()
				sx_Close()
				Dim xForm As New PCFCLI_Current_Account()
				xForm.ShowDialog()

			ElseIf mFunction = "Delete" Then
				' 6 is the Yes result. Item lines are removed first: after each delete the loop
				' seeks the number again, until the seek leaves the file at EOF. Then the header
				' is deleted by its record number. Both files are opened exclusively. mAction is
				' set even when the user answers No.
				If MsgBox("Elimina o Orçamento " & mNumber & "?", MsgBoxStyle.YesNo) = 6 Then
					XUSE(fPCFITE, "EXCLUSIVE")
					sx_SetOrder(sx_TagArea("PCFITE1"))
					sx_Seek(mNumber)
					Do While sx_Eof() = 0
						sx_Delete()
						sx_Seek(mNumber)
					Loop
					sx_Close()
					XUSE(fPCFORC, "EXCLUSIVE")
					sx_Go(mPointer1)
					sx_Delete()
					sx_Close()
				End If
				mAction = True
			ElseIf mFunction = "Excel1" Then
				Dim xForm As New PCFK31_Orçamento_Excel
				xForm.ShowDialog()
			ElseIf mFunction = "Ajusta" Then
				Dim xForm As New PCFK30_Spreadsheet
				xForm.ShowDialog()
				mAction = True

			ElseIf mFunction = "Autoriza" Then
				If mStatus = "A" Then
					Dim xForm As New PCFK32_Autoriza()
					xForm.ShowDialog()
					mAction = True
				Else
					MsgBox("Autorização só pode ser emitida para Orçamentos na Situação A", MsgBoxStyle.Exclamation)
				End If

			ElseIf mFunction = "PedeAutoriza" Then
				' Marks the quotation with "?", the submission date and the operator. Only status
				' A quotations can be marked.
				If mStatus = "A" Then
					XUSE(fPCFORC, "RW")
					sx_Go(mPointer1)
					sx_PutString("K_AUTORIZA", "?")
					sx_PutDateString("K_SUBM_DT", Today.ToShortDateString)
					sx_PutString("K_SUBM_OPE", mOper)
					sx_Commit()
					sx_Close()
					mAction = True
				Else
					MsgBox("Autorização só pode ser pedida para Orçamentos na Situação A", MsgBoxStyle.Exclamation)
				End If


			ElseIf mFunction = "Recalc" Then

				Call xCalcOrcCli(mNumber)
				mAction = True
				' Totals come from xCalcOrcCli through mTotLiq and mTotIva; for example, 1234.5
				' formats as 1,234.50.
				mMsg = "Recalculou o Orçamento nº " & mNumber & Chr(13) & Chr(10)
				mMsg = mMsg & Trim(Format(mTotLiq, "##,###,##0.00")) & " sem IVA" & Chr(13) & Chr(10)
				mMsg = mMsg & Trim(Format((mTotLiq + mTotIva), "##,###,##0.00")) & " com IVA" & Chr(13) & Chr(10)

				MsgBox(mMsg, MsgBoxStyle.Information)

			Else
				MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
			End If
		Else
			' Shown when no menu item has armed the grid or a header row is selected.
			MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
		End If

		If mAction Then
			Call Show_Data()
		End If

	End Function

	Private Sub MenuItem6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem6.Click
		' Arms the grid with a focus rectangle and green focus colour. The action waits in
		' mFunction until xDecideWhatToDo runs and restores the normal style.
		Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
		Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
		Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
		mFunction = "View Header"
		mGridActive = True

	End Sub

	Private Sub MenuItem7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItem7.Click
		Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
		Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
		Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
		mFunction = "View Items"
		mGridActive = True

	End Sub

	Private Sub miFindEnc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles miFindEnc.Click, miFindEnc2.Click
		' mFindInd tells the shared search form which key to search on, and mOrcFilter is reset to
		' All before each search; the grid is reloaded after the dialog closes.
		mFindInd = "Orc"
		mOrcFilter = "All"
		Dim xForm As New PCFL84_Pesquisa

		xForm.ShowDialog()
		Call Show_Data()

	End Sub

	Private Sub miFindCli_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles miFindCli.Click, miFindCli2.Click
		mFindInd = "Cli"
		mOrcFilter = "All"
		Dim xForm As New PCFL85_Pesquisa_Cliente
		xForm.ShowDialog()
		Call Show_Data()

	End Sub

	Private Sub miFindDatK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click
		' Shares PCFL84_Pesquisa with the quotation search; only mFindInd differs.
		mFindInd = "Date"
		mOrcFilter = "All"
		Dim xForm As New PCFL84_Pesquisa

		xForm.ShowDialog()
		Call Show_Data()

	End Sub

End Class
