'--------------------------------------------------------------------------
' SIMPLE TEXT EDITOR FORM
' Used to create a new text editor for document preparation
'--------------------------------------------------------------------------

Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.ComponentModel


''' <summary>
''' Form built around one multiline text box, Editor, whose text is read from and written to plain
''' files. SaveFileName holds the current target file, with an empty value meaning there is none.
''' mNewPath is the starting folder for the open and save dialogs.
''' </summary>
Public Class PCFWRD
    Dim SaveFileName As String
    ''' <summary>
    ''' Shared, so other code can reach the editor box without a form reference. Each form instance
    ''' that loads overwrites it with its own Editor.
    ''' </summary>
    Public Shared txtBox As TextBox
    Dim frm As New PCFWRDF
    Dim mNewPath As String

    Private Sub PCFWRD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        txtBox = Editor

        Editor.WordWrap = True

        ' The dialogs start in RobotNet's folder until the user picks another folder.
        mNewPath = RobotNet.mRobotNetFolder


    End Sub


    Private Sub FileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' With unsaved edits, Yes disposes the form and No sets e.Cancel, so the window stays open
    ''' with its text intact. Without edits the form is disposed directly. Only the save routines
    ''' reset Modified, so any typing after a save brings the prompt back.
    ''' </summary>
    Private Sub PCFWRD_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing


        Dim msg As Object
        Dim style As Object
        Dim ManageMsg As Object


        If Editor.Modified = True Then

            msg = "The file was changed but not saved. Do you want to exit without saving?"   ' Defines the message to display.
            style = MsgBoxStyle.YesNo
            ManageMsg = MsgBox(msg, style)      ' When message is clicked these lines are executed.

            If ManageMsg = MsgBoxResult.Yes Then
                Me.Dispose()
            Else
                e.Cancel = True
            End If

        Else

            Me.Dispose()

        End If


    End Sub


    Private Sub FileDefaultDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)   'Set Default Working Directory

        ' A cancelled folder dialog keeps the previous start folder.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then mNewPath = FolderBrowserDialog1.SelectedPath

    End Sub


    Private Sub RequestDePagamentoTipo1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the editor for a new document. With unsaved edits, answering No leaves both the text
    ''' and SaveFileName untouched.
    ''' </summary>
    Private Sub CriarNovoFicheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriarNovoFicheiroToolStripMenuItem.Click


        Dim msg As Object
        Dim style As Object
        Dim ManageMsg As Object

        ' SaveFileName is reset on clearing, so a later Save asks for a new file name.
        If Editor.Modified = True Then

            msg = "The file was changed. Are you sure you want to delete it?"        ' Defines the message to display.
            style = MsgBoxStyle.YesNo
            ManageMsg = MsgBox(msg, style)      ' When message is clicked these lines are executed.

            If ManageMsg = MsgBoxResult.Yes Then
                Editor.Clear()
                SaveFileName = ""
            End If

        Else

            Editor.Clear()
            SaveFileName = ""

        End If

    End Sub

    ''' <summary>
    ''' Asks before discarding unsaved edits. Any answer other than Yes returns before the file
    ''' dialog is shown.
    ''' </summary>
    Private Sub AbriFicheiroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbriFicheiroToolStripMenuItem.Click

        Dim msg As Object
        Dim style As Object
        Dim ManageMsg As Object

        If Editor.Modified = True Then

            msg = "The file on the screen was changed but not saved. Opening another file will lose the changes. " & _
                  "Proceed with the Open?"  ' Defines the message to display.
            style = MsgBoxStyle.YesNo

            ManageMsg = MsgBox(msg, style)      ' When message is clicked these lines are executed.

            If Not ManageMsg = MsgBoxResult.Yes Then
                Exit Sub
            End If

        End If

        OpenFileDialog1.Title = "RobotNet"
        OpenFileDialog1.InitialDirectory = mNewPath
        OpenFileDialog1.DefaultExt = "TXT"
        OpenFileDialog1.Filter = "Text Files|*.TXT|HTML Files|*.HTM|All Files|*.*"
        ' Filter index 1 selects the first filter pair, so the dialog first lists only *.TXT
        ' files.
        OpenFileDialog1.FilterIndex = 1

        ' Cancelling the dialog returns without changing the editor or SaveFileName.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If

        Dim objStreamReader As StreamReader
        ' If the file cannot be opened, the StreamReader constructor throws before the editor text
        ' is replaced. ReadToEnd loads the whole file in one read, detecting a byte order mark or
        ' otherwise decoding it as UTF-8.
        objStreamReader = New StreamReader(OpenFileDialog1.FileName)
        Editor.Text = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objStreamReader = Nothing
        ' Puts the caret at the start with no selection, so the top of the file is shown.
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        ' The opened path becomes the target of a plain Save, so the next Save overwrites this
        ' same file.
        SaveFileName = (OpenFileDialog1.FileName)
        mNewPath = (OpenFileDialog1.InitialDirectory)


    End Sub

    ''' <summary>
    ''' Save. With a target name it overwrites that file. With no name it shows a message, runs Save
    ''' As, then jumps to the label so the text is not written a second time.
    ''' </summary>
    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click

        If SaveFileName = "" Then
            MsgBox("File name is mandatory", MsgBoxStyle.Critical) : GuardarComoToolStripMenuItem_Click(sender, e) : GoTo voltar
        End If

        Dim objStreamWriter As StreamWriter
        ' A StreamWriter given only a path creates the file or truncates an existing one, then
        ' writes UTF-8 without a byte order mark. Close flushes the text to disk.
        objStreamWriter = New StreamWriter(SaveFileName)
        objStreamWriter.Write(Editor.Text)
        objStreamWriter.Close()
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        ' Clearing Modified lets the close, exit, new and open prompts be skipped until the next
        ' edit.
        Editor.Modified = False
        MsgBox("File " & SaveFileName & " saved with sucess.", MsgBoxStyle.Information)

