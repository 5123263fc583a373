Imports Apollo.ApolloAPI

''' <summary>
''' Discounts of the clients (D_TYPE "C") or suppliers ("F") in PCFDES, read by xDescon when a
''' document line is priced: per client or supplier and product class (family, blank = every
''' product), four cascading discounts, a price level (1..6, blank = the product's base price), a
''' validity period and up to four products with a special price.
''' mSubFunction "C" or "F" chooses clients or suppliers. mCallFrom "X" (the lists' menus) shows every
''' client's or supplier's discounts; "C" (client list) and "F" (supplier list) only those of the
''' client or supplier at record mPointerP2 of PCFCLI / PCFFOR.
''' Works like the code tables: Save with no row chosen adds; Modify (M) or Delete (E), then a click
''' or Enter on a row; I prints the discount listing (PCFMAP_DES_Descontos).
''' </summary>
Public Class PCFTAB_Descontos
    Dim mType As String = "C"
    Dim mFixed As String = ""       ' the one client / supplier shown, "" = all
    Dim mRec As Integer = 0         ' record being modified, 0 = none (Save adds)
    Dim mFunc As String = "Modify"

    Private Sub PCFTAB_Descontos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' mCallFrom wins over mSubFunction: "F" gives suppliers and "C" gives clients whatever
        ' mSubFunction holds; with any other mCallFrom, such as "X", mSubFunction "F" gives
        ' suppliers and anything else gives clients.
        mType = IIf(mCallFrom = "F" Or (mCallFrom <> "C" And mSubFunction = "F"), "F", "C")
        If mCallFrom = "C" Or mCallFrom = "F" Then
            ' Opened from a client or supplier list, the form shows only the one at record
            ' mPointerP2, so its code is read once here into mFixed.
            XUSE(IIf(mType = "C", fPCFCLI, fPCFFOR), "SHARE")
            sx_Go(mPointerP2)
            mFixed = Trim(sx_GetString(IIf(mType = "C", "C_CLIENT", "F_SUPPLIER")))
            sx_Close()
        End If
        Me.Text = "RobotNet - " & IIf(mType = "C", "Client", "Supplier") & " Discounts" & IIf(mFixed = "", "", " - " & mFixed)
        Label1.Text = IIf(mType = "C", "Client", "Supplier")
        ' The blank first item stands for no price level and is the item xClear selects.
        sNivel.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5", "6"})
        ' The blank class item stands for a discount that covers every product.
        sClass.Items.Add("")
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sClass.Items.Add(Trim(sx_GetString("F_CODE")))
            sx_Skip(1)
        Loop
        sx_Close()
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        ' Column 0 is the fixed column; columns 1 to 10 hold the data and column 11 holds the
        ' record number, hence 12 columns and a width of 0 for the unsized ends.
        Grid1.Cols.Count = 12
        Dim mCap() As String = {"", Label1.Text, "Name", "Class", "Desc.1", "Desc.2", "Desc.3", "Desc.4", "Level", "From", "To", ""}
        Dim mWid() As Integer = {0, 70, 160, 60, 50, 50, 50, 50, 45, 80, 80, 0}
        For i = 1 To 11
            Grid1.Cols(i).Caption = mCap(i)
            If mWid(i) > 0 Then Grid1.Cols(i).Width = mWid(i)
        Next
        Grid1.Columns(11).Visible = False   ' record number
        Call xLoad()
    End Sub

    ''' <summary>Fills the grid with the discounts of mType (of mFixed only when set).</summary>
    Public Function xLoad()
        Dim mList As New List(Of String())
        Grid1.Rows.Count = 1
        XUSE(fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))
        ' With mFixed "" the seek lands on the first record of the type; the loop then reads on
        ' until D_TYPE changes, so it relies on PCFDES1 keeping each type's records together from
        ' that point.
        sx_Seek(mType & mFixed)
        Do While sx_Eof() = 0 And sx_GetString("D_TYPE") = mType
            If mFixed = "" Or Trim(sx_GetString("D_CLIENT")) = mFixed Then
                ' The name slot stays empty here and is filled after PCFDES is closed, because
                ' xName opens and closes PCFCLI or PCFFOR itself.
                mList.Add(New String() {Trim(sx_GetString("D_CLIENT")), "", Trim(sx_GetString("D_DESCT_CD")), _
                    sx_GetDouble("D_DESCT"), sx_GetDouble("D_DESCT2"), sx_GetDouble("D_DESCT3"), sx_GetDouble("D_DESCT4"), _
                    Trim(sx_GetString("D_NIVEL")), xDt("D_INICIO"), xDt("D_FIM"), sx_RecNo()})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        For Each r As String() In mList
            ' Each row costs one seek in the client or supplier table to fetch its name.
            r(1) = xName(r(0))
            Grid1.AddItem(vbTab & Join(r, vbTab))
        Next
        ' Each reload also puts the form back into add mode with empty fields.
        Call xClear()
        Return mList.Count
    End Function

    Private Function xDt(ByVal mField As String) As String
        Dim s As String = Trim(sx_GetString(mField))
        If s = "" Then Return ""
        ' The stored text holds the year in its first four characters, the month in the next two
        ' and the day in the next two; a blank field gives "" instead of a date.
        Return DateSerial(Val(Mid(s, 1, 4)), Val(Mid(s, 5, 2)), Val(Mid(s, 7, 2))).ToShortDateString
    End Function

    ''' <summary>Name of client or supplier mCode, "" when there is none.</summary>
    Private Function xName(ByVal mCode As String) As String
        xName = ""
        If Trim(mCode) = "" Then Exit Function
        XUSE(IIf(mType = "C", fPCFCLI, fPCFFOR), "SHARE")
        sx_SetOrder(sx_TagArea(IIf(mType = "C", "PCFCLI1", "PCFFOR1")))
        sx_Seek(mCode)
        ' The extra compare of the code makes a near match from the seek count as not found, so
        ' the name stays "".
        If sx_Eof() = 0 AndAlso Trim(sx_GetString(IIf(mType = "C", "C_CLIENT", "F_SUPPLIER"))) = Trim(mCode) Then
            xName = Trim(sx_GetString(IIf(mType = "C", "C_NAME", "F_NAME")))
        End If
        sx_Close()
    End Function

    Private Function xFamName(ByVal mCode As String) As String
        xFamName = ""
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_Seek(mCode)
        If sx_Eof() = 0 AndAlso Trim(sx_GetString("F_CODE")) = Trim(mCode) Then xFamName = Trim(sx_GetString("F_NAME"))
        sx_Close()
    End Function

    Private Sub xClear()
        mRec = 0
        mFunc = "Modify"
        ' With a fixed client or supplier the code cannot be typed over and is filled in by the
        ' next line.
        sClient.ReadOnly = (mFixed <> "")
        sClass.Enabled = True
        sClient.Text = mFixed
        lblName.Text = xName(mFixed)
        sClass.Text = "" : lblClass.Text = "" : sNivel.SelectedIndex = 0
        For Each t As TextBox In New TextBox() {sDesct1, sDesct2, sDesct3, sDesct4, sProd1, sProd2, sProd3, sProd4, sPre1, sPre2, sPre3, sPre4}
            t.Text = ""
        Next
        sInicio.Checked = False : sFim.Checked = False
    End Sub

    Private Function xNum(ByVal t As TextBox) As Double
        ' A comma is read as a decimal point, so "12,5" gives 12.5; Val stops at the first
        ' character it cannot read, and a blank field gives 0.
        Return Val(Replace(Trim(t.Text), ",", "."))
    End Function

    Public Function xEditUpdate() As Boolean
        Dim mCode As String = Trim(sClient.Text), mClass As String = Trim(sClass.Text)
        If mCode = "" Then
            MsgBox(Label1.Text & " code must be entered", MsgBoxStyle.Exclamation, mSystemName)
            sClient.Focus() : Return False
        End If
        ' An unknown code gives an empty name, so the same lookup checks that the code exists.
        If xName(mCode) = "" Then
            MsgBox(Label1.Text & " " & mCode & " does not exist", MsgBoxStyle.Exclamation, mSystemName)
            sClient.Focus() : Return False
        End If
        If mClass <> "" And xFamName(mClass) = "" Then
            MsgBox("Product class (family) " & mClass & " does not exist", MsgBoxStyle.Exclamation, mSystemName)
            sClass.Focus() : Return False
        End If
        For Each t As TextBox In New TextBox() {sDesct1, sDesct2, sDesct3, sDesct4}
            ' A blank field counts as 0 and passes, so a discount may be left empty.
            If xNum(t) < 0 Or xNum(t) > 100 Then
                MsgBox("A discount is a percentage from 0 to 100", MsgBoxStyle.Exclamation, mSystemName)
                t.Focus() : Return False
            End If
        Next
        ' Dates are compared only when both boxes are ticked; either end may be left open.
        If sInicio.Checked And sFim.Checked AndAlso sFim.Value.Date < sInicio.Value.Date Then
            MsgBox("The end date is before the start date", MsgBoxStyle.Exclamation, mSystemName)
            Return False
        End If
        XUSE(fPCFDES, "RW")
        sx_SetOrder(sx_TagArea("PCFDES1"))
        ' Adding keeps at most one record for each client or supplier and class: from the seek on
        ' the type and code, the records of this code are walked until another code turns up, and
        ' a class already present stops the save.
        If mRec = 0 Then
            ' one record per client/supplier and class
            sx_Seek(mType & mCode)
            Do While sx_Eof() = 0 And sx_GetString("D_TYPE") = mType
                If Trim(sx_GetString("D_CLIENT")) <> mCode Then Exit Do
                If Trim(sx_GetString("D_DESCT_CD")) = mClass Then
                    ' The table is closed before the message because the function returns here
                    ' without reaching the closing lines below.
                    sx_Close()
                    MsgBox("There are discounts for this " & LCase(Label1.Text) & " and class already", MsgBoxStyle.Exclamation, mSystemName)
                    Return False
                End If
                sx_Skip(1)
            Loop
            sx_AppendBlank()
            sx_PutString("D_TYPE", mType)
            sx_PutString("D_CLIENT", mCode)
            sx_PutString("D_DESCT_CD", mClass)
        Else
            ' A modified record keeps its type, code and class; only the values below are written
            ' over, since xDecideWhatToDo locks the code and class fields.
            sx_Go(mRec)
        End If
        sx_PutDouble("D_DESCT", xNum(sDesct1))
        sx_PutDouble("D_DESCT2", xNum(sDesct2))
        sx_PutDouble("D_DESCT3", xNum(sDesct3))
        sx_PutDouble("D_DESCT4", xNum(sDesct4))
        sx_PutString("D_NIVEL", sNivel.Text)
        ' An unticked box passes Nothing in place of a date.
        sx_PutDateString("D_INICIO", IIf(sInicio.Checked, sInicio.Value.Date, Nothing))
        sx_PutDateString("D_FIM", IIf(sFim.Checked, sFim.Value.Date, Nothing))
        Dim mProd() As TextBox = {sProd1, sProd2, sProd3, sProd4}, mPre() As TextBox = {sPre1, sPre2, sPre3, sPre4}
        For i = 0 To 3
            ' The field names are built from the index, which gives D_PROD1 to D_PROD4 and D_PRE1
            ' to D_PRE4.
            sx_PutString("D_PROD" & (i + 1), Trim(mProd(i).Text))
            sx_PutDouble("D_PRE" & (i + 1), xNum(mPre(i)))
        Next
        sx_Commit()
        sx_Close()
        Call xLoad()
        Grid1.Focus()
        Return True
    End Function

    ''' <summary>Click or Enter on a row: Modify loads it into the fields, Delete removes it.</summary>
    Public Function xDecideWhatToDo()
        If Grid1.Row < 1 Then Exit Function
        Dim mRow As Integer = CInt(Val(Grid1.GetData(Grid1.Row, 11)))
        If mRow < 1 Then Exit Function
        If mFunc = "Modify" Then
            XUSE(fPCFDES, "SHARE")
            sx_Go(mRow)
            sClient.Text = Trim(sx_GetString("D_CLIENT"))
            sClass.Text = Trim(sx_GetString("D_DESCT_CD"))
            sDesct1.Text = sx_GetDouble("D_DESCT") : sDesct2.Text = sx_GetDouble("D_DESCT2")
            sDesct3.Text = sx_GetDouble("D_DESCT3") : sDesct4.Text = sx_GetDouble("D_DESCT4")
            ' IndexOf returns -1 for a level not in the list, and Math.Max turns that into 0, the
            ' blank item.
            sNivel.SelectedIndex = Math.Max(0, sNivel.Items.IndexOf(Trim(sx_GetString("D_NIVEL"))))
            Dim d1 As String = xDt("D_INICIO"), d2 As String = xDt("D_FIM")
            sInicio.Checked = (d1 <> "") : If d1 <> "" Then sInicio.Value = CDate(d1)
            sFim.Checked = (d2 <> "") : If d2 <> "" Then sFim.Value = CDate(d2)
            Dim mProd() As TextBox = {sProd1, sProd2, sProd3, sProd4}, mPre() As TextBox = {sPre1, sPre2, sPre3, sPre4}
            For i = 0 To 3
                mProd(i).Text = Trim(sx_GetString("D_PROD" & (i + 1)))
                ' A slot with no product shows no price, even when a price is stored there.
                mPre(i).Text = IIf(mProd(i).Text = "", "", sx_GetDouble("D_PRE" & (i + 1)))
            Next
            sx_Close()
            mRec = mRow
            lblName.Text = xName(sClient.Text)
            lblClass.Text = IIf(sClass.Text = "", "All products", xFamName(sClass.Text))
            sClient.ReadOnly = True
            ' Locking the class, along with the code field above, keeps an edit from creating a
            ' second record for the same client or supplier and class, which the add path refuses.
            sClass.Enabled = False
            sDesct1.Focus()
        ElseIf mFunc = "Delete" Then
            If MsgBox("Delete the discounts of " & Grid1.GetData(Grid1.Row, 1) & " class " & Grid1.GetData(Grid1.Row, 3) & "?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                XUSE(fPCFDES, "EXCLUSIVE")
                sx_Go(mRow)
                sx_Delete()
                ' Pack renumbers the records, so the grid and its record numbers must be read
                ' again.
                sx_Pack()
                sx_Close()
                Call xLoad()
            End If
        End If
    End Function

    Private Sub xArm(ByVal mWhat As String)
        mFunc = mWhat
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = IIf(mWhat = "Delete", Color.LightCoral, Color.DarkSeaGreen)
        Grid1.Focus()
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Select Case UCase(e.KeyChar)
            Case Chr(13) : Call xDecideWhatToDo()
            Case "A" : xClear() : sClient.Focus()
            Case "M" : xArm("Modify")
            Case "E" : xArm("Delete")
            Case "I" : btnPrint.PerformClick()
            Case Else : Exit Sub
        End Select
        e.Handled = True
    End Sub

    Private Sub sClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles sClient.Leave
        lblName.Text = xName(sClient.Text)
    End Sub

    Private Sub sClass_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sClass.TextChanged
        lblClass.Text = IIf(Trim(sClass.Text) = "", "All products", xFamName(sClass.Text))
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call xEditUpdate()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim f As New PCFMAP_DES_Descontos
        f.ShowDialog()
    End Sub

    Private Sub PCFTAB_Descontos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape while a row is being edited, or while the focus is outside the grid, clears
            ' the fields and goes back to the grid; only an Escape with the grid focused and
            ' nothing being edited closes the form.
            If mRec > 0 Or Not Grid1.Focused Then xClear() : Grid1.Focus() Else Me.Close()
        End If
    End Sub

    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        xClear() : sClient.Focus()
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        xArm("Modify")
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        xArm("Delete")
    End Sub
End Class
