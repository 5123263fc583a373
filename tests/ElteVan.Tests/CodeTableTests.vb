Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports ElteVan

''' <summary>Code tables and utilities (issue 18): the PCFTAB screens, employees, the report
''' generator and the report viewer.</summary>
<Collection("program")>
Public Class CodeTableTests

    ''' <summary>Ui.Raise for a handler of the code table screens' base class (PCFTAB_Base).</summary>
    Private Shared Sub Press(ByVal t As Form, ByVal handler As String)
        Dim fl = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly
        Dim ty = t.GetType()
        Do While ty.GetMethod(handler, fl) Is Nothing
            ty = ty.BaseType
        Loop
        ty.GetMethod(handler, fl).Invoke(t, {t, EventArgs.Empty})
    End Sub

    ''' <summary>Grid row holding code c in column 1, 0 when none.</summary>
    Private Shared Function RowOf(ByVal g As C1.Win.C1FlexGrid.C1FlexGrid, ByVal c As String) As Integer
        For r = 1 To g.Rows.Count - 1
            If Trim(g.GetData(r, 1) & "") = c Then Return r
        Next
        Return 0
    End Function

    <Fact>
    Public Sub EachCodeTableAddsModifiesDeletesAndRefusesABlankCode()
        FirstStart().Dispose()
        For Each t As PCFTAB_Base In New PCFTAB_Base() {New PCFTAB_Familias, New PCFTAB_Salesmen, New PCFTAB_Armazens,
                New PCFTAB_Metodos_Pag, New PCFTAB_Regions, New PCFTAB_Tipos_Cli, New PCFTAB_Bancos, New PCFTAB_Currencies_Table,
                New PCFTAB_Departments, New PCFTAB_Referencias, New PCFEMP_Lista_Empregados}
            Using New Ui()
                t.Show()
                Dim n0 = t.Grid1.Rows.Count
                For Each c In {"B2", "A1"}
                    t.sCode.Text = c : t.sName.Text = "Name " & c
                    Press(t, "btnSave_Click")
                Next
                Assert.Equal(n0 + 2, t.Grid1.Rows.Count)
                Assert.True(RowOf(t.Grid1, "A1") < RowOf(t.Grid1, "B2"), t.Name & ": code order")
                ' a blank code, and a code already there, are refused
                t.sCode.Text = "" : t.sName.Text = "No code"
                Assert.False(t.xEditUpdate())
                t.sCode.Text = "A1" : t.sName.Text = "Again"
                Assert.False(t.xEditUpdate())
                Assert.Contains(Ui.Messages, Function(m) m.Contains("Code and Name must be entered"))
                Assert.Contains(Ui.Messages, Function(m) m.Contains("Entry already exists"))
                ' modify A1: a click on its row loads it, Save writes the name
                t.xLoad()
                t.Grid1.Row = RowOf(t.Grid1, "A1") : t.xDecideWhatToDo()
                t.sName.Text = "Renamed"
                Press(t, "btnSave_Click")
                Assert.Equal("Renamed", t.Grid1.GetData(RowOf(t.Grid1, "A1"), 2))
                ' delete B2 (Delete in the menu, then its row; the question answered Yes)
                Press(t, "EliminaToolStripMenuItem_Click")
                t.Grid1.Row = RowOf(t.Grid1, "B2") : t.xDecideWhatToDo()
                Assert.Equal(n0 + 1, t.Grid1.Rows.Count)
                Assert.Equal(0, RowOf(t.Grid1, "B2"))
                t.Dispose()
            End Using
        Next
        ' the families left are offered by the new product screen
        Dim p As New PCFPRO_Novo
        p.Show()
        Assert.Contains("A1 Renamed", p.sFam.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        p.Dispose()
    End Sub

    <Fact>
    Public Sub GenericTablesAddModifyAndDeleteWithinTheirOwnTable()
        FirstStart().Dispose()
        mTabela = "X"
        Using New Ui()
            Dim t As New PCFTAB_Tabelas
            t.Show()
            For Each c In {"GEN-CABLE", "GEN-SWITCH"}
                t.sCode.Text = c : t.sName.Text = "Generic " & c
                Press(t, "btnSave_Click")
            Next
            Assert.Equal(3, t.Grid1.Rows.Count)
            t.sCode.Text = "" : t.sName.Text = "x"
            Press(t, "btnSave_Click")
            Assert.Contains(Ui.Messages, Function(x) x.Contains("Code and Name must be entered"))
            Press(t, "ModificaToolStripMenuItem_Click")
            t.Grid1.Row = RowOf(t.Grid1, "GEN-CABLE") : t.xDecideWhatToDo()
            t.sName.Text = "Cable, any"
            Press(t, "btnSave_Click")
            Assert.Equal("Cable, any", Trim(t.Grid1.GetData(RowOf(t.Grid1, "GEN-CABLE"), 2)))
            Press(t, "EliminaToolStripMenuItem_Click")
            t.Grid1.Row = RowOf(t.Grid1, "GEN-SWITCH") : t.xDecideWhatToDo()
            Assert.Equal(2, t.Grid1.Rows.Count)
            t.Dispose()
            ' another table of PCFTAB does not see them
            mTabela = "M"
            Dim m As New PCFTAB_Tabelas
            m.Show()
            Assert.Equal(1, m.Grid1.Rows.Count)
            m.Dispose()
        End Using
    End Sub

    ''' <summary>Two families through their screen.</summary>
    Private Shared Sub TwoFamilies()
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
            g.sFile.EditText = "PCFFAM - Families"
            Ui.Raise(g, "sFile_SelChange")
            Dim nFields = 0
            For r = 1 To g.Grid1.Rows.Count - 1
                If Trim(g.Grid1.GetData(r, 2) & "") = "F_NAME" Then g.Grid1.SetData(r, 1, True) : nFields += 1
            Next
            Assert.Equal(1, nFields)
            Ui.Raise(g, "btnGeraFich_Click")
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
        Using New Ui(Function(x)
                         Dim v = TryCast(x, CRPrint)
                         If v Is Nothing Then Return False
                         v.oRpt.ExportToDisk(ExportFormatType.CharacterSeparatedValues, csv)
                         v.xExportToPDF()
                         v.Close()
                         Return True
                     End Function)
            Dim t As New PCFTAB_Familias
            t.Show()
            Press(t, "ImprimeToolStripMenuItem_Click")
            t.Dispose()
        End Using
        Dim text = File.ReadAllText(csv)
        Assert.Contains("Family F1", text)
        Assert.Contains("Family F2", text)
        Assert.True(File.Exists(mAttachFileName))
        Assert.True(New FileInfo(mAttachFileName).Length > 0)
    End Sub
End Class
