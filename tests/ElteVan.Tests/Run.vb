Imports System.Windows.Forms

''' <summary>
''' A run folder as start.sh makes it (the folder "\JalvoTro" and the start-up table
''' "\JalvoTro\PCFENG.DBF" with blank paths), made the working folder; and the first start of the
''' program in it, which creates the database through PCFLOG_Database_Question and PCFSYS_Registo.
''' </summary>
Friend Module Run
    Public Const Oper As String = "ADM"
    Public Const Pass As String = "PW"

    Public Function RepoFile(name As String) As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(d.FullName, name))
            d = d.Parent
        Loop
        Return Path.Combine(d.FullName, name)
    End Function

    Public Function NewRunFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "ev-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(Path.Combine(dir, "\JalvoTro"))
        File.Copy(RepoFile("run/PCFENG.DBF"), Path.Combine(dir, "\JalvoTro\PCFENG.DBF"))
        Directory.CreateDirectory(Path.Combine(dir, "Reports"))
        For Each f In Directory.GetFiles(Path.GetDirectoryName(RepoFile("reports/CR_PCFCLI1.rpt")))
            File.Copy(f, Path.Combine(dir, "Reports\" & Path.GetFileName(f))) ' the program's "folder\name"
        Next
        Directory.SetCurrentDirectory(dir)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Return dir
    End Function

    ''' <summary>Answers PCFLOG_Database_Question with Create and fills PCFSYS_Registo.</summary>
    Public Function CreateDatabase(f As Form) As Boolean
        If TypeOf f Is PCFLOG_Database_Question Then
            Ui.Raise(f, "btnCriar_Click")
            Return True
        End If
        Dim r = TryCast(f, PCFSYS_Registo)
        If r Is Nothing Then Return False
        r.txPath1.Text = Path.Combine(Environment.CurrentDirectory, "db", "DATA")
        r.txPath2.Text = Path.Combine(Environment.CurrentDirectory, "db", "USER")
        r.txPath3.Text = Path.Combine(Environment.CurrentDirectory, "db", "SYST")
        r.txPath8.Text = Path.Combine(Environment.CurrentDirectory, "Reports")
        r.sCompany.Text = "Test Company Ltd"
        r.sContrib.Text = "123456789"
        r.sOper.Text = Oper
        r.sPass.Text = Pass
        r.sPass2.Text = Pass
        Ui.Raise(r, "btnCreate_Click")
        Return True
    End Function

    ''' <summary>First start in a new run folder: Login1 opens, the database is created.</summary>
    Public Function FirstStart() As Login1
        ' what an earlier test left open goes first (the program starts with no form)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' their finalizers run now, not beside this test's drawing: libgdiplus can free a font twice
        ' when the finalizer thread deletes one while the UI thread makes another
        GC.Collect() : GC.WaitForPendingFinalizers()
        NewRunFolder()
        Using New Ui(AddressOf CreateDatabase)
            Dim f As New Login1
            f.Show()
            Return f
        End Using
    End Function

    ''' <summary>Types the operator and the password into Login1 and presses Enter.</summary>
    Public Sub LogIn(f As Login1, oper As String, pass As String)
        f.sOper.Text = oper
        Ui.Raise(f, "sPass_Enter")
        f.sPass.Text = pass
        Ui.Raise(f, "sPass_KeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub
End Module

''' <summary>
''' The tests share the program's globals, so they run as one collection; when it ends the forms
''' still open are disposed here, not by finalizers while the test domain unloads.
''' </summary>
<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramEnd)
End Class

Public Class ProgramEnd
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
