Imports System.Windows.Forms
Imports ElteVan

''' <summary>Start, database creation, login, operators (issue: start and system screens).</summary>
<Collection("program")>
Public Class StartTests

    <Fact>
    Public Sub FirstStartCreatesTheDatabaseAndTheFirstOperatorLogsIn()
        CloseLists()
        Dim f = FirstStart()
        Assert.True(File.Exists(fPCFOPE & ".DBF"))
        Assert.Equal("Test Company Ltd", mCompany)
        ' the D_PATHs were saved: the next start reads them
        sx_Use(fPCFDIR & ".DBF", "PCFENG", OPEN_READONLY, SDEFOX)
        Assert.Equal(Trim(mPath1), Trim(sx_GetString("D_PATH1")) & "\")
        sx_Close()
        Using New Ui()
            LogIn(f, Oper, "WRONG")
            Assert.Equal("Password invalid.", mMsg)
            Assert.Null(F180)
            LogIn(f, Oper, Pass)
        End Using
        Assert.NotNull(F180)
        Assert.True(F180.Visible)
        F180.Dispose() : F180 = Nothing
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AnUnknownOperatorIsRefused()
        Dim f = FirstStart()
        Using New Ui()
            f.sOper.Text = "NOBO"
            Ui.Raise(f, "sPass_Enter")
            Assert.Equal("Operator code invalid", mMsg)
            ' the special operator is off while its setting is blank
            mMsg = ""
            f.sOper.Text = "«»"
            Ui.Raise(f, "sPass_Enter")
            Assert.Equal("Operator code invalid", mMsg)
            f.sPass.Text = Pass
            Ui.Raise(f, "sPass_KeyPress", New Windows.Forms.KeyPressEventArgs(ChrW(13)))
        End Using
        Assert.Null(F180)
        f.Dispose()
    End Sub
    ''' <summary>Answers the first-start question with Locate and points PCFCNF, permanently, at the
    ''' database of run folder db and at the reports of the run folder it runs in (as start.sh makes it).</summary>
    Private Shared Function Locate(ByVal db As String) As Func(Of Form, Boolean)
        Return Function(f)
                   If TypeOf f Is PCFLOG_Database_Question Then Ui.Raise(f, "btnLocalizar_Click") : Return True
                   Dim c = TryCast(f, PCFCNF)
                   If c Is Nothing Then Return False
                   c.txPath1.Text = Path.Combine(db, "db", "DATA") : c.txPath2.Text = Path.Combine(db, "db", "USER")
                   c.txPath3.Text = Path.Combine(db, "db", "SYST") : c.txPath8.Text = Path.Combine(Environment.CurrentDirectory, "Reports")
                   c.txPath9.Text = db
                   c.Check1.Checked = True
                   Ui.Raise(c, "btnPerm_Click")
                   Return True
               End Function
    End Function

    Private Shared Function ExitProgram(ByVal f As Form) As Boolean
        If Not TypeOf f Is PCFLOG_Database_Question Then Return False
        Ui.Raise(f, "btnSair_Click")
        Return True
    End Function

    <Fact>
    Public Sub LocatePointsAtAnExistingDatabaseTheNextStartLogsInAndExitEnds()
        FirstStart().Dispose()
        Dim db = Environment.CurrentDirectory
        ' another run folder, blank PCFENG: Exit leaves without a database
        NewRunFolder()
        Using New Ui(AddressOf ExitProgram)
            Dim f As New Login1
            f.Show()
            Assert.Equal("SAIR", mStatus)
            f.Dispose()
        End Using
        ' folders 4 and 6, which the Locate screen does not show, are kept
        sx_Use(fPCFDIR & ".DBF", "PCFENG", OPEN_EXCLUSIVE, SDEFOX)
        sx_PutString("D_PATH4", "CORR") : sx_PutString("D_PATH6", "RECH") : sx_Commit() : sx_Close()
        ' Locate: the first database is found, kept in PCFENG, and its operator logs in
        Dim l As Login1
        Using New Ui(Locate(db))
            l = New Login1
            l.Show()
        End Using
        Assert.Equal("Test Company Ltd", mCompany)
        Assert.Equal(Path.Combine(db, "db", "DATA") & "\", mPath1)
        sx_Use(fPCFDIR & ".DBF", "PCFENG", OPEN_READONLY, SDEFOX)
        Assert.Equal(Path.Combine(db, "db", "DATA"), Trim(sx_GetString("D_PATH1")))
        Assert.Equal("CORR|RECH", Trim(sx_GetString("D_PATH4")) & "|" & Trim(sx_GetString("D_PATH6")))
        sx_Close()
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        Assert.NotNull(F180)
        CloseLists()
        l.Dispose()
        ' the next start finds the located database and asks for the login only
        Dim asked As String = Nothing
        Using New Ui(Function(f)
                         If TypeOf f Is PCFCNF OrElse TypeOf f Is PCFLOG_Database_Question Then asked = f.GetType().Name : f.Close() : Return True
                         Return False
                     End Function)
            l = New Login1
            l.Show()
        End Using
        Assert.Null(asked)
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        Assert.NotNull(F180)
        CloseLists()
        l.Dispose()
    End Sub

    <Fact>
    Public Sub AMissingStartUpTableIsSaidAndAskedFor()
        NewRunFolder()
        File.Delete("\JalvoTro\PCFENG.DBF")
        Using New Ui(AddressOf ExitProgram)
            Dim f As New Login1
            f.Show()
            Assert.Contains(Ui.Messages, Function(m) m.Contains("PCFENG.DBF does Not exist"))
            Assert.Equal("SAIR", mStatus)
            f.Dispose()
        End Using
    End Sub

    ''' <summary>ADM, logged in with the operators right, opens PCFOPE_New from his profile and adds
    ''' operator LIM: read-only everywhere, receipts denied, a picture chosen and saved as his photo;
    ''' the same code again is refused.</summary>
    Private Shared Sub AddLimitedOperator()
        Dim jpg = Path.Combine(Environment.CurrentDirectory, "face.jpg")
        Using b As New Drawing.Bitmap(20, 20) : b.Save(jpg, Drawing.Imaging.ImageFormat.Jpeg) : End Using
        Dim p As New PCFOPE_Profile
        p.Show()
        Assert.True(p.btnNewOper.Visible AndAlso p.btnOpers.Visible)
        ClientTests.Click(p, "btnNewOper_Click", ClientTests.Answer(Of PCFOPE_New)(
            Sub(n)
                n.sOper.Text = "LIM" : n.sName.Text = "Limited One" : n.sPass.Text = "LP" : n.sPassEnc.Text = "LP"
                For Each o In Ui.All(n).OfType(Of Infragistics.Win.UltraWinEditors.UltraOptionSet)().Where(Function(x) x.Name.StartsWith("sAuth"))
                    o.CheckedIndex = 1
                Next
                n.sAuth5.CheckedIndex = 2
                Using New Ui(Ui.OpenFile(jpg))
                    Ui.Raise(n, "btnSelectPic_Click")
                End Using
                Ui.Raise(n, "btnSavePic_Click_1")   ' before the save he has no number yet
                Assert.False(File.Exists(mPath1 & "PIMAGES\OPE_.jpg"))
                n.btnSave.PerformClick()
                Ui.Raise(n, "btnSavePic_Click_1")   ' after the save, under the number it gave him
            End Sub))
        Dim photo = ClientTests.Field(fPCFOPP, "PCFOPP", "LIM ", "O_PHOTO")
        Assert.EndsWith("PIMAGES\OPE_0002.jpg", photo)
        Assert.True(File.Exists(photo))
        Assert.False(ClientTests.Said("TWAIN"))   ' Save saves the operator and scans nothing
        ClientTests.Click(p, "btnNewOper_Click", ClientTests.Answer(Of PCFOPE_New)(
            Sub(n)
                n.sOper.Text = "LIM" : n.sName.Text = "Again"
                Ui.Raise(n, "btnSave_Click")
            End Sub))
        Assert.True(ClientTests.Said("already exists"))
        p.Dispose()
    End Sub

    Private Shared Sub CloseLists()
        For Each f As Form In New Form() {F180, FL80, F580}
            If f IsNot Nothing Then f.Dispose()
        Next
        F180 = Nothing : FL80 = Nothing : F580 = Nothing
    End Sub

    <Fact>
    Public Sub OperatorsAddedModifiedAndProfiledShowTheirChangesAtTheNextLogin()
        Dim l = FirstStart()
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        CloseLists()
        AddLimitedOperator()
        Using New Ui()
            LogIn(l, "LIM", "LP")
        End Using
        Assert.Equal("RO", mTab1)
        Assert.Equal("AD", mTab5)
        Assert.NotNull(F180)
        CloseLists()
        ' his profile, without the operators' buttons (no operators right): start in receipts, which he may not open
        Using New Ui()
            Dim p As New PCFOPE_Profile
            p.Show()
            Assert.False(p.btnNewOper.Visible Or p.btnOpers.Visible)
            p.sStart.SelectedIndex = 3
            Ui.Raise(p, "btnSave_Click")
            LogIn(l, "LIM", "LP")
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Limited access"))
        End Using
        Assert.Equal("Limitado", mOperType)
        Assert.NotNull(F180)
        CloseLists()
        ' the list he was in became his start module (xProfileUpd): receipts again
        Using New Ui()
            Dim p As New PCFOPE_Profile
            p.Show()
            p.sStart.SelectedIndex = 3
            Ui.Raise(p, "btnSave_Click")
        End Using
        ' ADM gives him receipts: PCFOPE_Modify, opened from ADM's profile on ADM's record, Next to LIM's
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        CloseLists()
        Dim seen As New List(Of String)
        Dim a As New PCFOPE_Profile
        a.Show()
        ClientTests.Click(a, "btnOpers_Click", ClientTests.Answer(Of PCFOPE_Modify)(
            Sub(m)
                seen.Add(Trim(m.sOper.Text))
                Assert.Equal("**", m.sPass.PasswordChar & m.sPassEnc.PasswordChar)   ' the operator's passwords show as asterisks
                Ui.Raise(m, "btnNext_Click")
                seen.Add(Trim(m.sOper.Text) & " " & m.sAuth5.CheckedIndex)
                Assert.NotNull(m.Viewer1.Image)   ' the photo given on PCFOPE_New
                m.sAuth5.CheckedIndex = 0
                Ui.Raise(m, "btnSave_Click")
            End Sub))
        a.Dispose()
        Assert.Equal({Oper, "LIM 2"}, seen)
        Using New Ui()
            LogIn(l, "LIM", "LP")
            Assert.DoesNotContain(Ui.Messages, Function(x) x.Contains("Limited access"))
        End Using
        Assert.Equal("RW", mTab5)
        Assert.NotNull(F580)
        CloseLists()
        ' the operators' profile table gone: Login1 makes it again and ADM's list gives him a row, LIM has none;
        ' the picture saved on LIM is his photo, not ADM's
        File.Delete(fPCFOPP & ".DBF") : File.Delete(fPCFOPP & ".CDX")
        Using New Ui()
            LogIn(l, Oper, Pass)
        End Using
        CloseLists()
        a = New PCFOPE_Profile
        a.Show()
        ClientTests.Click(a, "btnOpers_Click", ClientTests.Answer(Of PCFOPE_Modify)(
            Sub(m)
                Ui.Raise(m, "btnNext_Click")
                Ui.Raise(m, "btnSavePic_Click_1")
            End Sub))
        a.Dispose()
        Assert.False(File.Exists(mPath1 & "PIMAGES\OPE_0001.jpg"))
        l.Dispose()
    End Sub

    <Fact>
    Public Sub CompanyProfileIsSavedAndShownInTheListsStatusBar()
        FirstStart().Dispose()
        Dim c As New PCFSYS_Company_Profile
        c.Show()
        Assert.Equal("Test Company Ltd", Trim(c.sCompanyName.Text))
        c.sCompanyName.Text = "Renamed Company plc"
        Ui.Raise(c, "btnPerm_Click")
        c.Dispose()
        xLoadCompanyData()
        Assert.Equal("Renamed Company plc", Trim(mCompany))
        F180 = New PCF180_Lista
        F180.Show()
        Assert.Equal("Licensed to:Renamed Company plc", F180.StatusBar1.Panels("Licence").Text)
        CloseLists()
    End Sub

    <Fact>
    Public Sub SupervisorPasswordRefusesWrongKeysAndLetsTheRightOneThrough()
        FirstStart().Dispose()
        mOperType = "S"
        Using New Ui()
            Dim n As New PCFOPE_New
            n.Show()
            n.sOper.Text = "CLK" : n.sName.Text = "Clerk" : n.sPass.Text = "CP" : n.sPassEnc.Text = "CP"
            n.xSaveOpe()
            n.Dispose()
            For Each t In {New String() {"ADM", "WRONG", "Invalid Key"}, New String() {"CLK", "CP", "Operator Level is not enough"},
                           New String() {"NOB", "PW", "Operator code invalid"}, New String() {"ADM", Pass, ""}}
                mAutorizado = False : Ui.Messages.Clear()
                Dim p As New PCFSYS_Pede_Password
                p.Show()
                p.sOperId.Text = t(0) : p.sPass.Text = t(1)
                Ui.Raise(p, "btnOK_Click")
                If t(2) = "" Then
                    Assert.True(mAutorizado)
                    Assert.True(p.IsDisposed)
                Else
                    Assert.False(mAutorizado)
                    Assert.Contains(Ui.Messages, Function(m) m.Contains(t(2)))
                    p.Dispose()
                End If
            Next
        End Using
    End Sub

    ''' <summary>The supervisor's password screen as the code opens it: True when it lets oper with pass through.</summary>
    Private Shared Function Unlocks(ByVal oper As String, ByVal pass As String) As Boolean
        mAutorizado = False
        Dim p As New PCFSYS_Pede_Password
        p.Show()
        p.sOperId.Text = oper : p.sPass.Text = pass
        Ui.Raise(p, "btnOK_Click")
        If Not p.IsDisposed Then p.Dispose()
        Return mAutorizado
    End Function

    ''' <summary>A password changed in My Profile is the operator's key for what needs a supervisor, as it
    ''' was before; a key made apart from the password (PCFOPE_New) stays as it was.</summary>
    <Fact>
    Public Sub AProfilePasswordChangeIsTheSupervisorKeyToo()
        Dim l = FirstStart()
        mOperType = "S"
        Using New Ui()
            Dim n As New PCFOPE_New
            n.Show()
            n.sOper.Text = "CLK" : n.sName.Text = "Clerk" : n.sPass.Text = "CP" : n.sPassEnc.Text = "CK" : n.sAuthEnc.Checked = True
            n.xSaveOpe()
            n.Dispose()
            For Each o In {New String() {Oper, Pass, "NEWPW"}, New String() {"CLK", "CP", "CP2"}}
                LogIn(l, o(0), o(1))
                CloseLists()
                Dim p As New PCFOPE_Profile
                p.Show()
                p.sOldPass.Text = o(1) : p.sPass.Text = o(2) : p.sPass2.Text = o(2)
                Ui.Raise(p, "btnSave_Click")
            Next
            Assert.False(Unlocks(Oper, Pass))
            Assert.True(Unlocks(Oper, "NEWPW"))
            Assert.True(Unlocks("CLK", "CK"))
            Assert.False(Unlocks("CLK", "CP2"))
            LogIn(l, Oper, "NEWPW")
        End Using
        Assert.NotNull(F180)
        CloseLists()
        l.Dispose()
    End Sub

    <Fact>
    Public Sub SystemScreensDoWhatTheirNamesSay()
        FirstStart().Dispose()
        mOper = "ADM " : mOperName = "Administrator"
        ' version: the licensee
        Dim v As New PCFVER
        v.Show()
        Assert.Equal("Test Company Ltd", Trim(v.lCompany.Text))
        v.Dispose()
        ' data dictionary: the tables of the database and the fields of the one chosen
        Dim d As New PCFDCT_Dicionario_de_Dados
        d.Show()
        Dim ope = d.lvTables.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "PCFOPE")
        ope.Selected = True
        Assert.Contains(d.lvFields.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "O_OPER_ID")
        d.Dispose()
        ' messages: one written to oneself arrives unread and is read once opened
        Using New Ui()
            Dim m As New PCFSYS_Nova_Mensagem
            m.Show()
            m.sTo.SelectedIndex = 0
            m.sSubject.Text = "Stock count" : m.sText.Text = "Count the warehouse on Friday"
            Ui.Raise(m, "btnSend_Click")
            Assert.Equal(1, m.lvMsgs.Items.Count)
            Assert.Equal("No", m.lvMsgs.Items(0).SubItems(3).Text)
            m.lvMsgs.Items(0).Selected = True
            Assert.Equal("Count the warehouse on Friday", m.sRead.Text)
            Assert.Equal("Yes", m.lvMsgs.Items(0).SubItems(3).Text)
            m.Dispose()
        End Using
        ' documents: the general folder under the documents folder lists its files
        mCallFrom = ""
        Directory.CreateDirectory(mPath7 & "GEN")
        File.WriteAllText(Path.Combine(mPath7 & "GEN", "letter.txt"), "x")
        Dim ld As New PCFSYS_List_Documents
        ld.Show()
        Assert.Equal("letter.txt", ld.lvDocs.Items(0).Text)
        ld.Dispose()
        ' calculator
        Dim c As New PCFCAL
        c.Show()
        For Each k In "12*3.5="
            Ui.Raise(c, "PCFCAL_KeyPress", New KeyPressEventArgs(k))
        Next
        Assert.Equal("42", c.sDisplay.Text)
        c.Dispose()
        ' e-mail without an SMTP server in the profile is refused, not sent
        mOperSMTPServer = "" : mOperEmailAddr = ""
        Using New Ui()
            Dim e As New PCFEML
            e.Show()
            e.sTo.Text = "someone@example.com"
            Ui.Raise(e, "btnSend_Click")
            Assert.Contains(Ui.Messages, Function(x) x.Contains("no e-mail address or SMTP server"))
            e.Dispose()
        End Using
    End Sub

    ''' <summary>Sends a window message to a control as Mono's X11 driver dispatches one from the X
    ''' server (XplatUI.SendMessage, through NativeWindow.WndProc).</summary>
    Private Shared Sub Send(ByVal c As Control, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
        Dim a = GetType(Control).Assembly, tMsg = a.GetType("System.Windows.Forms.Msg")
        a.GetType("System.Windows.Forms.XplatUI").GetMethod("SendMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing,
            {GetType(IntPtr), tMsg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {c.Handle, [Enum].ToObject(tMsg, msg), New IntPtr(wParam), New IntPtr(lParam)})
    End Sub

    ''' <summary>Issue 23: as on .NET, an exception that leaves an event handler shows the standard
    ''' exception dialog, and after Ignore the screen and the list go on.</summary>
    <Fact>
    Public Sub AnExceptionLeavingAHandlerShowsTheExceptionDialogAndIgnoreGoesOn()
        CloseLists()
        FirstStart().Dispose()
        ' started as the program starts; Help > Version of the invoicing list, its web link clicked:
        ' the handler's Process.Start finds no browser
        Dim details As String = Nothing, versionOpen, listEnabled As Boolean
        Dim answer = Function(f As Form) As Boolean
                         If TypeOf f Is Login1 Then
                             LogIn(DirectCast(f, Login1), Oper, Pass)
                             ' Mono, with no handler of the program's, ends the screens' loops at the exception
                             ' and this run would not end
                             If GetType(Application).GetField("ThreadException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing) IsNot Nothing Then
                                 Ui.Raise(F180, "UltraToolbarsManager1_ToolClick", New Infragistics.Win.UltraWinToolbars.ToolClickEventArgs(New Infragistics.Win.UltraWinToolbars.ButtonTool("miHelpVersion"), Nothing))
                             End If
                             listEnabled = F180.Enabled
                             F180.Dispose() : F180 = Nothing
                             f.Dispose()                      ' the end of Main
                         ElseIf TypeOf f Is PCFVER Then
                             Dim k = DirectCast(f, PCFVER).LinkLabel1, p = (k.Height \ 2) << 16 Or (k.Width \ 2)
                             Send(k, &H201, 1, p) : Send(k, &H202, 0, p)      ' left button down, up
                             versionOpen = f.Visible AndAlso f.Enabled AndAlso Not f.IsDisposed
                             Send(f, &H100, CInt(Keys.Escape), 0)             ' its KeyDown closes it
                         ElseIf TypeOf f Is ThreadExceptionDialog Then
                             details = String.Join(" ", Ui.All(f).Select(Function(c) c.Text))
                             Ui.All(f).OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.Ignore).PerformClick()
                         Else
                             Return False
                         End If
                         Return True
                     End Function
        Try
            Using New Ui(answer)
                Login1.Main()
            End Using
        Finally
            RemoveHandler Application.ThreadException, CType([Delegate].CreateDelegate(GetType(Threading.ThreadExceptionEventHandler),
                GetType(Login1).GetMethod("Application_ThreadException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)), Threading.ThreadExceptionEventHandler)
        End Try
        Assert.Contains("PCFVER.LinkLabel1_LinkClicked", details)
        Assert.True(versionOpen)
        Assert.True(listEnabled)
    End Sub
End Class
