Imports System.IO
Imports System.Text

''' <summary>
''' Data dictionary, opened from every list's Utilities menu. The upper list shows the program's
''' tables (the DBF files of the system folder mPath1 and the data folder mPath3) with their
''' record counts; the lower one the fields of the table selected: name, type, length and
''' decimals, read from the table's own DBF header. Descriptions come from the dictionary table
''' PCFDCT (tag PCFDCT1, D_NOME) when it is there, with the keys PCFUTL_Report_Gen1 uses:
''' "1" + table code (8) + 10 spaces for a table, "2" + table code (8) + field name (10) for a
''' field.
''' </summary>
Public Class PCFDCT_Dicionario_de_Dados

    Private Class DbfField
        Public Name As String, Type As String, Len As Integer, Dec As Integer
    End Class

    Dim mDctOpen As Boolean = False

    ''' <summary>
    ''' The DBF files of a folder path as the program builds it ("...\SYST\"). Under Linux that
    ''' string is not a folder: the tables are the files of the parent folder whose names start
    ''' with its last part ("SYST\"), so those are taken instead; also when a folder of that
    ''' name exists but holds no table (database creation makes both).
    ''' </summary>
    Private Function xDbfFiles(ByVal p As String) As List(Of String)
        Dim r As New List(Of String)
        If Trim(p & "") = "" Then Return r
        Dim xDir As String = p, xPre As String = ""
        If Not Directory.Exists(p) OrElse Not Array.Exists(Directory.GetFiles(p), Function(x) x.ToUpper.EndsWith(".DBF")) Then
            xDir = Path.GetDirectoryName(p)
            xPre = Path.GetFileName(p)
            If xDir = "" Or Not Directory.Exists(xDir) Then Return r
        End If
        For Each f As String In Directory.GetFiles(xDir)
            Dim n As String = Path.GetFileName(f)
            If n.StartsWith(xPre) And n.ToUpper.EndsWith(".DBF") Then r.Add(f)
        Next
        Return r
    End Function

    Private Function xCode(ByVal f As String) As String
        Dim n As String = Path.GetFileNameWithoutExtension(f)
        Return n.Substring(n.LastIndexOf("\") + 1).ToUpper
    End Function

    ''' <summary>
    ''' Reads the DBF header: record count (bytes 4-7), header length (8-9), then 32-byte field
    ''' descriptors up to the 0Dh terminator (name 0-10, type 11, length 16, decimals 17).
    ''' </summary>
    Private Function xReadHeader(ByVal f As String, ByRef nRecs As Integer) As List(Of DbfField)
        Dim r As New List(Of DbfField)
        Using fs As New FileStream(f, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), br As New BinaryReader(fs)
            If fs.Length < 32 Then Return r
            fs.Seek(4, SeekOrigin.Begin)
            nRecs = br.ReadInt32()
            Dim hdrLen As Integer = br.ReadUInt16()
            fs.Seek(32, SeekOrigin.Begin)
            Do While fs.Position + 32 <= Math.Min(hdrLen, fs.Length)
                Dim b() As Byte = br.ReadBytes(32)
                If b(0) = &HD Then Exit Do
                Dim fld As New DbfField
                fld.Name = Encoding.ASCII.GetString(b, 0, 11).Split(Chr(0))(0).Trim
                fld.Type = Chr(b(11))
                fld.Len = b(16)
                fld.Dec = b(17)
                ' Character fields longer than 255 keep the high byte in the decimals byte.
                If fld.Type = "C" Then fld.Len += 256 * b(17) : fld.Dec = 0
                r.Add(fld)
            Loop
        End Using
        Return r
    End Function

    Private Function xTypeName(ByVal t As String) As String
        Select Case t
            Case "C" : Return "Character"
            Case "N" : Return "Numeric"
            Case "F" : Return "Float"
            Case "D" : Return "Date"
            Case "L" : Return "Logical"
            Case "M" : Return "Memo"
            Case "I" : Return "Integer"
            Case "B" : Return "Double"
            Case "T" : Return "DateTime"
            Case "Y" : Return "Currency"
            Case "G" : Return "General"
            Case Else : Return t
        End Select
    End Function

    ''' <summary>
    ''' Description in PCFDCT for a key; blank when the dictionary is missing or has no entry.
    ''' </summary>
    Private Function xDesc(ByVal xKind As String, ByVal xTable As String, ByVal xField As String) As String
        If Not mDctOpen Then Return ""
        sx_Seek(xKind & Mid(xTable & Space(8), 1, 8) & Mid(xField & Space(10), 1, 10))
        If CBool(sx_Found()) Then Return Trim(sx_GetString("D_NOME"))
        Return ""
    End Function

    Private Sub xOpenDct()
        Dim f As String = Trim(fPCFDCT & "")
        If f <> "" AndAlso (File.Exists(f & ".DBF") Or File.Exists(f & ".dbf")) Then
            XUSE(fPCFDCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFDCT1"))
            mDctOpen = True
        End If
    End Sub

    Private Sub xCloseDct()
        If mDctOpen Then sx_Close()
        mDctOpen = False
    End Sub

    Private Sub PCFDCT_Dicionario_de_Dados_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        Dim xSeen As New List(Of String)
        xOpenDct()
        For Each xFolder As String In New String() {mPath1 & "", mPath3 & ""}
            For Each f As String In xDbfFiles(xFolder)
                If xSeen.Contains(f) Then Continue For
                xSeen.Add(f)
                Dim nRecs As Integer = 0
                Try
                    xReadHeader(f, nRecs)
                Catch ex As Exception
                    nRecs = -1
                End Try
                Dim it As New ListViewItem(xCode(f))
                it.SubItems.Add(xDesc("1", xCode(f), ""))
                it.SubItems.Add(IIf(nRecs < 0, "?", Format(nRecs, "###,###,##0")))
                it.SubItems.Add(xFolder)
                it.Tag = f
                lvTables.Items.Add(it)
            Next
        Next
        xCloseDct()
        lblTables.Text = "Tables: " & lvTables.Items.Count
        Me.Cursor = Cursors.Default
        If lvTables.Items.Count > 0 Then lvTables.Items(0).Selected = True
    End Sub

    Private Sub lvTables_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvTables.SelectedIndexChanged
        lvFields.Items.Clear()
        If lvTables.SelectedItems.Count = 0 Then Exit Sub
        Dim f As String = lvTables.SelectedItems(0).Tag
        Dim xTable As String = xCode(f)
        Dim nRecs As Integer = 0
        Dim xFields As List(Of DbfField)
        Try
            xFields = xReadHeader(f, nRecs)
        Catch ex As Exception
            MsgBox("Cannot read " & f & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End Try
        xOpenDct()
        Dim i As Integer = 0, nWidth As Integer = 1
        For Each fld As DbfField In xFields
            i += 1
            nWidth += fld.Len
            Dim it As New ListViewItem(CStr(i))
            it.SubItems.Add(fld.Name)
            it.SubItems.Add(xTypeName(fld.Type))
            it.SubItems.Add(CStr(fld.Len))
            it.SubItems.Add(CStr(fld.Dec))
            it.SubItems.Add(xDesc("2", xTable, fld.Name))
            lvFields.Items.Add(it)
        Next
        xCloseDct()
        lblFields.Text = "Fields of " & xTable & ": " & xFields.Count & " (record length " & nWidth & ", " & nRecs & " records)"
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
