Imports Apollo.ApolloAPI

''' <summary>
''' Code table screen shared by the PCFTAB_* tables of a code and a name (families, salesmen,
''' warehouses, payment methods, regions, client types, banks, currencies, departments, alternative
''' product codes). It works like PCFTAB_Tabelas: the grid lists every entry in code order; with no
''' row chosen Save adds the code and name typed (a blank code or name, or a code already there, is
''' refused); Modify (M or the menu) then a click or Enter on a row loads it and Save writes its
''' name; Delete (E) then a click or Enter removes the row; Print (I) shows CR_&lt;table&gt;.rpt.
''' Each table's class sets in its constructor the table, its two fields, their sizes and the title.
''' </summary>
Public Class PCFTAB_Base
    Protected mTable As Func(Of String)     ' the table (fPCFxxx), read when used: xSetPath sets the paths
    Protected mTableName As String = ""     ' PCFFAM...: the report is CR_<name>.rpt
    Protected mCodeField As String = "", mNameField As String = ""
    Protected mCodeLen As Integer = 4, mNameLen As Integer = 30
    Protected mTabId As String = ""         ' T_TABELA of the entries in PCFTAB; "" for a table of its own
    Protected mTitle As String = ""
    Protected mMaxEntries As Integer = 0    ' most entries the table may hold, 0 = any number
    Dim mRec As Integer = 0                 ' record of the row being modified, 0 = none (Save adds)
    Dim mFunc As String = "Modify"

    Private Sub PCFTAB_Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NicePanel1.HeaderText = mTitle
        Me.Text = "RobotNet - " & mTitle
        sCode.MaxLength = mCodeLen
        sName.MaxLength = mNameLen
        sCode.Width = Math.Min(150, 24 + 9 * mCodeLen)
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.Cols.Count = 4
        Grid1.Cols(1).Caption = Label1.Text
        Grid1.Cols(2).Caption = Label2.Text
        Grid1.Cols(1).Width = Math.Max(60, 10 * mCodeLen)
        Grid1.Cols(2).Width = Math.Max(150, Grid1.ClientSize.Width - Grid1.Cols(1).Width - 25)
        Grid1.Columns(3).Visible = False    ' record number
        Call xLoad()
    End Sub

    ''' <summary>Fills the grid with code, name and record number of every entry, in code order.</summary>
    Public Function xLoad()
        Dim mList As New List(Of String())
        Grid1.Rows.Count = 1
        XUSE(mTable(), "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            If mTabId = "" OrElse sx_GetString("T_TABELA") = mTabId Then
                mList.Add(New String() {Trim(sx_GetString(mCodeField)), Trim(sx_GetString(mNameField)), CStr(sx_RecNo())})
            End If
            sx_Skip(1)
        Loop
        sx_Close()
        mList.Sort(Function(a, b) String.CompareOrdinal(a(0), b(0)))
        For Each r As String() In mList
            Grid1.AddItem(vbTab & r(0) & vbTab & r(1) & vbTab & r(2))
        Next
        mRec = 0
        mFunc = "Modify"
        sCode.Locked = False
        sCode.Text = ""
        sName.Text = ""
        Return mList.Count
    End Function

    ''' <summary>Record of the entry with code mCode, 0 when there is none.</summary>
    Private Function xFind(ByVal mCode As String) As Integer
        xFind = 0
        XUSE(mTable(), "SHARE")
        sx_GoTop()
        Do While sx_Eof() = 0
            If Trim(sx_GetString(mCodeField)) = Trim(mCode) And (mTabId = "" OrElse sx_GetString("T_TABELA") = mTabId) Then
                xFind = sx_RecNo()
                Exit Do
            End If
            sx_Skip(1)
        Loop
        sx_Close()
    End Function

    Public Function xEditUpdate() As Boolean
        If Trim(sCode.Text) = "" Or Trim(sName.Text) = "" Then
            MsgBox("Code and Name must be entered", MsgBoxStyle.Exclamation, mSystemName)
            sCode.Focus()
            Return False
        End If
        If mRec > 0 Then
            XUSE(mTable(), "RW")
            sx_Go(mRec)
            sx_PutString(mNameField, Trim(sName.Text))
            sx_Commit()
            sx_Close()
        Else
            If xFind(sCode.Text) > 0 Then
                MsgBox("Entry already exists", MsgBoxStyle.Exclamation, mSystemName)
                sCode.Focus()
                Return False
            End If
            If mMaxEntries > 0 And Grid1.Rows.Count - 1 >= mMaxEntries Then
                MsgBox("This table holds at most " & mMaxEntries & " entries", MsgBoxStyle.Exclamation, mSystemName)
                Return False
            End If
            XUSE(mTable(), "RW")
            sx_AppendBlank()
            If mTabId <> "" Then sx_PutString("T_TABELA", mTabId)
            sx_PutString(mCodeField, Trim(sCode.Text))
            sx_PutString(mNameField, Trim(sName.Text))
            sx_Commit()
            sx_Close()
        End If
        Call xLoad()
        Grid1.Focus()
        Return True
    End Function

    ''' <summary>Click or Enter on a row: Modify loads it into the fields, Delete removes it.</summary>
    Public Function xDecideWhatToDo()
        If Grid1.Row < 1 Then Exit Function
        Dim mRow As Integer = CInt(Val(Grid1.GetData(Grid1.Row, 3)))
        If mRow < 1 Then Exit Function
        If mFunc = "Modify" Then
            mRec = mRow
            sCode.Text = Grid1.GetData(Grid1.Row, 1)
            sName.Text = Grid1.GetData(Grid1.Row, 2)
            sCode.Locked = True
            sName.Focus()
        ElseIf mFunc = "Delete" Then
            If MsgBox("Delete " & Grid1.GetData(Grid1.Row, 1) & " - " & Grid1.GetData(Grid1.Row, 2) & "?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                XUSE(mTable(), "EXCLUSIVE")
                sx_Go(mRow)
                sx_Delete()
                sx_Pack()       ' renumbers the records: the grid is read again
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

    Private Sub xAdd()
        mRec = 0
        mFunc = "Modify"
        sCode.Locked = False
        sCode.Text = ""
        sName.Text = ""
        sCode.Focus()
    End Sub

    Private Sub xPrint()
        mReport = mPath8 & "CR_" & mTableName & ".rpt"
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("This report is not defined yet " & mReport, MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If
        mFilter = ""
        mSubRep = ""
        mChangeSeq = False     ' one sort and no group: CRPrint hides its sort box
        mRepName = mTitle
        mPrtFilter = IIf(mTabId = "", "", "{PCFTAB.T_TABELA} = '" & mTabId & "'")
        Dim frm As New CRPrint
        frm.ShowDialog()
    End Sub

    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Select Case UCase(e.KeyChar)
            Case Chr(13) : Call xDecideWhatToDo()
            Case Chr(27) : Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never : mFunc = "Modify"
            Case "A" : xAdd()
            Case "M" : xArm("Modify")
            Case "E" : xArm("Delete")
            Case "I" : xPrint()
            Case "/" : ContextMenuStrip1.Show(Grid1, New Point(40, 40))
            Case Else : Exit Sub
        End Select
        e.Handled = True
    End Sub

    Private Sub sCode_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sCode.KeyDownEvent
        If e.keyCode = System.Windows.Forms.Keys.Enter Then
            sName.Focus()
        ElseIf e.keyCode = System.Windows.Forms.Keys.Escape Then
            Call xLoad()
            Grid1.Focus()
        End If
    End Sub

    Private Sub sName_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sName.KeyDownEvent
        If e.keyCode = System.Windows.Forms.Keys.Enter Then
            Call xEditUpdate()
        ElseIf e.keyCode = System.Windows.Forms.Keys.Escape Then
            Call xLoad()
            Grid1.Focus()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call xEditUpdate()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        xAdd()
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click
        xArm("Modify")
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click
        xArm("Delete")
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        xPrint()
    End Sub
End Class
