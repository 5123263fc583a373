Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinToolbars
Imports ElteVan

''' <summary>The shared procedures of the RobotNet modules that the jobs rest on.</summary>
<Collection("program")>
Public Class RobotNetTests

    <Fact>
    Public Sub PasswordEncodingIsItsOwnInverseAndKeepsEightCharacters()
        xPass(Mid("PW" & Space(8), 1, 8))
        Dim stored = w_password
        Assert.NotEqual("PW", Trim(stored))
        ' Login1 compares Mid(Trim(O_PASS) & Space(8), 1, 8) with the encoded typed password
        xPass(Mid(Trim(stored) & Space(8), 1, 8))
        Assert.Equal("PW", w_password)
    End Sub

    <Fact>
    Public Sub ItemValueAppliesCascadeDiscountsThenTax()
        Dim liq = xCalcItem(2, 100, 10, 5, 0, 0, "", 23, "", 1)
        Assert.Equal(171.0, CDbl(liq))
        Assert.Equal(200.0, CDbl(mGross))
        Assert.Equal(29.0, CDbl(mDesctAmt))
        Assert.Equal(39.33, CDbl(mIvaAmt))
        ' a price with tax included ("-") is brought back to its value without tax
        xCalcItem(1, 123, 0, 0, 0, 0, "-", 23, "", 1)
        Assert.Equal(100.0, CDbl(mLiq))
        Assert.Equal(23.0, CDbl(mIvaAmt))
    End Sub

    ''' <summary>The amount in words of cheques and receipts: Portuguese words joined by "e", eleven as "Onze", and cem, um mil and milhões where due.</summary>
    <Fact>
    Public Sub AmountInWordsJoinsWithEAndSaysOnze()
        Assert.Equal("Onze Euros e Onze Cêntimos", toWords(11.11))
        Assert.Equal("Vinte e Um Mil Euros", toWords(21000))
        Assert.Equal("Cem Euros e Cinquenta Cêntimos", toWords(100.5))
        Assert.Equal("Dezasseis Euros", toWords(16))
        Assert.Equal("Cento e Um Mil Euros", toWords(101000))
        Assert.Equal("Duzentos e Um Mil Euros", toWords(201000))
        Assert.Equal("Um Milhão e Cem Euros", toWords(1000100))
        Assert.Equal("Dez Milhões Cem Mil Euros", toWords(10100000))
        Assert.Equal("Vinte e Um Milhões Cem Mil Euros", toWords(21100000))
    End Sub

    <Fact>
    Public Sub NotesAreSavedAndReadBackByTypeAndKey()
        FirstStart().Dispose()
        xSaveNotes("C", "00000001", "First line" & vbCrLf & "second line")
        xSaveNotes("C", "00000003", "other client")
        xGetNotes("C", "00000001")
        Assert.Equal("First line" & vbCrLf & "second line", Trim(mNotesText))
        ' a key with no note gives no text, not the note of the next key
        xGetNotes("C", "00000002")
        Assert.Equal("", Trim(mNotesText))
    End Sub

    ''' <summary>
    ''' Utilities > Message of the invoicing list, Send with no operator chosen (a message box over the
    ''' dialog, which Mono makes the box's owner), then Close: a dialog closed, not disposed, and let go.
    ''' Each layout of such a dialog is noted with its thread.
    ''' </summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Shared Sub MessageDialogs(ByVal n As Integer, ByVal threads As List(Of Integer))
        Using New Ui(Function(d)
                         If TypeOf d IsNot PCFSYS_Nova_Mensagem Then Return False
                         AddHandler d.Layout, Sub() threads.Add(Threading.Thread.CurrentThread.ManagedThreadId)
                         Ui.Raise(d, "btnSend_Click")
                         Ui.Raise(d, "btnClose_Click")
                         Return True
                     End Function)
            For i As Integer = 1 To n
                Ui.Raise(F180, "UltraToolbarsManager1_ToolClick", New ToolClickEventArgs(New ButtonTool("miUtilMessage"), Nothing))
            Next
        End Using
        Assert.Equal(n, Ui.Messages.Where(Function(x) x.Contains("Choose the operator to write to")).Count())
    End Sub

    <Fact>
    Public Sub ClosedDialogsAreCollectedWithoutTheFinalizerLayingThemOutAndTheListsGoOn()
        Dim l = FirstStart()
        Using New Ui() : LogIn(l, Oper, Pass) : End Using
        Dim threads As New List(Of Integer)
        MessageDialogs(6, threads)
        GC.Collect() : GC.WaitForPendingFinalizers()
        ' Mono's finalizer would take the message boxes off their dialogs, laying them out on its thread
        Assert.DoesNotContain(threads, Function(t) t <> Threading.Thread.CurrentThread.ManagedThreadId)
        ' the list still opens the dialog, and it sends a message
        Using New Ui(Function(d)
                         Dim m = TryCast(d, PCFSYS_Nova_Mensagem)
                         If m Is Nothing Then Return False
                         m.sTo.SelectedIndex = 0 : m.sSubject.Text = "Stock count"
                         Ui.Raise(m, "btnSend_Click")
                         Ui.Raise(m, "btnClose_Click")
                         Return True
                     End Function)
            Ui.Raise(F180, "UltraToolbarsManager1_ToolClick", New ToolClickEventArgs(New ButtonTool("miUtilMessage"), Nothing))
            Assert.Contains(Ui.Messages, Function(x) x.Contains("Message sent to " & Oper))
        End Using
        Assert.True(F180.Enabled)
        F180.Dispose() : F180 = Nothing
        l.Dispose()
    End Sub
End Class
