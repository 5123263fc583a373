Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Drives the program's forms in a test: answers the message boxes and dialogs they open (each
''' answer is a function that gets the open form and returns True when it has dealt with it), and
''' calls their private event handlers as a click or a key would.
''' </summary>
Public Class Ui
    Implements IDisposable

    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>A message box whose text holds this is answered No (its last button); cleared at Dispose.</summary>
    Public Shared NoTo As String
    Private ReadOnly mTimer As New Timer With {.Interval = 100}
    Private ReadOnly mAnswers As New List(Of Func(Of Form, Boolean))
    Private ReadOnly mAnswered As New HashSet(Of Form)

    Public Sub New(ParamArray answers() As Func(Of Form, Boolean))
        If Not mMenusWatched Then AddHandler Application.Idle, AddressOf CloseMenus : mMenusWatched = True
        mAnswers.AddRange(answers)
        Messages.Clear()
        AddHandler mTimer.Tick, AddressOf Answer
        mTimer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim forms = Application.OpenForms.Cast(Of Form)().ToList()
        ' a message box alone: the form whose load it holds up is answered on a later tick
        Dim box = forms.LastOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")
        If box IsNot Nothing Then forms = New List(Of Form) From {box}
        For Each f As Form In forms
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)) & " " & GetType(Form).GetProperty("Text").GetValue(f) &
                             " " & f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)) ' Mono draws the text itself
                ' Yes / OK: the first button of the box
                Dim bs = f.Controls.OfType(Of Button)().OrderBy(Function(x) x.Left)
                Dim b = If(NoTo IsNot Nothing AndAlso Messages.Last().Contains(NoTo), bs.LastOrDefault(), bs.FirstOrDefault())
                If b IsNot Nothing Then b.PerformClick() Else f.Close()
            ElseIf f.Visible AndAlso mAnswered.Add(f) Then
                ' posted, so that a dialog the answer opens runs its own loop after this tick, and only from
                ' the next idle: a tick can come before the dialog's loop has been idle once, and a dialog
                ' that disposes itself before RobotNet's idle watcher has seen it leaves the forms under it
                ' disabled (Mono then ignores their Close)
                Dim target = f
                Dim idle As EventHandler = Nothing
                idle = Sub()
                           RemoveHandler Application.Idle, idle
                           If Not target.IsHandleCreated Then mAnswered.Remove(target) : Return ' closed meanwhile, or not shown yet: a later tick
                           target.BeginInvoke(New Action(Sub()
                                                             For Each a In mAnswers
                                                                 If a(target) Then Exit For
                                                             Next
                                                         End Sub))
                       End Sub
                AddHandler Application.Idle, idle
            End If
        Next
    End Sub

    ''' <summary>
    ''' A ContextMenu shown by the code (ContextMenu.Show) keeps the thread in its own loop, where no
    ''' timer ticks, until it is dismissed; the idle event still comes, and dismisses the menus of the
    ''' open forms as Esc would.
    ''' </summary>
    Private Shared mMenusWatched As Boolean
    Private Shared ReadOnly mWnd As FieldInfo = GetType(Menu).GetField("Wnd", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private Shared Sub CloseMenus(sender As Object, e As EventArgs)
        If mWnd Is Nothing Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            For Each fi In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
                If Not GetType(ContextMenu).IsAssignableFrom(fi.FieldType) Then Continue For
                Dim m = TryCast(fi.GetValue(f), ContextMenu)
                Dim w = If(m Is Nothing, Nothing, TryCast(mWnd.GetValue(m), Control))
                If w IsNot Nothing AndAlso w.Visible Then w.Visible = False
            Next
        Next
    End Sub

    ''' <summary>The control and every control inside it.</summary>
    Public Shared Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return {c}.Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) All(x)))
    End Function

    ''' <summary>Calls a private handler of the form as the event would.</summary>
    Public Shared Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>An answer that opens the given file in Mono's file dialog.</summary>
    Public Shared Function OpenFile(path As String) As Func(Of Form, Boolean)
        Dim open As Func(Of Form, Boolean) = Nothing
        open = Function(d)
                   If Not d.GetType().Name.EndsWith("DialogForm") Then Return False
                   All(d).OfType(Of ComboBox)().First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   All(d).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = "Open").PerformClick()
                   ' answered while Mono still fills the dialog, the name can be dropped: again until it closes
                   If d.Visible Then
                       Dim t As New Timer With {.Interval = 300}
                       AddHandler t.Tick, Sub()
                                              t.Dispose()
                                              If Not d.IsDisposed AndAlso d.Visible Then open(d)
                                          End Sub
                       t.Start()
                   End If
                   Return True
               End Function
        Return open
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        mTimer.Dispose()
        NoTo = Nothing
    End Sub
End Class
