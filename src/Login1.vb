Imports System.IO
Imports Apollo.ApolloAPI

Friend Class Login1
    <STAThread()> _
    Public Shared Sub Main()
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException
        ' the main form for the whole run, hidden and never disposed: off the finalizer's list, as RobotNet's
        ' modal dialogs are (at End Mono's finalizer would take the message boxes shown over it off it and
        ' lay it out on the finalizer thread, where GDI+ fails and the program ends with a fatal exception)
        GC.SuppressFinalize(My.Forms.Login1)
        System.Windows.Forms.Application.Run(My.Forms.Login1)
    End Sub

    ''' <summary>
    ''' What .NET does by default with an exception that leaves an event handler, and Mono does not (it
    ''' ends the program): the standard exception dialog; the program goes on after Ignore, ends after Abort.
    ''' Mono's dialog also calls Application.Exit from its Abort button, and a list's closing (Exit_Query's
    ''' End) inside that call waits for ever on Mono's shutdown, so that handler is taken off there.
    ''' </summary>
    Private Shared Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Using d As New ThreadExceptionDialog(e.Exception)
            Dim a As EventHandler = [Delegate].CreateDelegate(GetType(EventHandler), d, "buttonAbort_Click", False, False)
            For Each b As Control In d.Controls
                If a IsNot Nothing AndAlso TypeOf b Is Button AndAlso CType(b, Button).DialogResult = DialogResult.Abort Then RemoveHandler b.Click, a
            Next
            If d.ShowDialog() = DialogResult.Abort Then Environment.Exit(0)
        End Using
    End Sub

    Dim mPass As String

    Public Sub New()
        MyBase.New()

        PureComponents.Navigator.Licensing.RunTimeLicenseKey = "XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX"
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = ("XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'on 4 Aug 2017 setting up mDefaultBrowser
        mDefaultBrowser = getDefaultBrowser()
        mDecPoint = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim mWidth = Screen.PrimaryScreen.Bounds.Width
        Dim mHeight = Screen.PrimaryScreen.Bounds.Height
        mSmallScreen = False
        If mWidth <= 1024 Or mHeight <= 600 Then
            mSmallScreen = True
        End If
        Labelx.Visible = False
        mLigaConsulta = True

        '-------------------------
        ' CONSTANTS
        '-------------------------
        mLang = "e"
        'SET DATE FORMAT TO "dd/mm/yy"
        sx_SetDateFormat(2)
        'SET CENTURY ON
        sx_SetCentury(-1)
        sx_CommitLevel(2)
        xTestApplicationsInstalled()
        'setting up JalvoTro folder in version 0
        mProgramsFolder = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        mJalvoTroFolder = mProgramsFolder + "\JalvoTro"
        mTempFolder = "C:\L2000Temp\"

        'Setting of mEnvironment and version to display
        If Directory.Exists(mJalvoTroFolder) = True And (Not Directory.Exists("E:\AA2000_Eng")) Then
            mEnvironment = "Produção"
            mJalvoTroFolder = mProgramsFolder + "\JalvoTro"
            mHelpFile = mProgramsFolder + "\JalvoTro\FlashHelp\l2000.htm"
        Else
            mEnvironment = "Desenvolvimento"
            mProgramsFolder = "E:\AA2000_Eng\ElteVan\ElteVan\bin\x86\Release"
            mJalvoTroFolder = "E:\AA2000_Eng\ElteVan\ElteVan\bin\x86\Release"
            mHelpFile = "E:\AA2000_Program\Help\!SSL!\FlashHelp\l2000.htm"

        End If

        If Directory.Exists(mTempFolder) = False Then
            Directory.CreateDirectory(mTempFolder)
        End If


        'put up the version increasing number by 1 if programming mode
        '------------------------------------
        If mEnvironment = "Desenvolvimento" Then
            Dim sr As New System.IO.StreamReader("E:\AA2000_Eng\ElteVan\Version.txt")
            Dim sLine As String = sr.ReadLine()
            sr.Close()
            Dim iR As Integer = sLine.LastIndexOf(".") - 2
            Dim x4 As Object = Mid(sLine, 1, 1)
            Dim x5 As Object = CInt(Mid(sLine, 3, iR)) + 1
            If x5 > 999 Then
                MsgBox("Warning: reached minor version limit 9999")
            End If
            mVersion = x4 + "." + LTrim(x5.ToString) + "." + (Mid(DTOS(Today()), 3, 6))
            Dim objWriter As Object = New System.IO.StreamWriter("E:\AA2000_Eng\ElteVan\Version.txt")
            objWriter.WriteLine(mVersion)
            objWriter.Close()
        Else
            If File.Exists(mJalvoTroFolder & "\Version.txt") = True Then
                Dim sr As New System.IO.StreamReader(mJalvoTroFolder & "\Version.txt")
                Dim sLine As String
                sLine = sr.ReadLine()
                mVersion = sLine
                sr.Close()
            Else
                mVersion = "0.0.yyMMdd"
            End If
        End If

        '----------------------------
        '--- Define where PCFDIR.DBF is. If file does not exist, create. 
        'Save the system location to a global variable, all proc here on refer the file as fPCFDIR
        '----------------------------
        Label5.Text = "Version " & mVersion & " UK" 'added UK mark on 25 Apr 2019.
        fPCFDIR = mTempFolder & "PCFENG"
        If File.Exists(fPCFDIR & ".DBF") = False AndAlso File.Exists(mJalvoTroFolder & "\PCFENG.DBF") Then
            File.Copy(mJalvoTroFolder & "\PCFENG.DBF", fPCFDIR & ".DBF", False)
        End If
        If File.Exists(mHelpFile) = True Then

        End If

        '--- PCFDIR file should exist by now. 
        'Open the file, extract the variables into global variables and close the file
        If File.Exists(fPCFDIR & ".DBF") Then
            rc = sx_Use(fPCFDIR + ".dbf", "PCFENG", OPEN_READONLY, SDEFOX)
            sx_GoTop()
            mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
            mPath2 = Trim(sx_GetString("D_PATH2")) & "\"
            mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
            mPath4 = Trim(sx_GetString("D_PATH4")) & "\"
            mPath5 = Trim(sx_GetString("D_PATH5")) & "\"
            mPath6 = Trim(sx_GetString("D_PATH6")) & "\"
            mPath7 = Trim(sx_GetString("D_PATH7")) & "\"
            mPath8 = Trim(sx_GetString("D_PATH8")) & "\"
            mPath9 = Trim(sx_GetString("D_PATH9")) & "\"
            sx_Close()

            '--- Verify if the system location is accessible.  If not access you can get an error in the creation of the other dirs,
            ' Check Path Files for each program
            If Directory.Exists(mPath1) Then
                If Directory.Exists(mPath3) = True And Directory.Exists(mPath8) = True Then
                    If mEnvironment = "Desenvolvimento" Then
                        Dim msg1 As Object = System.Diagnostics.Process.GetCurrentProcess.ProcessName & ".exe"
                        MsgBox("DEVELOPMENT ENVIRONMENT" & vbCrLf & vbCrLf & vbCrLf & msg1 & vbCrLf & mPath9 & vbCrLf & mPath1 & vbCrLf & mPath3 & vbCrLf & mPath8, MsgBoxStyle.Information)
                    End If
                Else
                    m_last_prg = "pcfdrv"
                    Dim F1 As New PCFCNF()
                    F1.ShowDialog()
                End If
            Else 'if mPath1 does not exist
                'Check open connection with OPMAIN (F:)
                If Mid(mPath1, 1, 2).ToUpper = "F:" Then
                    If Not Directory.Exists("F:\") Then
                        MsgBox("Drive F does Not seem To be accessible. Verify connection Using NET USE", MsgBoxStyle.Exclamation, mSystemName)
                    End If
                End If
                mStatus = "OK"
                Dim F1 As New PCFLOG_Database_Question()
                F1.ShowDialog()
                If mStatus <> "OK" Then ' User selected Exit instead of providing the system location
                    Exit Sub
                End If
            End If
        Else ' file PCFENG.DBF do not exist...
            MsgBox("Startup file PCFENG.DBF does Not exist. Please provide it To define the Database location.", MsgBoxStyle.Critical, mSystemName)
            mStatus = "OK"
            Dim F1 As New PCFLOG_Database_Question()
            F1.ShowDialog()
            If mStatus <> "OK" Then ' User selected Exit instead of providing the system location
                Exit Sub
            End If
        End If

        m_last_prg = ""
        xSetPath()

        '--- Verify if the Directory parameter 2 is set and access-able. If not use Directory 3 instead
        If Directory.Exists(mPath2) = False Or Trim(mPath2) = "\" Then
            mPath2 = mPath3
            mPath2 = Replace(mPath2.ToUpper, "SYST", "USER")
        End If

        '--- Verify if operator data file exist. Do this by checking if the file PCFOPE.DBF exists.
        'If not, let the user correct the system files location
        '---------------
        If Not File.Exists(fPCFOPE & ".DBF") Then
            MsgBox("System Files location Is invalid. Please correct.", MsgBoxStyle.Exclamation)
            m_last_prg = "pcfdrv"
            Dim F1 As New PCFCNF()
            F1.ShowDialog()
            If Not File.Exists(fPCFOPE & ".DBF") Then
                mStatus = "SAIR"
                Exit Sub
            End If
        End If

        '--- Verify if the Parameter 7 DOCS Dir is set. It it is ok to backup data files here. If not define it as Dir 1 from w_PATHPATH file and change 
        'LAST FOLDER FROM 'SYST" TO "DOCS". For example if Dir 1 is "F:\XXXYEAR\ssl\syst, change D_PATH7 to "F:\XXXYEAR\ssl\docs\"
        '--------------
        If mPath7 = "\" Then
            mPath7 = Mid(mPath1, 1, Len(mPath1) - 5) & "DOCS\"
            Directory.CreateDirectory(mPath7)
        End If

        '--------------------------
        ' CONSTANTS for machine
        '--------------------------
        xLoadCompanyData()
        If File.Exists(mPath1 & "Logo.jpg") Then
            File.Copy(mPath1 & "Logo.jpg", mTempFolder & "Logo.jpg", True)
        End If
        xSetTooltips()
        Label3.Text = "Enterprise Management System"


        'Get date in which file was compiled and uploaded, to get uniformity on screens


        Dim myFile As String

        If mEnvironment = "Desenvolvimento" Then
            myFile = mJalvoTroFolder & "\ElteVan.exe"
        Else
            myFile = mProgramsFolder & "\JalvoTro\ElteVan.exe"
        End If

        If IO.File.Exists(myFile) Then
            'Loads file's date and time
            Dim FileDateTime As Object = IO.File.GetLastWriteTime(myFile).ToShortDateString

            Me.Text = "JalvoTro Version (" & FileDateTime & ")"
            mVersion = "Ver 1.0 (" & FileDateTime & ")"
        End If

        Labelx.Visible = True

        sOper.Text = ""
        sOper.MaxLength = 4
        sPass.Text = ""
        sPass.PasswordChar = "*"
        sPass.MaxLength = 8

        sOper.Focus()
    End Sub

    Private Sub Login_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim i As Short = Asc(e.KeyChar)
        If i = 13 And mEnters = "On" Then
            SendKeys.Send(vbTab)
        End If
    End Sub

    Private Sub sOper_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sOper.Enter
        If mStatus = "SAIR" Then
            Me.Dispose()
        End If
        mEnters = "On"
    End Sub

    Dim mOperOK As String
    Dim mPassOK As String

    Private Sub sPass_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPass.Enter

        mOperOK = "n"
        If sOper.Text = "" Then
            MsgBox("Operator code must be entered")
            sOper.Focus()
            Exit Sub
        End If

        If sOper.Text = "Exit" Then
            m_next_prg = "Exit"
            Me.Dispose()
            Exit Sub
        End If

        Dim mSpecialPass As String = Configuration.ConfigurationManager.AppSettings("SpecialOperatorPass")
        If Trim(sOper.Text) = "«»" And Trim(mSpecialPass) <> "" Then
            'dummy operator started, with all accesses granted; its password (encoded as in PCFOPE) is
            'the setting SpecialOperatorPass in ElteVan.exe.config, and without it the operator is off
            mOper = "CCS"
            mOperID = "0000"
            mOperName = "Operador Especial"
            mOperPass = mSpecialPass
            mOperEmailAddr = ""
            mOperSMTPServer = ""
            mOperSMTPUser = ""
            mOperSMTPPass = ""
            opMaster = "S"
            opReabre = "S"
            opCobra = "S"
            opPag = "S"
            opRent = "S"
            opCre = "S"
            opCli = "S"
            opFor = "S"
            opPro = "S"
            opDesbloqueio = "S"
            opGestBob = "S"
            opOperLim = "N"
            opRecalc = "S"
            opParame = "S"
            opUtil = "S"
            opOpers = "S"
            opBloqMes = "S"
            opManutPrc = "S"
            opInvent = "S"
            opTransfCont = "S"
            opFactAuto = "S"
            mOperSMTPPort = 0
            mOperSMTPTimeOut = 0
            mOperOK = "s"
            Exit Sub
        End If

        'If the Oper Id is entered in the designated field, then
        'check if the operator is defined in the database... If Yes recover the password
        'to confirm the acess and save  operator Id and password to global variables
        '------------------------------------------------------------------
        XUSE(fPCFOPE, "EXCLUSIVE")
        Dim x4 = Mid(sOper.Text + Space(4), 1, 4)
        sx_SetOrder(sx_TagArea("PCFOPE"))
        sx_Seek(x4)
        If sx_Found() Then
            mOper = sx_GetString("O_OPER")
            mOperID = sx_GetString("O_OPER_ID")
            mOperName = sx_GetString("O_NAME")
            mOperPass = Mid(Trim(sx_GetString("O_PASS")) & Space(8), 1, 8)
            mOperEmailAddr = Trim(sx_GetString("O_ML_ADDR"))
            mOperSMTPServer = Trim(sx_GetString("O_ML_SMTP"))
            mOperSMTPUser = Trim(sx_GetString("O_ML_USER"))
            mOperSMTPPass = Trim(sx_GetString("O_ML_PASS"))
            If sx_GetString("O_MASTER") = "XX" Then
                opMaster = "S"
            Else
                opMaster = "N"
            End If
            opReabre = sx_GetString("O_AUTH_OPE")
            opCobra = sx_GetString("O_AUTH_COB")
            opPag = sx_GetString("O_AUTH_PAG")
            opRent = sx_GetString("O_AUTH_REN")
            mAutorizaRentabilidades = opRent
            opCre = sx_GetString("O_AUTH_CRE")
            opCli = sx_GetString("O_AUTH_CLI")
            opFor = sx_GetString("O_AUTH_FOR")
            opPro = sx_GetString("O_AUTH_PRO")
            opDesbloqueio = sx_GetString("O_AUTH_ENC")
            opGestBob = sx_GetString("O_AUTH_BOB")
            opOperLim = sx_GetString("O_OPER_LIM")
            opRecalc = sx_GetString("O_PCF0O4")
            opParame = sx_GetString("O_PCF061")
            opUtil = sx_GetString("O_PCF062")
            opOpers = sx_GetString("O_PCF064")
            opBloqMes = sx_GetString("O_PCF067")
            opManutPrc = sx_GetString("O_PCF0M1")
            opInvent = sx_GetString("O_PCF0M2")
            opTransfCont = sx_GetString("O_PCF0M4")
            opFactAuto = sx_GetString("O_PCF0M6")
            mOperSMTPPort = 25
            mOperSMTPTimeOut = 5
            sx_Close()
            'if Operator Id is defined in the database then mOperOK = "s".
            mOperOK = "s"

            fPCFAGE = mPath2 & "F" & mOperID & "AGE.XML"

            If Trim(mOper) = "CCS" Then
                mOper = "EDVE"
            End If
        Else
            'if the operator is not defined in the database, reindex the database file
            'and let the user re-enter the operator Id
            '------------------------------------------------------------------
            sx_Reindex()
            sx_Close()
            mMsg = "Operator code invalid"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            sOper.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub sPass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sPass.KeyPress
        Dim i As Short = Asc(e.KeyChar)
        If i = 13 Then
            Dim x As String 'user entered password before turning to asterisks
            x = Me.sPass.Text
            Me.sPass.Text = "********"
            Me.sPass.Refresh()
            w_password = ""
            xPass(Mid(Trim(x) + Space(8), 1, 8))
            If (mOperPass = w_password) And mOperOK = "s" Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                If Not File.Exists(mPath3 & "PCFOPP.DBF") Then
                    xCreatePCFOPP()
                End If
                Dim x2a = mPath3 & "PCFOPP.CDX"
                If Not File.Exists(x2a) Then
                    XUSE(fPCFOPP, "EXCLUSIVE")
                    Dim x3 = sx_IndexTag(x2a, "PCFOPP", "O_OPER", 0, 0, "")
                    sx_Close()
                Else
                    XUSE(fPCFOPP, "EXCLUSIVE")
                    sx_Reindex()
                    sx_Close()
                End If
                XUSE(fPCFOPP, "SHARE")
                sx_SetOrder(sx_TagArea("PCFOPP"))
                sx_Seek(mOper)
                If Not sx_Eof() Then
                    m_next_prg = Trim(sx_GetString("O_PCF01"))
                Else
                    m_next_prg = "PCFL80"
                End If
                sx_Close()
                xCheckCR2008()
                Dim x9 As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                mReport = mPath8 & "CR_PCFCLI1.rpt"
                x9.Load(mReport)
                x9.Close()
                x9.Dispose()
                xDefineAcessos()
                mLast = ""
                mOperType = "Standard"
                If m_next_prg = "PCF180" And mTab1 <> "AD" Then
                    F180 = New PCF180_Lista()
                    F180.Show()
                ElseIf m_next_prg = "PCFL80" And mTab2 <> "AD" Then
                    FL80 = New PCFL80_Lista
                    FL80.Show()
                ElseIf m_next_prg = "PCFK80" And mTab3 <> "AD" Then
                    FK80 = New PCFK80_Lista()
                    FK80.Show()
                ElseIf m_next_prg = "PCF580" And mTab5 <> "AD" Then
                    F580 = New PCF580_Lista()
                    F580.Show()
                ElseIf m_next_prg = "PCF590" And mTab5 <> "AD" Then
                    F590 = New PCF590_Lista()
                    F590.Show()
                ElseIf m_next_prg = "PCF280" And mTab6 <> "AD" Then
                    F280 = New PCF280_Lista
                    F280.Show()
                ElseIf m_next_prg = "PCFF80" And mTab7 <> "AD" Then
                    FF80 = New PCFF80_Lista
                    FF80.Show()
                ElseIf m_next_prg = "PCF780" And mTab8 <> "AD" Then
                    F780 = New PCF780_Lista
                    F780.Show()
                ElseIf m_next_prg = "PCF770" And mTab9 <> "AD" Then
                    F770 = New PCF770_Lista
                    F770.Show()
                ElseIf m_next_prg = "PCFS80" And mTab10 <> "AD" Then
                    FS80 = New PCFS80_Lista_Transacções
                    FS80.Show()
                ElseIf Trim(m_next_prg) = "" Then
                    F180 = New PCF180_Lista
                    F180.Show()
                Else
                    mOperType = "Limitado"
                    MsgBox("Limited access to available options.", MsgBoxStyle.Information)
                    F180 = New PCF180_Lista
                    F180.Show()
                End If
                InitializeTimer()
                m_next_prg = "xxx"
                Exit Sub
            Else
                mMsg = "Password invalid."
                MsgBox(mMsg, MsgBoxStyle.Critical)
                sPass.Text = ""
                sOper.Focus()
                mEnters = "On"
            End If
        End If
    End Sub

    Private Sub InitializeTimer()
        Timer1.Interval = 600
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim x2 As Object
        Dim x3 As Boolean = False
        If m_next_prg = "PCF180" Then
            x2 = mLast
            F180 = New PCF180_Lista()
            F180.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCFL80" Then
            x2 = mLast
            FL80 = New PCFL80_Lista()
            FL80.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCFK80" Then
            x2 = mLast
            FK80 = New PCFK80_Lista()
            FK80.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCF580" Then
            x2 = mLast
            F580 = New PCF580_Lista()
            F580.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCF590" Then
            x2 = mLast
            F590 = New PCF590_Lista()
            F590.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCF280" Then
            x2 = mLast
            F280 = New PCF280_Lista()
            F280.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCFF80" Then
            x2 = mLast
            FF80 = New PCFF80_Lista()
            FF80.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCF780" Then
            x2 = mLast
            F780 = New PCF780_Lista()
            F780.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCF770" Then
            x2 = mLast
            F770 = New PCF770_Lista()
            F770.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "PCFS80" Then
            x2 = mLast
            FS80 = New PCFS80_Lista_Transacções()
            FS80.Show()
            m_next_prg = ""
            x3 = True
        ElseIf m_next_prg = "xxx" Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Me.Hide()
        Else
            x3 = False
        End If

        If x3 Then
            If Trim(x2) = "180" Then
                F180.Dispose()
            ElseIf Trim(x2) = "L80" Then
                FL80.Dispose()
            ElseIf Trim(x2) = "K80" Then
                FK80.Dispose()
            ElseIf Trim(x2) = "580" Then
                F580.Dispose()
            ElseIf Trim(x2) = "590" Then
                F590.Dispose()
            ElseIf Trim(x2) = "280" Then
                F280.Dispose()
                'PCFF80 Lista de hipotecas - linhas
            ElseIf Trim(x2) = "F80" Then
                FF80.Dispose()
            ElseIf Trim(x2) = "780" Then
                F780.Dispose()
            ElseIf Trim(x2) = "770" Then
                F770.Dispose()
            ElseIf Trim(x2) = "S80" Then
                FS80.Dispose()
            End If
            x3 = False
        End If
    End Sub

    Public Function xSetTooltips()
        Dim x1
        Dim x4 As Object = "Enter the Operator Id that identifies you. If you don't have one," _
                    & vbCrLf & "ask your System Administrator to create an Operator Profile for you)." _
                    & vbCrLf & "On a first access, you can use operator CCS password X."
        Dim x5 As Object = "Enter the password associated with you Operator Id." _
                            & vbCrLf & "In case you don't know what your password is ask your" _
                            & vbCrLf & "System Administrator. He can verify that acessing your Operator " _
                            & vbCrLf & "Profile on the JalvoTro Admin Utilities"
        ToolTip1.SetToolTip(sOper, x4)
        ToolTip1.SetToolTip(sPass, x5)
        Return x1
    End Function
    Public Function xCheckCR2008()
        Dim x1
        Return x1
    End Function

    Private Sub btnKb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKb.Click
        Shell(mProgramsFolder & "\JalvoTro\FreeVK.exe", 1)
        sOper.Focus()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start(mDefaultBrowser, "www.jalvotro.co.uk")
    End Sub


    Public Function getDefaultBrowser() As String
        Dim browser As String = String.Empty
        Dim key As Microsoft.Win32.RegistryKey = Nothing
        Try
            key = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("HTTP\shell\open\command", False)
            'trim off quotes
            browser = key.GetValue(Nothing).ToString().ToLower().Replace("""", "")
            If Not browser.EndsWith("exe") Then
                'get rid of everything after the ".exe"
                browser = browser.Substring(0, browser.LastIndexOf(".exe") + 4)
            End If
        Catch ex As NullReferenceException ' no browser registered (no HTTP key, e.g. under Mono)
        Finally
            If key IsNot Nothing Then
                key.Close()
            End If
        End Try
        Return browser
    End Function

    Public Function xKillBrowser()

        Dim x1
        Dim defaultBrowser As String = getDefaultBrowser()
        Dim p As System.Diagnostics.Process
        Dim processes() As Process = System.Diagnostics.Process.GetProcesses()

        For Each p In processes
            If String.Equals(p.ProcessName, Path.GetFileNameWithoutExtension(defaultBrowser), StringComparison.OrdinalIgnoreCase) Then
                p.Kill()
                Exit For
            End If
        Next

        Return x1
    End Function


End Class
