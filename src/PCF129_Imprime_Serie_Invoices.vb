' Lists documents from the fPCFFCT table in a grid and prints a chosen range of them. The range is
' set by typing start and end numbers, by picking a date, or by dragging grid rows onto
' NicePanel1. xLoadGrid fills DT3 using the type filter in mInvFilterH and the start date in
' sInicio. mLoading stops the change handlers from reloading until Load has finished.
' btnPrint_Click checks the range, writes temporary receipt or invoice files through shared
' helpers, and picks a report file from the format radio buttons. It then sets the shared report
' variables and shows CRPrint.
Imports Microsoft.VisualBasic.Compatibility
Imports Apollo.ApolloAPI
Imports Infragistics.Win

Public Class PCF129_Imprime_Serie_Invoices

    ' invoices
    Dim w_file1, w_file2 As String
    ''' <summary>
    ''' Filter key set by the radio buttons. xLoadGrid maps "All" and six type codes to an F_TYPE
    ''' query.
    ''' </summary>
    Dim mInvFilterH As String
    ''' <summary>
    ''' Grid data source with one row per listed document. Recno keeps the table record number
    ''' beside the displayed fields.
    ''' </summary>
    Dim DT3 As New DataTable("Docs")

    ''' <summary>
    ''' Stays True while Load sets up the controls, so the change handlers skip their reloads and
    ''' table lookups until then.
    ''' </summary>
    Dim mLoading As Boolean = True

    Private Sub PCF129_Serie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DT3.Columns.Add("Number")
        DT3.Columns.Add("Date")
        DT3.Columns.Add("Client")
        DT3.Columns.Add("Name")
        DT3.Columns.Add("Value")
        DT3.Columns.Add("Recno")

        Grid1.DisplayLayout.Bands(0).Columns("Number").Width = 100
        Grid1.DisplayLayout.Bands(0).Columns("Date").Width = 100
        Grid1.DisplayLayout.Bands(0).Columns("Client").Width = 100
        Grid1.DisplayLayout.Bands(0).Columns("Name").Width = 250
        Grid1.DisplayLayout.Bands(0).Columns("Value").Width = 100
        Grid1.DisplayLayout.Bands(0).Columns("Recno").Width = 70

        sDtDoc.Text = Today
        ' The grid start date defaults to the first day of the previous month. In January it wraps
        ' to 1 December of the previous year.
        If Today.Month = 1 Then
            sInicio.Text = "1/12/" & (Today.Year - 1).ToString
        Else
            Dim CDM As Object = CDate("1/" & (Today.Month - 1).ToString & "/" & Today.Year.ToString)
            sInicio.Text = CDM
        End If

        ' Checking this fires rbInvoices_CheckedChanged, but mLoading is still True, so the single
        ' load happens at the end of Load.
        rbInvoices.Checked = True
        sFrom.AllowDrop = True
        sTo.AllowDrop = True
        NicePanel1.AllowDrop = True
        Label4.Visible = False
        Label3.Visible = False

        ' Three specific mContrib values each select their own default print format. Any other
        ' value falls back to format 1.
        If Trim(mContrib) = "502884347" Then
            rbFormat2.Checked = True
        ElseIf Trim(mContrib) = "501402926" Then
            rbFormat3.Checked = True
        ElseIf Trim(mContrib) = "500782482" Then
            rbRecibos1.Checked = True
        Else
            rbFormat1.Checked = True
        End If

        ' Default copy count. btnPrint_Click accepts only 1 to 4.
        sCopys.Text = 3
        mLoading = False

        mInvFilterH = "Inv"
        xLoadGrid()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds DT3 from scratch. It applies the type query on the PCFFCT3 order, seeks the DTOS
    ''' form of the sInicio date, and then reads every record up to end of file. There is no upper
    ''' date bound. Each record with a status other than "A" becomes a grid row. The grid is rebound
    ''' even when nothing matched, so it can end up empty.
    ''' </summary>
    Public Function xLoadGrid()

        ' Cleared first so that repeated calls replace the list instead of adding to it.
        DT3.Clear()

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))
        If mInvFilterH = "All" Then
            sx_Query("")
        ElseIf mInvFilterH = "Inv" Then
            sx_Query("F_TYPE = 'F'")
        ElseIf mInvFilterH = "VD" Then
            sx_Query("F_TYPE = '$'")
        ElseIf mInvFilterH = "GR" Then
            sx_Query("F_TYPE = 'G'")
        ElseIf mInvFilterH = "NC" Then
            sx_Query("F_TYPE = 'C'")
        ElseIf mInvFilterH = "ND" Then
            sx_Query("F_TYPE = 'D'")
        ElseIf mInvFilterH = "FP" Then
            sx_Query("F_TYPE = 'P'")
        ElseIf mInvFilterH = "GT" Then
            sx_Query("F_TYPE = 'T'")
        End If
        TotRec = sx_RecCount()

        Dim mCancel As Object
        If TotRec > 0 Then

            Grid1.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            Dim x_Start As Object = DTOS(CDate(sInicio.Text))
            ' With soft seek on, the seek lands on the next key when no record has exactly that
            ' date. It is switched off again right after positioning.
            sx_SetSoftSeek(-1)
            sx_Seek(x_Start)
            sx_SetSoftSeek(0)
            mCancel = False

            Dim cc1 As Object = 0
            Do While Not sx_Eof()

                ' Records with status "A" are left out of the grid. They set mCancel so a single
                ' warning appears after loading.
                If sx_GetString("F_STATUS") <> "A" Then

                    ' For type "P" the value is the percentage F_DOWN of F_TOTLIQ. For example,
                    ' F_TOTLIQ 2000 with F_DOWN 25 gives 500.
                    If sx_GetString("F_TYPE") = "P" Then
                        mTotLiq = sx_GetDouble("F_TOTLIQ") * sx_GetDouble("F_DOWN") / 100
                    Else
                        mTotLiq = sx_GetDouble("F_TOTLIQ")
                    End If
                    Dim mNumber As Object = sx_GetString("F_NUMBER")
                    Dim mDate As Object = xx_GetDateString("F_INV_DT")
                    Dim mClient As Object = sx_GetString("F_CLIENT")
                    Dim mName As Object = sx_GetString("F_NAME")

                    Dim dr As DataRow = DT3.NewRow()
                    dr("Number") = mNumber
                    dr("Date") = mDate
                    dr("Client") = mClient
                    dr("Name") = mName
                    dr("Value") = mTotLiq
                    dr("Recno") = sx_RecNo()

                    DT3.Rows.Add(dr)
                    cc1 = cc1 + 1
                Else
                    mCancel = True
                End If
                sx_Skip(1)

            Loop

            Grid1.Enabled = True
            Me.Cursor = Cursors.Default

        End If

        ' All areas are closed before DT3 is bound, so the table is not held open while the user
        ' works with the grid.
        sx_CloseAll()

        Grid1.DataSource = DT3

        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
        Grid1.Focus()
        ' The first row is made active and selected so it can be dragged straight away; the drop
        ' handlers read Grid1.ActiveRow.
        If Grid1.Rows.Count > 0 Then
            Grid1.ActiveRow = Grid1.Rows(0)
            Grid1.Rows(0).Selected = True
        End If

        If mCancel = True Then
            MsgBox("Atenção: Documents Abertos não são impressos!", MsgBoxStyle.Exclamation, mSystemName)
        End If

        sFrom.Focus()

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Checks run in order: both numbers present, both 8 characters, end not below start, same
        ' 3-character series, then copies between 1 and 4. The first check that fails shows its
        ' message and stops.
        If Trim(sFrom.Text) = "" Or Trim(sTo.Text) = "" Then
            MsgBox("Números de Inicio e Fim têm de ser entrados", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Len(Trim(sFrom.Text)) <> 8 Or Len(Trim(sTo.Text)) <> 8 Then
            MsgBox("Número dos documentos a imprimir têm de ter 8 characters", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' This is a string comparison. Because both numbers have 8 characters, it orders them
        ' character by character, so "ABC00009" is below "ABC00010".
        If Trim(sTo.Text) < Trim(sFrom.Text) Then
            MsgBox("Número de Fim tem de ser maior ou igual ao número de Início", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Mid(sTo.Text, 1, 3) <> Mid(sFrom.Text, 1, 3) Then
            MsgBox("Documents têm de ser da mesma série (3 primeiros characters)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The copies field must hold a number from 1 to 4. Non-numeric text gets the same message.
        If Not IsNumeric(sCopys.Text) OrElse CDbl(sCopys.Text) < 1 OrElse CDbl(sCopys.Text) > 4 Then
            MsgBox("Cópias tem de ser entre 1 e 4", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Both ends must exist as keys on the PCFFCT1 order. The table is closed before each early
        ' return and before extraction starts.
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(sFrom.Text)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Invoice de Início does not exist", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_Seek(sTo.Text)
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox("Invoice de Fim does not exist", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_Close()

        Dim w_file As Object
        Dim ww As Object
        ' For receipts, the receipt file is created once. Each number in the range is then
        ' extracted once per copy, with the copy number passed in.
        If rbRecibos1.Checked = True Or rbRecibos2.Checked = True Then

            w_file = mTempFolder & "F0000REC"
            xCriaRecibo(w_file)

            mNumber = sFrom.Text
            mLast = sTo.Text
            Do While mNumber <= mLast

                ww = 1
                Do While ww <= CInt(sCopys.Text)
                    xExtraiRecibo2(w_file, mNumber, ww)
                    ww = ww + 1
                Loop
                ' Steps to the next number in the series by keeping the 3-character prefix and
                ' adding one to the 5-digit part with zero padding. For "ABC00041", 100001 + 41 =
                ' 100042, and characters 2 to 6 give "00042", so the result is "ABC00042".
                Dim Ultimo As Object = CInt(Mid(mNumber, 4, 5))
                mNumber = Mid(mNumber, 1, 3) & Mid((100001 + Ultimo), 2, 5)

            Loop

            sx_CloseAll()

        Else

            ' For invoices, the header range is extracted once per copy with the copy number
            ' passed in. The items are extracted only once into their own file.
            w_file1 = mTempFolder & "F0000FCT"
            xCriaInvHeader(w_file1)
            ww = 1
            Do While ww <= CInt(sCopys.Text)
                xExtraiInvHeader(w_file1, sFrom.Text, sTo.Text, "Serie", ww, False, cbSemValores.Checked)
                ww = ww + 1
            Loop
            sx_CloseAll()
            w_file2 = mTempFolder & "F0000MOV"
            xCriaInvItems(w_file2)
            xExtraiInvItems(w_file2, sFrom.Text, sTo.Text, cbSemValores.Checked, "2")

        End If


        ' Format 1 uses a separate report when mUserCountry is "ANG". Format 2 chooses between two
        ' reports depending on whether mDocTp is found in "FCDP$".
        If rbFormat1.Checked = True Then
            If mUserCountry = "ANG" Then
                mReport = mPath8 & "CR_PCF170X.rpt"
            Else
                mReport = mPath8 & "CR_PCF170.rpt"
            End If
        ElseIf rbFormat2.Checked = True Then
            If InStr("FCDP$", mDocTp) > 0 Then
                mReport = mPath8 & "CR_PCF177.rpt"
            Else
                mReport = mPath8 & "CR_PCF178.rpt"
            End If
        ElseIf rbFormat3.Checked = True Then
            mReport = mPath8 & "CR_PCF172.rpt"
        ElseIf rbFormat4.Checked = True Then
            mReport = mPath8 & "CR_PCF173.rpt"
        ElseIf rbRecibos1.Checked = True Then
            mReport = mPath8 & "CR_PCFRC1.rpt"
        ElseIf rbRecibos2.Checked = True Then
            mReport = mPath8 & "CR_PCFRC2.rpt"
        End If

        ' Receipt reports use the "Receipt" name and no subreport. Invoice reports use
        ' "SubReport1".
        If rbRecibos1.Checked = True Or rbRecibos2.Checked = True Then
            mRepName = "Receipt"
            mSubRep = ""
        Else
            mRepName = ""
            mSubRep = "SubReport1"
        End If

        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""

        ' The report path is checked last, after the temporary files have been written, and before
        ' CRPrint is opened.
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("Report " & mReport & " does not exist", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim x1 As CRPrint
        x1 = New CRPrint
        x1.ShowDialog()
        x1.Dispose()

    End Sub

    ''' <summary>
    ''' When the document date changes, this fills the range with that day's invoices. It seeks "F"
    ''' plus the DTOS date on the PCFFCT6 order and puts the first number found into sFrom. It then
    ''' walks forward while the type is "F" and the date matches, keeping the last number whose
    ''' status is neither "A" nor "D" for sTo. If no record qualifies, sTo is left unchanged.
    ''' </summary>
    Private Sub sDtFrom_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDtDoc.ValueChanged
        If mLoading = True Then Exit Sub

        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT6"))
        sx_Seek("F" & DTOS(sDtDoc.Text))
        If sx_Eof() <> 0 Then
            MsgBox("does not existm Invoices emitidas na data indicada", MsgBoxStyle.Exclamation)
            sx_Close()
            Exit Sub
        End If
        Dim mNumber As Object = ""
        sFrom.Text = sx_GetString("F_NUMBER")
        Do While sx_GetString("F_TYPE") = "F" And DTOS(xx_GetDateString("F_INV_DT")) = DTOS(sDtDoc.Text) And sx_Eof() = 0
            If Not (sx_GetString("F_STATUS") = "A" Or sx_GetString("F_STATUS") = "D") Then
                mNumber = sx_GetString("F_NUMBER")
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        If mNumber = "" Then
            MsgBox("does not existm Invoices emitidas na data indicada", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sTo.Text = mNumber
        sFrom.Refresh()
        sTo.Refresh()

    End Sub

    Private Sub rbInvoices_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbInvoices.CheckedChanged
        If mLoading = True Then Exit Sub
        mInvFilterH = "Inv"
        xLoadGrid()
    End Sub

    Private Sub rbTodos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTodos.CheckedChanged
        If mLoading = True Then Exit Sub
        mInvFilterH = "All"
        xLoadGrid()
    End Sub

    Private Sub sInicio_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles sInicio.TextChanged
        If mLoading = True Then Exit Sub
        If Not IsDate(sInicio.Text) Then Exit Sub
        xLoadGrid()
    End Sub

    Private Sub Grid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid1.InitializeLayout
        ' Single-row selection with auto-drag lets a row be dragged from the grid onto NicePanel1.
        e.Layout.Override.SelectTypeRow = UltraWinGrid.SelectType.SingleAutoDrag
        Grid1.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub Grid1_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid1.SelectionDrag
        Grid1.DoDragDrop(Grid1.Selected.Cells, DragDropEffects.Copy)
        Dim w_Row As Object = Grid1.ActiveRow.Index
        Dim RecNo As Object = Grid1.Rows(w_Row).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' The copy effect is offered only while a grid row is active, since the drop reads the active
    ''' row.
    ''' </summary>
    Private Sub NicePanel1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragOver
        If Grid1.ActiveRow Is Nothing Then Exit Sub
        e.Effect = DragDropEffects.Copy
        Dim w_Row As Object = Grid1.ActiveRow.Index
        Dim RecNo As Object = Grid1.Rows(w_Row).Cells("Recno").Text
    End Sub

    ''' <summary>
    ''' The first drop fills sFrom while it is blank. Every later drop overwrites sTo, so the end
    ''' can be changed by dropping again.
    ''' </summary>
    Private Sub NicePanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles NicePanel1.DragDrop

        Dim w_Row As Object = Grid1.ActiveRow.Index
        Dim w_Dummy As Object = Grid1.Rows(w_Row).Cells("Number").Text

        If Trim(sFrom.Text) = "" Then
            sFrom.Text = w_Dummy
        Else
            sTo.Text = w_Dummy
        End If

    End Sub

    ''' <summary>
    ''' Receipts hide the "sem valores" option, which only the invoice extraction uses. The label of
    ''' the count field is also renamed for this receipt format.
    ''' </summary>
    Private Sub rbRecibos1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecibos1.CheckedChanged
        If rbRecibos1.Checked = True Then
            cbSemValores.Visible = False
            Label7.Text = "Nº de páginas"
        Else
            cbSemValores.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same as for rbRecibos1, but with the label text for the second receipt format.
    ''' </summary>
    Private Sub rbRecibos2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRecibos2.CheckedChanged
        If rbRecibos2.Checked = True Then
            cbSemValores.Visible = False
            Label7.Text = "Nº de vias"
        Else
            cbSemValores.Visible = True
        End If
    End Sub
End Class
