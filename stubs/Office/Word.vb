' Stand-in for Microsoft.Office.Interop.Word (the Word host program driven through COM).
' Only what the program calls: New ApplicationClass, .Documents.Add(template), .Selection
' (TypeText, Range, EndKey), .Visible, .Quit; Document.Tables.Add(range, rows, cols), SaveAs,
' PrintOut, Close; Table.Cell(r, c).Range.Text and AutoFormat. The document keeps its paragraphs
' and tables in order; Add starts from a .docx/.dotx template's paragraphs and tables, SaveAs
' writes a real .docx (DocumentFormat.OpenXml), PrintOut prints the text on the default printer,
' and Visible = True shows the active document's text in a window.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms
Imports OX = DocumentFormat.OpenXml
Imports W = DocumentFormat.OpenXml.Wordprocessing
Imports DocumentFormat.OpenXml.Packaging

Namespace Microsoft.Office.Interop.Word
    Public Class ApplicationClass
        Private mVisible As Boolean, mForm As Form, mBox As TextBox
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Selection As Selection
        Public Sub New()
            Documents = New Documents(Me)
            Selection = New Selection(Me)
        End Sub
        Public ReadOnly Property ActiveDocument As Document
            Get
                Return Documents.Active
            End Get
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value : ShowState()
            End Set
        End Property
        ''' <summary>
        ''' SaveChanges is ignored and documents are neither saved nor closed, only the window,
        ''' whereas Word's Quit closes every document.
        ''' </summary>
        Public Sub Quit(Optional SaveChanges As Object = Nothing)
            If mForm IsNot Nothing Then mForm.Close()
            mForm = Nothing
        End Sub

        ''' <summary>Shows the active document's text in a window while Visible, as Word would.</summary>
        Friend Sub ShowState()
            If Not mVisible OrElse ActiveDocument Is Nothing Then
                If mForm IsNot Nothing Then mForm.Hide()
                Return
            End If
            If mForm Is Nothing OrElse mForm.IsDisposed Then
                mForm = New Form With {.Size = New Size(800, 600), .StartPosition = FormStartPosition.CenterScreen}
                mBox = New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                         .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .BackColor = Color.White}
                mForm.Controls.Add(mBox)
            End If
            mForm.Text = ActiveDocument.Name & " - Word"
            mBox.Text = String.Join(vbCrLf, ActiveDocument.PlainLines())
            mForm.Show() : mForm.Activate()
            mBox.Select(0, 0)
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly mApp As ApplicationClass, mDocs As New List(Of Document)
        Private mNext As Integer = 1
        Friend Sub New(app As ApplicationClass)
            mApp = app
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return mDocs.Count
            End Get
        End Property
        Friend ReadOnly Property Active As Document
            Get
                ' With no document this gives Nothing, where Word's ActiveDocument raises an
                ' error; here the active document is always the last one added that is still open.
                Return If(mDocs.Count = 0, Nothing, mDocs(mDocs.Count - 1))
            End Get
        End Property
        ''' <summary>New document from the template's text (a Word package; anything else starts empty),
        ''' made the active one with the insertion point at its start.</summary>
        Public Function Add(Optional Template As Object = Nothing, Optional NewTemplate As Object = Nothing,
                            Optional DocumentType As Object = Nothing, Optional Visible As Object = Nothing) As Document
            ' NewTemplate, DocumentType and Visible are ignored, while Word honours them.
            Dim d As New Document(mApp, "Document" & mNext)
            mNext += 1
            Dim t As String = If(Template Is Nothing, "", CStr(Template))
            If t <> "" AndAlso File.Exists(t) Then d.LoadText(t)
            mDocs.Add(d)
            mApp.Selection.MoveTo(0, 0)
            If mApp.Visible Then mApp.ShowState()
            Return d
        End Function
        Friend Sub Remove(d As Document)
            mDocs.Remove(d)
            mApp.Selection.MoveTo(0, 0)
            mApp.ShowState()
        End Sub
    End Class

    Friend Class Para
        Public Text As String
        Public Sub New(t As String)
            Text = t
        End Sub
    End Class

    Public Class Document
        Private ReadOnly mApp As ApplicationClass
        Friend ReadOnly Blocks As New List(Of Object) From {New Para("")}   ' Para or Table, in order
        Public ReadOnly Property Tables As Tables
        Public Property Name As String
        Public Property FullName As String = ""
        Friend Sub New(app As ApplicationClass, nm As String)
            mApp = app : Name = nm : Tables = New Tables(Me)
        End Sub

        Friend Sub LoadText(file As String)
            Try
                Using pk = WordprocessingDocument.Open(file, False)
                    Dim body = pk.MainDocumentPart?.Document?.Body
                    If body Is Nothing Then Return
                    Blocks.Clear()
                    For Each el In body.ChildElements
                        If TypeOf el Is W.Paragraph Then
                            Blocks.Add(New Para(ParaText(el)))
                        ElseIf TypeOf el Is W.Table Then
                            Dim rows = el.Elements(Of W.TableRow)().ToList()
                            Dim nc = If(rows.Count = 0, 0, rows.Max(Function(r) r.Elements(Of W.TableCell)().Count()))
                            If nc = 0 Then Continue For
                            Dim t As New Table(rows.Count, nc)
                            For r = 0 To rows.Count - 1
                                Dim c = 0
                                For Each tc In rows(r).Elements(Of W.TableCell)()
                                    t.Cells(r, c) = String.Join(vbCr, tc.Elements(Of W.Paragraph)().Select(Function(p) ParaText(p)))
                                    c += 1
                                Next
                            Next
                            Blocks.Add(t)
                        End If
                    Next
                    If Blocks.Count = 0 OrElse TypeOf Blocks(Blocks.Count - 1) Is Table Then Blocks.Add(New Para(""))
                End Using
            Catch ex As Exception
                ' Word would open a .doc or .rtf template with its content; here any template that
                ' fails to load as a Word package gives an empty document.
                Blocks.Clear() : Blocks.Add(New Para(""))   ' not a Word package (.doc, .rtf, ...): start empty
            End Try
        End Sub

        Private Shared Function ParaText(p As OX.OpenXmlElement) As String
            Dim sb As New System.Text.StringBuilder
            For Each el In p.Descendants()
                If TypeOf el Is W.Text Then
                    sb.Append(el.InnerText)
                ElseIf TypeOf el Is W.TabChar Then
                    sb.Append(vbTab)
                ElseIf TypeOf el Is W.Break Then
                    sb.Append(vbVerticalTab)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Inserts text at paragraph block b, position pos (CR, LF or CR LF start a new
        ''' paragraph); b and pos come back at the end of the inserted text.</summary>
        Friend Sub InsertText(ByRef b As Integer, ByRef pos As Integer, text As String)
            Dim parts = text.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr).Split(CChar(vbCr))
            Dim p = DirectCast(Blocks(b), Para)
            Dim tail = p.Text.Substring(pos)
            p.Text = p.Text.Substring(0, pos) & parts(0)
            For i = 1 To parts.Length - 1
                b += 1 : p = New Para(parts(i)) : Blocks.Insert(b, p)
            Next
            pos = p.Text.Length : p.Text &= tail
        End Sub

        ''' <summary>The text as lines: paragraphs, then each table drawn with | between cells.</summary>
        Friend Function PlainLines() As List(Of String)
            Dim lines As New List(Of String)
            For Each bl In Blocks
                If TypeOf bl Is Para Then
                    lines.Add(DirectCast(bl, Para).Text.Replace(vbVerticalTab, " "))
                    Continue For
                End If
                Dim t = DirectCast(bl, Table), wid(t.Columns - 1) As Integer
                For r = 0 To t.Rows - 1
                    For c = 0 To t.Columns - 1
                        wid(c) = Math.Max(wid(c), CellText(t, r, c).Length)
                    Next
                Next
                Dim rule = "+" & String.Join("+", wid.Select(Function(w) New String("-"c, w + 2))) & "+"
                lines.Add(rule)
                For r = 0 To t.Rows - 1
                    Dim cells(t.Columns - 1) As String
                    For c = 0 To t.Columns - 1 : cells(c) = CellText(t, r, c).PadRight(wid(c)) : Next
                    lines.Add("| " & String.Join(" | ", cells) & " |")
                    If r = 0 OrElse r = t.Rows - 1 Then lines.Add(rule)
                Next
            Next
            Return lines
        End Function
        Private Shared Function CellText(t As Table, r As Integer, c As Integer) As String
            Return If(t.Cells(r, c), "").Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>Writes the document as a .docx: its paragraphs and bordered tables in order.</summary>
        Public Sub SaveAs(FileName As Object, Optional FileFormat As Object = Nothing)
            ' FileFormat is ignored, so a .docx package is written whatever format is asked for,
            ' unlike Word, which saves in the requested format.
            Dim f = CStr(FileName)
            Using pk = WordprocessingDocument.Create(f, OX.WordprocessingDocumentType.Document)
                Dim body As New W.Body
                For Each bl In Blocks
                    If TypeOf bl Is Para Then body.Append(MakePara(DirectCast(bl, Para).Text, False)) : Continue For
                    Dim t = DirectCast(bl, Table)
                    Dim borders As New W.TableBorders(New W.TopBorder, New W.LeftBorder, New W.BottomBorder, New W.RightBorder, New W.InsideHorizontalBorder, New W.InsideVerticalBorder)
                    For Each bd As W.BorderType In borders.ChildElements
                        bd.Val = W.BorderValues.Single : bd.Size = 4
                    Next
                    Dim tbl As New W.Table(New W.TableProperties(borders, New W.TableWidth With {.Type = W.TableWidthUnitValues.Pct, .Width = "5000"}))
                    For r = 0 To t.Rows - 1
                        Dim tr As New W.TableRow
                        For c = 0 To t.Columns - 1
                            Dim tc As New W.TableCell
                            For Each line In If(t.Cells(r, c), "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr).Split(CChar(vbCr))
                                tc.Append(MakePara(line, r = 0 AndAlso t.AutoFormatType > 0))   ' auto-formats set the heading row bold
                            Next
                            tr.Append(tc)
                        Next
                        tbl.Append(tr)
                    Next
                    body.Append(tbl)
                Next
                pk.AddMainDocumentPart().Document = New W.Document(body)
                pk.MainDocumentPart.Document.Save()
            End Using
            FullName = Path.GetFullPath(f) : Name = Path.GetFileName(f)
        End Sub
        Private Shared Function MakePara(text As String, bold As Boolean) As W.Paragraph
            Dim run As New W.Run
            If bold Then run.Append(New W.RunProperties(New W.Bold))
            Dim first = True
            For Each piece In text.Split(CChar(vbVerticalTab))
                If Not first Then run.Append(New W.Break)
                first = False
                Dim cells = piece.Split(CChar(vbTab))
                For i = 0 To cells.Length - 1
                    If i > 0 Then run.Append(New W.TabChar)
                    If cells(i) <> "" Then run.Append(New W.Text(cells(i)) With {.Space = OX.SpaceProcessingModeValues.Preserve})
                Next
            Next
            Return New W.Paragraph(run)
        End Function

        ''' <summary>Prints the text on the default printer; says so when there is none.</summary>
        Public Sub PrintOut(Optional Background As Object = Nothing)
            ' Prints the monospaced lines from PlainLines, with tables drawn in characters,
            ' instead of Word's laid-out pages; Background is ignored.
            Dim lines = PlainLines(), pos = 0
            Try
                If PrinterSettings.InstalledPrinters.Count = 0 Then
                    MessageBox.Show("No printer is installed: " & Name & " was not printed.", "Word", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If
                Using doc As New PrintDocument With {.DocumentName = Name}, f As New Font(FontFamily.GenericMonospace, 9)
                    AddHandler doc.PrintPage,
                        Sub(s, e)
                            Dim y As Single = e.MarginBounds.Top, h = f.GetHeight(e.Graphics)
                            Do While pos < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(lines(pos), f, Brushes.Black, e.MarginBounds.Left, y)
                                y += h : pos += 1
                            Loop
                            e.HasMorePages = pos < lines.Count
                        End Sub
                    doc.Print()
                End Using
            Catch ex As Exception
                MessageBox.Show(Name & " was not printed: " & ex.Message, "Word", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        ''' <summary>Closes the document; SaveChanges True (wdSaveChanges) saves it first where it has a file.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            ' Only -1 saves, and only when the document already has a file; Word can prompt the
            ' user for -2, an omitted value or an unsaved new document, while this stub never
            ' prompts.
            If SaveChanges IsNot Nothing AndAlso CInt(SaveChanges) = -1 AndAlso FullName <> "" Then SaveAs(FullName)
            mApp.Documents.Remove(Me)
        End Sub
    End Class

    Public Class Tables
        Private ReadOnly mDoc As Document
        Friend Sub New(d As Document)
            mDoc = d
        End Sub
        ''' <summary>Puts a new empty table at the range's insertion point (splitting its paragraph).</summary>
        Public Function Add(Range As Range, NumRows As Integer, NumColumns As Integer, Optional DefaultTableBehavior As Object = Nothing,
                            Optional AutoFitBehavior As Object = Nothing) As Table
            ' DefaultTableBehavior and AutoFitBehavior are ignored.
            Dim t As New Table(NumRows, NumColumns)
            Dim b = Range.Block, p = DirectCast(mDoc.Blocks(b), Para)
            If Range.Pos > 0 Then
                mDoc.Blocks.Insert(b + 1, New Para(p.Text.Substring(Range.Pos)))
                p.Text = p.Text.Substring(0, Range.Pos) : b += 1
            End If
            mDoc.Blocks.Insert(b, t)
            Range.Sel?.MoveTo(b + 1, 0)
            Return t
        End Function
        Default Public ReadOnly Property Item(index As Integer) As Table
            Get
                Return mDoc.Blocks.OfType(Of Table)().ElementAt(index - 1)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return mDoc.Blocks.OfType(Of Table)().Count()
            End Get
        End Property
    End Class

    Public Class Table
        Friend Cells(,) As String
        Public ReadOnly Property Rows As Integer
        Public ReadOnly Property Columns As Integer
        ''' <summary>The table format (WdTableFormat) last given to AutoFormat; 0 = none.</summary>
        Public Property AutoFormatType As Integer
        Friend Sub New(nr As Integer, nc As Integer)
            Rows = nr : Columns = nc
            ReDim Cells(nr - 1, nc - 1)
        End Sub
        Public Function Cell(Row As Integer, Column As Integer) As Cell
            Return New Cell(Me, Row - 1, Column - 1)
        End Function
        Public Sub AutoFormat(Optional Format As Object = Nothing)
            ' The format is only recorded; Word applies the preset's styling, while here its only
            ' effect is a bold first row on saving.
            AutoFormatType = If(Format Is Nothing, 0, CInt(Format))
        End Sub
    End Class

    Public Class Cell
        Public ReadOnly Property Range As Range
        Friend Sub New(t As Table, r As Integer, c As Integer)
            Range = New Range With {.Tbl = t, .Row = r, .Col = c}
        End Sub
    End Class

    ''' <summary>A table cell's text, or an insertion point in a paragraph (the selection's range).</summary>
    Public Class Range
        Friend Tbl As Table, Row As Integer, Col As Integer
        Friend Doc As Document, Sel As Selection, Block As Integer, Pos As Integer
        Public Property Text As String
            Get
                ' Cell text comes back without the end-of-cell characters that Word's
                ' Cell.Range.Text ends with.
                Return If(Tbl IsNot Nothing, If(Tbl.Cells(Row, Col), ""), "")
            End Get
            Set(value As String)
                If Tbl IsNot Nothing Then
                    Tbl.Cells(Row, Col) = value
                ElseIf Doc IsNot Nothing Then
                    Doc.InsertText(Block, Pos, value)
                End If
            End Set
        End Property
    End Class

    Public Class Selection
        Private ReadOnly mApp As ApplicationClass
        Private mBlock As Integer, mPos As Integer
        Friend Sub New(app As ApplicationClass)
            mApp = app
        End Sub
        Friend Sub MoveTo(b As Integer, pos As Integer)
            mBlock = b : mPos = pos
        End Sub
        Public Sub TypeText(Text As String)
            Dim d = mApp.ActiveDocument
            If d Is Nothing Then Throw New InvalidOperationException("No document is open.")
            d.InsertText(mBlock, mPos, If(Text, ""))
            If mApp.Visible Then mApp.ShowState()
        End Sub
        ''' <summary>The insertion point as a range.</summary>
        Public ReadOnly Property Range As Range
            Get
                Return New Range With {.Doc = mApp.ActiveDocument, .Sel = Me, .Block = mBlock, .Pos = mPos}
            End Get
        End Property
        ''' <summary>Unit 6 (wdStory) goes to the end of the document; other units to the end of the paragraph.</summary>
        Public Sub EndKey(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing)
            ' Extend is ignored, so the selection never grows; with Unit omitted Word goes to the
            ' end of the line, not of the paragraph.
            Dim d = mApp.ActiveDocument
            If d Is Nothing Then Return
            If Unit IsNot Nothing AndAlso CInt(Unit) = 6 Then
                If TypeOf d.Blocks(d.Blocks.Count - 1) Is Table Then d.Blocks.Add(New Para(""))
                mBlock = d.Blocks.Count - 1
            End If
            mPos = DirectCast(d.Blocks(mBlock), Para).Text.Length
        End Sub
    End Class
End Namespace