voltar:

    End Sub

    ''' <summary>
    ''' Save As: asks for a path each time. Cancelling leaves both SaveFileName and Modified as they
    ''' were. After a successful write, the chosen path becomes the target for later plain Saves.
    ''' </summary>
    Private Sub GuardarComoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarComoToolStripMenuItem.Click

        SaveFileDialog1.DefaultExt = "TXT"
        SaveFileDialog1.Filter = "Text Files|*.TXT|HTML Files|*.HTM|All Files|*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.InitialDirectory = mNewPath

        ' A cancelled dialog ends here with no message, unlike an empty file name.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        If SaveFileDialog1.FileName = "" Then
            MsgBox("File name is mandatory", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim objStreamWriter As StreamWriter
        objStreamWriter = New StreamWriter(SaveFileDialog1.FileName)
        objStreamWriter.Write(Editor.Text)
        objStreamWriter.Close()
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        SaveFileName = (SaveFileDialog1.FileName)
        Editor.Modified = False
        MsgBox("File " & SaveFileName & " saved with sucess.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Exit menu uses the same prompt as the Closing handler. Answering No simply returns, because
    ''' there is no close event to cancel.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click

        Dim msg As Object
        Dim style As Object
        Dim ManageMsg As Object


        If Editor.Modified = True Then

            msg = "The file was changed but not saved. Do you want to exit without saving?"   ' Defines the message to display.
            style = MsgBoxStyle.YesNo
            ManageMsg = MsgBox(msg, style)      ' When message is clicked these lines are executed.

            If ManageMsg = MsgBoxResult.Yes Then
                Me.Dispose()
            End If

        Else

            Me.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Each template menu item loads one fixed file from RobotNet's folder through xTextoStandard.
    ''' For example, with a folder of C:\Data this item reads C:\Data\PP1.TXT. The backslash is
    ''' added here, so the folder value is joined without its own trailing separator.
    ''' </summary>
    Private Sub RequestDePagementoTipo1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestDePagementoTipo1ToolStripMenuItem.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\PP1.TXT")

    End Sub

    Private Sub RequestDePagamentoTipo2ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestDePagamentoTipo2ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\PP2.TXT")

    End Sub

    Private Sub RequestDePagamentoTipo3ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RequestDePagamentoTipo3ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\PP3.TXT")

    End Sub

    Private Sub PagamentoDeInvoiceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PagamentoDeInvoiceToolStripMenuItem.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\PF1.TXT")

    End Sub

    Private Sub EncomendaASupplierTipo1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EncomendaASupplierTipo1ToolStripMenuItem.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\EF1.TXT")

    End Sub

    Private Sub EncomendaASupplierTipo2ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EncomendaASupplierTipo2ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\EF2.TXT")

    End Sub

    Private Sub OrçamentoTipo1ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrçamentoTipo1ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\OR1.TXT")

    End Sub

    Private Sub OrçamentoTipo2ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrçamentoTipo2ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\OR2.TXT")

    End Sub

    Private Sub OrçamentoTipo3ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrçamentoTipo3ToolStripMenuItem1.Click

        xTextoStandard(RobotNet.mRobotNetFolder & "\OR3.TXT")

    End Sub

    ''' <summary>
    ''' Loads a template into the editor without checking Modified, so unsaved text is replaced
    ''' without a prompt. SaveFileName is cleared, so a later Save asks for a new file name and
    ''' the template is kept. Always returns Nothing.
    ''' </summary>
    Public Function xTextoStandard(ByVal mTexto As String) As Object

        Dim objStreamReader As StreamReader
        ' A missing template throws from the StreamReader constructor before the editor is
        ' changed.
        objStreamReader = New StreamReader(mTexto)
        Editor.Text = objStreamReader.ReadToEnd()
        objStreamReader.Close()
        objStreamReader = Nothing
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        SaveFileName = ""

    End Function

    ''' <summary>
    ''' Repeats the save steps above line for line, so both save menu entries behave the same. A
    ''' change to one should be copied to the other.
    ''' </summary>
    Private Sub SalvaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalvaToolStripMenuItem.Click

        If SaveFileName = "" Then
            MsgBox("File name is mandatory", MsgBoxStyle.Critical) : GuardarComoToolStripMenuItem_Click(sender, e) : GoTo outro
        End If

        Dim objStreamWriter As StreamWriter
        objStreamWriter = New StreamWriter(SaveFileName)
        objStreamWriter.Write(Editor.Text)
        objStreamWriter.Close()
        Editor.SelectionStart = 0
        Editor.SelectionLength = 0
        Editor.Modified = False
        MsgBox("File " & SaveFileName & " saved with sucess.", MsgBoxStyle.Information)

outro:

    End Sub

End Class
