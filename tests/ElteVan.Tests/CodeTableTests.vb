Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports ElteVan

''' <summary>Code tables and utilities (issue 18): the PCFTAB screens, employees, the report
''' generator and the report viewer.</summary>
<Collection("program")>
Public Class CodeTableTests

    ''' <summary>Ui.Raise for a handler of the code table screens' base class (PCFTAB_Base).</summary>
    Private Shared Sub Press(ByVal t As Form, ByVal handler As String)
        ' DeclaredOnly makes GetMethod see only members declared on that exact type, so the loop
        ' climbs BaseType until some type in the chain declares the handler; handlers written once
        ' on PCFTAB_Base are found this way from any subclass, and the name must exist somewhere
        ' in the chain.
        Dim fl = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly
        Dim ty = t.GetType()
        Do While ty.GetMethod(handler, fl) Is Nothing
            ty = ty.BaseType
        Loop
        ' The form itself is passed as sender with EventArgs.Empty, matching the usual (sender, e)
        ' handler shape.
        ty.GetMethod(handler, fl).Invoke(t, {t, EventArgs.Empty})
    End Sub

    ''' <summary>Grid row holding code c in column 1, 0 when none.</summary>
    Private Shared Function RowOf(ByVal g As C1.Win.C1FlexGrid.C1FlexGrid, ByVal c As String) As Integer
        ' The scan starts at row 1, which lets 0 mean no match; appending "" turns a Nothing cell
        ' into an empty string before Trim and the comparison.
        For r = 1 To g.Rows.Count - 1
            If Trim(g.GetData(r, 1) & "") = c Then Return r
        Next
        Return 0
    End Function

    <Fact>
    Public Sub EachCodeTableAddsModifiesDeletesAndRefusesABlankCode()
        ' Each test begins with FirstStart and disposes the form it returns before opening any
        ' screen.
        FirstStart().Dispose()
        ' The same add, refuse, modify and delete sequence runs on eleven screens that all derive
        ' from PCFTAB_Base, the employees list among them; each screen is disposed at the end of
        ' its own pass.
        For Each t As PCFTAB_Base In New PCFTAB_Base() {New PCFTAB_Familias, New PCFTAB_Salesmen, New PCFTAB_Armazens,
                New PCFTAB_Metodos_Pag, New PCFTAB_Regions, New PCFTAB_Tipos_Cli, New PCFTAB_Bancos, New PCFTAB_Currencies_Table,
                New PCFTAB_Departments, New PCFTAB_Referencias, New PCFEMP_Lista_Empregados}
            Using New Ui()
                t.Show()
                ' Later counts are taken relative to n0, the grid's row count right after Show, so
                ' they do not depend on what the grid already held.
                Dim n0 = t.Grid1.Rows.Count
                ' B2 is saved before A1, so the order assertion shows the grid is sorted by code
                ' rather than kept in insertion order.
                For Each c In {"B2", "A1"}
                    t.sCode.Text = c : t.sName.Text = "Name " & c
                    Press(t, "btnSave_Click")
                Next
                Assert.Equal(n0 + 2, t.Grid1.Rows.Count)
                Assert.True(RowOf(t.Grid1, "A1") < RowOf(t.Grid1, "B2"), t.Name & ": code order")
                ' a blank code, and a code already there, are refused
                t.sCode.Text = "" : t.sName.Text = "No code"
                ' Calling xEditUpdate directly exposes its False result on refusal; the two
                ' messages it raises are gathered in Ui.Messages and checked together afterwards.
                Assert.False(t.xEditUpdate())
                t.sCode.Text = "A1" : t.sName.Text = "Again"
                Assert.False(t.xEditUpdate())
                Assert.Contains(Ui.Messages, Function(m) m.Contains("Code and Name must be entered"))
                Assert.Contains(Ui.Messages, Function(m) m.Contains("Entry already exists"))
                ' modify A1: a click on its row loads it, Save writes the name
                t.xLoad()
                ' Setting Grid1.Row and then calling xDecideWhatToDo plays the part of the row
                ' click; the name is looked up by code again because rows can move.
                t.Grid1.Row = RowOf(t.Grid1, "A1") : t.xDecideWhatToDo()
                t.sName.Text = "Renamed"
                Press(t, "btnSave_Click")
                Assert.Equal("Renamed", t.Grid1.GetData(RowOf(t.Grid1, "A1"), 2))
                ' delete B2 (Delete in the menu, then its row; the question answered Yes)
                Press(t, "EliminaToolStripMenuItem_Click")
                t.Grid1.Row = RowOf(t.Grid1, "B2") : t.xDecideWhatToDo()
                ' One of the two added codes remains, hence n0 + 1.
                Assert.Equal(n0 + 1, t.Grid1.Rows.Count)
                Assert.Equal(0, RowOf(t.Grid1, "B2"))
                t.Dispose()
            End Using
        Next
        ' the families left are offered by the new product screen
        Dim p As New PCFPRO_Novo
        p.Show()
        ' The product screen lists families as code and name joined by a space, so "A1 Renamed"
        ' shows both the rename and that A1 survived its pass, while B2 was deleted.
        Assert.Contains("A1 Renamed", p.sFam.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        p.Dispose()
    End Sub

    <Fact>
    Public Sub GenericTablesAddModifyAndDeleteWithinTheirOwnTable()
        FirstStart().Dispose()
        ' mTabela chooses which generic table PCFTAB_Tabelas works on; switching it to "M" further
        ' down checks that entries stay in their own table.
        mTabela = "X"
        Using New Ui()
            Dim t As New PCFTAB_Tabelas
            t.Show()
            For Each c In {"GEN-CABLE", "GEN-SWITCH"}
                t.sCode.Text = c : t.sName.Text = "Generic " & c
                Press(t, "btnSave_Click")
            Next
            ' An empty table's grid has one row, as the "M" check below shows, so 3 rows means
            ' exactly the two new codes.
            Assert.Equal(3, t.Grid1.Rows.Count)
            t.sCode.Text = "" : t.sName.Text = "x"
            ' Here the blank code goes through the Save handler rather than a direct xEditUpdate
            ' call, and only the message is checked.
            Press(t, "btnSave_Click")
            Assert.Contains(Ui.Messages, Function(x) x.Contains("Code and Name must be entered"))
            Press(t, "ModificaToolStripMenuItem_Click")
            ' In Modify mode the row pick loads GEN-CABLE into the fields for editing.
            t.Grid1.Row = RowOf(t.Grid1, "GEN-CABLE") : t.xDecideWhatToDo()
            t.sName.Text = "Cable, any"
            Press(t, "btnSave_Click")
            Assert.Equal("Cable, any", Trim(t.Grid1.GetData(RowOf(t.Grid1, "GEN-CABLE"), 2)))
            ' a code typed after the Modify is added, the modified one stays
            t.sCode.Text = "GEN-LAMP" : t.sName.Text = "Generic lamp"
            Press(t, "btnSave_Click")
            ' GEN-LAMP becomes a fourth row although the screen was last in Modify for GEN-CABLE,
            ' and the next line shows GEN-CABLE kept its edited name.
            Assert.Equal(4, t.Grid1.Rows.Count)
            Assert.Equal("Cable, any", Trim(t.Grid1.GetData(RowOf(t.Grid1, "GEN-CABLE"), 2)))
            Press(t, "EliminaToolStripMenuItem_Click")
            t.Grid1.Row = RowOf(t.Grid1, "GEN-SWITCH") : t.xDecideWhatToDo()
            Assert.Equal(3, t.Grid1.Rows.Count)
            t.Dispose()
            ' another table of PCFTAB does not see them
            mTabela = "M"
            Dim m As New PCFTAB_Tabelas
            m.Show()
            ' A single row means table "M" holds none of the entries added under "X".
            Assert.Equal(1, m.Grid1.Rows.Count)
            m.Dispose()
        End Using
    End Sub

    ''' <summary>Two families through their screen.</summary>
    Private Shared Sub TwoFamilies()
        ' Both report tests rely on this helper to give the families table two rows named "Family
        ' F1" and "Family F2".
        Using New Ui()
            Dim t As New PCFTAB_Familias
            t.Show()
            For Each c In {"F1", "F2"}
                t.sCode.Text = c : t.sName.Text = "Family " & c
                Press(t, "btnSave_Click")
            Next
            t.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ReportGeneratorExtractsTheTickedFieldsOfATable()
        FirstStart().Dispose()
        TwoFamilies()
        Using New Ui()
            Dim g As New PCFUTL_Report_Gen1
            g.Show()
            ' Extract and Return lie inside the screen
            Assert.True(ClientTests.Inside(g, g.btnCriaFich) AndAlso ClientTests.Inside(g, g.btnReturn))
            g.sFile.EditText = "PCFFAM - Families"
            ' Setting EditText and raising sFile_SelChange plays the choice of the families table;
            ' the handler fills Grid1 with its fields, the name in column 2 and the tick in column
            ' 1.
            Ui.Raise(g, "sFile_SelChange")
            Dim nFields = 0
            For r = 1 To g.Grid1.Rows.Count - 1
                ' Only F_NAME is ticked, and nFields confirms that exactly one field row carries
                ' that name.
                If Trim(g.Grid1.GetData(r, 2) & "") = "F_NAME" Then g.Grid1.SetData(r, 1, True) : nFields += 1
            Next
            Assert.Equal(1, nFields)
            Ui.Raise(g, "btnGeraFich_Click")
            ' Two registers are the two families; Grid2 then holds one column per ticked field,
            ' captioned with the field name, and one row per register in order F1, F2.
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Extracted 2 registers"))
            Assert.Equal("F_NAME", Trim(g.Grid2.Cols(1).Caption))
            Assert.Equal({"Family F1", "Family F2"}, {Trim(g.Grid2.GetData(1, 1)), Trim(g.Grid2.GetData(2, 1))})
            g.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ReportViewerShowsTheTableAndExportsIt()
        FirstStart().Dispose()
        TwoFamilies()
        ' the company logo the viewer copies (without it the viewer first asks for one)
        Using b As New Drawing.Bitmap(35, 15) : b.Save(mPath1 & "Logo.jpg", Drawing.Imaging.ImageFormat.Jpeg) : End Using
        Dim csv = Path.Combine(Environment.CurrentDirectory, "families.csv")
        ' The function given to Ui receives forms as they open; it handles only the CRPrint viewer
        ' and returns False for any other form.
        Using New Ui(Function(x)
                         Dim v = TryCast(x, CRPrint)
                         If v Is Nothing Then Return False
                         ' The Crystal report is exported as character-separated values to the csv
                         ' path read back below; xExportToPDF must leave mAttachFileName naming a
                         ' non-empty file.
                         v.oRpt.ExportToDisk(ExportFormatType.CharacterSeparatedValues, csv)
                         v.xExportToPDF()
                         v.Close()
                         Return True
                     End Function)
            Dim t As New PCFTAB_Familias
            t.Show()
            ' Printing from the families screen opens the viewer, which the function above handles
            ' and closes.
            Press(t, "ImprimeToolStripMenuItem_Click")
            t.Dispose()
        End Using
        Dim text = File.ReadAllText(csv)
        Assert.Contains("Family F1", text)
        Assert.Contains("Family F2", text)
        Assert.True(File.Exists(mAttachFileName))
        Assert.True(New FileInfo(mAttachFileName).Length > 0)
    End Sub

    <Fact>
    Public Sub ReportViewerPrintsTheReportToAFile()
        FirstStart().Dispose()
        TwoFamilies()
        Using b As New Drawing.Bitmap(35, 15) : b.Save(mPath1 & "Logo.jpg", Drawing.Imaging.ImageFormat.Jpeg) : End Using
        Dim ps = Path.Combine(Environment.CurrentDirectory, "families.ps")
        ' Removing the file first stops one left by an earlier run from satisfying the checks;
        ' File.Delete does nothing when the file is missing.
        File.Delete(ps)
        ' the viewer's Print; in the print dialog "Print to file" ticked, OK; in the file dialog the name, Save
        Using New Ui(Function(x)
                         Dim v = TryCast(x, CRPrint)
                         If v IsNot Nothing Then
                             ' Raising Toolbar3_ToolClick with Toolbar3's "Print" tool plays a
                             ' click on the viewer's Print button; the dialogs it opens come back
                             ' through this same function.
                             Ui.Raise(v, "Toolbar3_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(v.Toolbar3.Tools("Print"), Nothing))
                             v.Close()
                             Return True
                         End If
                         ' Dialogs are recognised by a type name ending in "DialogForm"; any other
                         ' form is left alone by returning False.
                         If Not x.GetType().Name.EndsWith("DialogForm") Then Return False
                         Dim cs = Ui.All(x).ToList()
                         ' Ampersands are stripped because control texts can carry "&" mnemonics.
                         Dim tick = cs.OfType(Of CheckBox)().FirstOrDefault(Function(c) c.Text.Replace("&", "") = "Print to file")
                         If tick IsNot Nothing Then tick.Checked = True
                         Dim name = cs.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                         ' One function answers both dialogs: the print dialog has the tick, which
                         ' is checked; the file dialog has no tick but an editable DropDown combo,
                         ' which receives the path; then the first button reading OK or Save is
                         ' clicked.
                         If tick Is Nothing AndAlso name IsNot Nothing Then name.Text = ps
                         cs.OfType(Of Button)().First(Function(c) c.Text = "OK" OrElse c.Text.Replace("&", "") = "Save").PerformClick()
                         Return True
                     End Function)
            Dim t As New PCFTAB_Familias
            t.Show()
            Press(t, "ImprimeToolStripMenuItem_Click")
            t.Dispose()
        End Using
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("not printed"))
        ' a PostScript file of one page holding the families (its text read back with ghostscript)
        Dim text = File.ReadAllText(ps)
        ' A PostScript file begins with "%!PS", and the "%%Pages: 1" comment shows the two
        ' families fit on one page.
        Assert.StartsWith("%!PS", text)
        Assert.Contains("%%Pages: 1", text)
        ' Ghostscript's txtwrite device writes the page text to standard output
        ' ("-sOutputFile=-"); -dNOPAUSE and -dBATCH let it run without prompts and exit, and the
        ' path is quoted to allow spaces. With UseShellExecute off, "gs" has to be found on the
        ' PATH.
        Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("gs", "-q -dNOPAUSE -dBATCH -sDEVICE=txtwrite -sOutputFile=- """ & ps & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim printed = p.StandardOutput.ReadToEnd()
            Assert.Contains("Family F1", printed)
            Assert.Contains("Family F2", printed)
        End Using
    End Sub

    ''' <summary>First start, logged in; clients C0001 and C0002 made through PCFCLI_New.</summary>
    Private Shared Sub TwoClients()
        Dim f = FirstStart()
        Using New Ui()
            LogIn(f, Oper, Pass)
            ' F180 and the start form are disposed after LogIn, and F180 is set to Nothing.
            F180.Dispose() : F180 = Nothing : f.Dispose()
            ' Each entry reads code|name|address|city|postal; C0002 leaves address and postal
            ' blank, and the city is copied into sPtlNm as well.
            For Each c In {"C0001|ACME TRADING LTD|1 High Street|London|EC1 2AB", "C0002|BETA SUPPLIES||Leeds|"}
                Dim v = c.Split("|"c), n As New PCFCLI_New
                n.Show()
                n.sCliCode.Text = v(0) : n.sCliNm.Text = v(1) : n.sAddr1.Text = v(2) : n.sCity.Text = v(3) : n.sPostal.Text = v(4) : n.sPtlNm.Text = v(3)
                Ui.Raise(n, "btnSave_Click")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CapacitiesAddModifyDeleteAndRefuseABlankEntry()
        FirstStart().Dispose()
        Using New Ui()
            Dim t As New PCFTAB_Capacities
            t.Show()
            For Each c In {"REEL 500", "REEL 100"}
                Ui.Raise(t, "miAdd_Click")
                ' Substring(5) of "REEL 500" is "500", giving the pack "R500"; sDescr is the code
                ' column and sPack the name column.
                t.sDescr.Text = c : t.sPack.Text = "R" & c.Substring(5)
                t.xEditUpdate()
            Next
            ' REEL 500 is added before REEL 100 yet comes second, so the grid is sorted by
            ' description.
            Assert.Equal({"REEL 100", "REEL 500"}, {Trim(t.Grid1.GetData(1, 1)), Trim(t.Grid1.GetData(2, 1))})
            Ui.Raise(t, "miAdd_Click")
            t.sDescr.Text = "REEL 900" : t.sPack.Text = ""
            t.xEditUpdate()
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Code and Name must be entered"))
            t.sDescr.Text = "REEL 500" : t.sPack.Text = "R500"
            t.xEditUpdate()
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Entry already exists"))
            Ui.Raise(t, "miMod_Click")
            ' After sorting, row 1 is REEL 100, and its pack becomes R100-B.
            t.Grid1.Row = 1 : t.xDecideWhatToDo()
            t.sPack.Text = "R100-B"
            t.xEditUpdate()
            Assert.Equal("R100-B", Trim(t.Grid1.GetData(1, 2)))
            Ui.Raise(t, "miDel_Click")
            t.Grid1.Row = 2 : t.xDecideWhatToDo()
            ' Deleting row 2 (REEL 500) leaves the header and REEL 100.
            Assert.Equal(2, t.Grid1.Rows.Count)
            t.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CapacitiesAddAfterAModifyAddsAndKeepsTheModifiedEntry()
        FirstStart().Dispose()
        Using New Ui()
            Dim t As New PCFTAB_Capacities
            t.Show()
            Ui.Raise(t, "miAdd_Click")
            t.sDescr.Text = "REEL 500" : t.sPack.Text = "R500"
            t.xEditUpdate()
            ' Modify picks the row, then Add is chosen instead
            Ui.Raise(t, "miMod_Click")
            t.Grid1.Row = 1 : t.xDecideWhatToDo()
            ' Add is chosen after Modify has loaded REEL 500; the check that follows shows REEL
            ' 100 is added as a new row and REEL 500 stays.
            Ui.Raise(t, "miAdd_Click")
            t.sDescr.Text = "REEL 100" : t.sPack.Text = "R100"
            t.xEditUpdate()
            Assert.Equal({"REEL 100", "REEL 500"}, {Trim(t.Grid1.GetData(1, 1)), Trim(t.Grid1.GetData(2, 1))})
            t.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ClientDiscountsAddModifyDeleteAndPriceTheClientsLines()
        TwoClients()
        ' The same "C" given in mSubFunction is passed as the first argument of xDescon at the
        ' end.
        mCallFrom = "X" : mSubFunction = "C"
        Using New Ui()
            Dim d As New PCFTAB_Descontos
            d.Show()
            For Each c In {"C0001|10", "C0002|7"}
                d.sClient.Text = c.Split("|"c)(0) : d.sDesct1.Text = c.Split("|"c)(1) : d.sDesct2.Text = "5"
                Ui.Raise(d, "btnSave_Click")
            Next
            Assert.Equal(3, d.Grid1.Rows.Count)
            ' Column 2 shows the client's name taken from the clients made by TwoClients.
            Assert.Equal("ACME TRADING LTD", d.Grid1.GetData(1, 2))
            ' a blank client, an unknown one, the same client and class again: refused
            For Each c In {"", "C0009", "C0001"}
                d.sClient.Text = c : d.sDesct1.Text = "1"
                Assert.False(d.xEditUpdate())
            Next
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Client code must be entered"))
            Assert.Contains(Ui.Messages, Function(m) m.Contains("C0009 does not exist"))
            Assert.Contains(Ui.Messages, Function(m) m.Contains("discounts for this client and class already"))
            ' modify C0001 (a click on its row loads it), delete C0002 (answered Yes)
            Ui.Raise(d, "ModificaToolStripMenuItem_Click")
            d.Grid1.Row = 1 : d.xDecideWhatToDo()
            d.sDesct1.Text = "12"
            Ui.Raise(d, "btnSave_Click")
            Ui.Raise(d, "EliminaToolStripMenuItem_Click")
            d.Grid1.Row = 2 : d.xDecideWhatToDo()
            Assert.Equal(2, d.Grid1.Rows.Count)
            ' Column 4 holds the first discount, now 12 after the modify.
            Assert.Equal("12", d.Grid1.GetData(1, 4) & "")
            d.Dispose()
        End Using
        ' a document line of C0001 is priced with them, C0002 has none left
        mDesctCd = ""
        Assert.True(xDescon("C", "C0001", "P1"))
        Assert.Equal({12.0, 5.0}, {CDbl(mDesct1), CDbl(mDesct2)})
        Assert.False(xDescon("C", "C0002", "P1"))
    End Sub

    <Fact>
    Public Sub WordLetterOfAnOrderHoldsTheClientsAddress()
        TwoClients()
        ' an order of C0001 through PCFL11, as the orders list adds one
        mModulo = "PCFL80" : mFunction = "Add New" : mPointer1 = 0
        ' PCFL23 opens during the save and is closed here.
        Using New Ui(Function(x)
                         If Not TypeOf x Is PCFL23 Then Return False
                         x.Close() : Return True
                     End Function)
            Dim h As New PCFL11
            h.Show()
            h.sClient.Text = "C0001" : h.sRef.Text = "LETTER"
            ' The handler is taken from PCFL22 and invoked on a PCFL11, which reflection accepts
            ' only because h is a PCFL22.
            GetType(PCFL22).GetMethod("btnSave_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(h, {h, EventArgs.Empty})
        End Using
        ' the texts the operator keeps: a header, a footer and a template
        Dim head = mPath2 & "Head.txt", foot = mPath2 & "Foot.txt", tpl = mPath2 & "Letter.dot"
        ' The template file is empty.
        File.WriteAllText(head, "Dear Sirs, please find your order below.") : File.WriteAllText(foot, "Yours faithfully") : File.WriteAllText(tpl, "")
        ' "Print Word" on the order's row: the list sets the client and number, mFunction "ECL"
        mCliCode = "C0001" : mFunction = "ECL"
        ' mNumber is read after the order save above, and the document is named "ECL" plus the
        ' trimmed number under mPath2.
        Dim docx = mPath2 & "ECL" & Trim(mNumber) & ".docx"
        Using New Ui()
            Dim w As New PCFPRT_Print_Word
            w.Show()
            w.sHeader.Text = head : w.sBottom.Text = foot : w.sTemplate.Text = tpl
            Ui.Raise(w, "btnWord_Click")
        End Using
        Dim xml As String
        ' A .docx is a zip archive, and word/document.xml holds the body text checked below.
        Using z = IO.Compression.ZipFile.OpenRead(docx), r As New StreamReader(z.GetEntry("word/document.xml").Open())
            xml = r.ReadToEnd()
        End Using
        ' The postal code and city are expected on one line as "EC1 2AB London".
        For Each s In {"ACME TRADING LTD", "1 High Street", "EC1 2AB London", "Order Nr.: " & Trim(mNumber), "Dear Sirs", "Yours faithfully"}
            Assert.Contains(s, xml)
        Next
        ' ToList copies OpenForms first, because disposing forms changes the collection while it
        ' is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Text.EndsWith(" - Word") Then f.Dispose()
        Next
    End Sub
End Class
