Imports System.IO

''' <summary>
''' The documents (scans, PDFs, letters, any file) kept for one client, supplier, product or
''' document. Callers set mCallFrom and leave the entity in the globals they already use:
'''   C client (PCFCLI record mPointerP2)      F supplier (PCFFOR record mPointerP2)
'''   P product (PCFPRO record mPointerP2)     E supplier order (PCFENC record mPointer1)
'''   X invoicing document (mDocTp, mNumber)   N purchase document (mForCode, mDocTp, mNumber)
'''   O quotation (mNumber)                    L client order (mNumber)
''' Each entity has its own folder under the documents folder (mPath7, D_PATH7 "DOCS"), named
''' by kind and code, e.g. CLI_00000123. The list shows its files; Open hands one to the program
''' the system opens that kind of file with, Add copies files in, Delete removes one.
''' </summary>
Public Class PCFSYS_List_Documents

    Dim mFolder As String = ""

    ''' <summary>
    ''' Reads two fields of record xRec of table xTable; blanks when the record is not there.
    ''' </summary>
    Private Function xRead(ByVal xTable As Object, ByVal xRec As Object, ByVal f1 As String, ByVal f2 As String) As String()
        Dim r() As String = {"", ""}
        If CLng(Val(xRec & "")) <= 0 Then Return r
        XUSE(xTable, "SHARE")
        sx_Go(CLng(Val(xRec & "")))
        If sx_Eof() = 0 Then
            r(0) = Trim(sx_GetString(f1))
            r(1) = Trim(sx_GetString(f2))
        End If
        sx_Close()
        Return r
    End Function

    Private Function xSafe(ByVal s As String) As String
        Dim b As New System.Text.StringBuilder
        For Each ch As Char In Trim(s)
            b.Append(IIf(Char.IsLetterOrDigit(ch) Or ch = "-"c Or ch = "."c, ch, "_"c))
        Next
        Return b.ToString()
    End Function

    Private Sub PCFSYS_List_Documents_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim xKind As String, xKey As String, xTitle As String, r() As String
        Select Case Trim(mCallFrom & "")
            Case "C"
                r = xRead(fPCFCLI, mPointerP2, "C_CLIENT", "C_NAME")
                xKind = "CLI" : xKey = r(0) : xTitle = "Client " & r(0) & " - " & r(1)
            Case "F"
                r = xRead(fPCFFOR, mPointerP2, "F_SUPPLIER", "F_NAME")
                xKind = "FOR" : xKey = r(0) : xTitle = "Supplier " & r(0) & " - " & r(1)
            Case "P"
                r = xRead(fPCFPRO, mPointerP2, "P_PRODUCT", "P_NAME")
                xKind = "PRO" : xKey = r(0) : xTitle = "Product " & r(0) & " - " & r(1)
            Case "E"
                r = xRead(fPCFENC, mPointer1, "E_NUMBER", "E_SUPPLIER")
                xKind = "ENC" : xKey = r(0) : xTitle = "Supplier order " & r(0) & " - supplier " & r(1)
            Case "X"
                xKind = "FCT" : xKey = Trim(mDocTp & "") & Trim(mNumber & "")
                xTitle = "Document " & Trim(mDocTp & "") & " " & Trim(mNumber & "") & " - client " & Trim(mCliCode & "")
            Case "N"
                xKind = "ENT" : xKey = Trim(mForCode & "") & "_" & Trim(mDocTp & "") & Trim(mNumber & "")
                xTitle = "Purchase document " & Trim(mDocTp & "") & " " & Trim(mNumber & "") & " - supplier " & Trim(mForCode & "")
            Case "O"
                xKind = "ORC" : xKey = Trim(mNumber & "") : xTitle = "Quotation " & xKey & " - client " & Trim(mCliCode & "")
            Case "L"
                xKind = "ECL" : xKey = Trim(mNumber & "") : xTitle = "Client order " & xKey & " - client " & Trim(mCliCode & "")
            Case Else
                xKind = "GEN" : xKey = "" : xTitle = "General documents"
        End Select
        If xKey = "" And xKind <> "GEN" Then
            MsgBox("No record selected", MsgBoxStyle.Exclamation, mSystemName)
            xKind = "GEN" : xTitle = "General documents"
        End If

        If Trim(mPath7 & "") = "" Or Trim(mPath7 & "") = "\" Then
            MsgBox("The documents folder (Utilities / Database Location, path 7) is not set", MsgBoxStyle.Critical, mSystemName)
            btnAdd.Enabled = False
            Exit Sub
        End If
        mFolder = mPath7 & xKind & IIf(xKey = "", "", "_" & xSafe(xKey))
        lblEntity.Text = xTitle
        lblFolder.Text = mFolder
        Me.Text = "Documents - " & xTitle
        xLoadList()
    End Sub

    Private Sub xLoadList()
        lvDocs.Items.Clear()
        If mFolder = "" OrElse Not Directory.Exists(mFolder) Then Exit Sub
        For Each f As FileInfo In New DirectoryInfo(mFolder).GetFiles()
            Dim it As New ListViewItem(f.Name)
            it.SubItems.Add(Format(Math.Ceiling(f.Length / 1024), "###,###,##0") & " KB")
            it.SubItems.Add(Format(f.LastWriteTime, "dd/MM/yyyy HH:mm"))
            it.Tag = f.FullName
            lvDocs.Items.Add(it)
        Next
        btnOpen.Enabled = lvDocs.Items.Count > 0
        btnDelete.Enabled = lvDocs.Items.Count > 0
        If lvDocs.Items.Count > 0 Then lvDocs.Items(0).Selected = True
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click, lvDocs.DoubleClick
        If lvDocs.SelectedItems.Count = 0 Then Exit Sub
        Dim xFile As String = lvDocs.SelectedItems(0).Tag
        Try
            Dim psi As New System.Diagnostics.ProcessStartInfo(xFile)
            psi.UseShellExecute = True
            System.Diagnostics.Process.Start(psi)
        Catch ex As Exception
            MsgBox("Cannot open " & lvDocs.SelectedItems(0).Text & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, mSystemName)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim d As New OpenFileDialog
        d.Title = "Documents to keep for " & lblEntity.Text
        d.Multiselect = True
        d.CheckFileExists = True
        If d.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            Directory.CreateDirectory(mFolder)
            For Each xSrc As String In d.FileNames
                Dim xDest As String = Path.Combine(mFolder, Path.GetFileName(xSrc))
                If File.Exists(xDest) Then
                    If MsgBox(Path.GetFileName(xSrc) & " is already there. Replace it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Continue For
                End If
                File.Copy(xSrc, xDest, True)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, mSystemName)
        End Try
        xLoadList()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lvDocs.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Delete " & lvDocs.SelectedItems(0).Text & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        Try
            File.Delete(lvDocs.SelectedItems(0).Tag)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, mSystemName)
        End Try
        xLoadList()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
