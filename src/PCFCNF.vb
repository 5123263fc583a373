' Lets the user pick the folders the program uses for data, user, system, report and program
' files, and points the shared path variables at them. On load it makes sure a one-record PCFENG
' table exists in the temp folder, seeding it with default paths when it is missing, then fills
' the combo boxes with candidate folders and shows the current paths. Change checks every chosen
' folder, sets the global paths, can write them back to PCFENG, reloads company data and sets
' mStatus before the form disposes itself. A separate button maps a network drive with NET USE.
Imports Apollo.ApolloAPI

Public Class PCFCNF
  Dim mOriginal_Path As String
  Public isMouseDownInNodeArea As Boolean = False

  Private Sub PCFCNF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    TextBox1.Text = "USE F: \\fileserver.example\C /PERSISTENT:YES"
    TextBox2.Text = "YOUR_PASSWORD"
    TextBox3.Text = "netuser"

    ' fPCFDIR has no extension: the existence check adds ".DBF", while sx_Use in xChangeDBLocation
    ' opens it by this bare name.
    fPCFDIR = mTempFolder & "PCFENG"
    If Not System.IO.File.Exists(fPCFDIR & ".DBF") Then
      Dim ff As Object = "PCFENG"
      Dim SXfields As Integer = 9
      ' Nine 60-character fields are declared after sx_CreateNew, the table is built by
      ' sx_CreateExec, and one blank record is appended to hold every path.
      sx_CreateNew(fPCFDIR & ".DBF", ff, SDEFOX, SXfields)
      sx_CreateField("D_PATH1", "C", 60, 0)
      sx_CreateField("D_PATH2", "C", 60, 0)
      sx_CreateField("D_PATH3", "C", 60, 0)
      sx_CreateField("D_PATH4", "C", 60, 0)
      sx_CreateField("D_PATH5", "C", 60, 0)
      sx_CreateField("D_PATH6", "C", 60, 0)
      sx_CreateField("D_PATH7", "C", 60, 0)
      sx_CreateField("D_PATH8", "C", 60, 0)
      sx_CreateField("D_PATH9", "C", 60, 0)

      sx_CreateExec()
      sx_AppendBlank()
      sx_PutString("D_PATH1", "F:\PCFFILES\DATA")
      sx_PutString("D_PATH2", "F:\PCFFILES\USER")
      sx_PutString("D_PATH3", "F:\PCFFILES\SYST")
      sx_PutString("D_PATH4", "F:\PCFFILES\CORR")
      sx_PutString("D_PATH5", "F:\PCFFILES\ACCT")
      sx_PutString("D_PATH6", "F:\PCFFILES\RECH")
      sx_PutString("D_PATH8", mProgramsFolder & "\Reports")
      ' The paths are read back only when the file was just created, each with "\" appended; if
      ' PCFENG already existed, mPath1 to mPath9 keep whatever they held before this form loaded.
      mPath1 = Trim(sx_GetString("D_PATH1")) & "\"
      mPath2 = Trim(sx_GetString("D_PATH2")) & "\"
      mPath3 = Trim(sx_GetString("D_PATH3")) & "\"
      mPath4 = Trim(sx_GetString("D_PATH4")) & "\"
      mPath5 = Trim(sx_GetString("D_PATH5")) & "\"
      mPath6 = Trim(sx_GetString("D_PATH6")) & "\"
      mPath7 = Trim(sx_GetString("D_PATH7")) & "\"
      mPath8 = Trim(sx_GetString("D_PATH8")) & "\"

      sx_Commit()
      sx_Close()
    End If

    ' Each list only offers choices; the box text set further down, or typed by the user, is what
    ' xChangeDBLocation uses.
    Dim mPaths(9) As String
    mPaths(0) = "C:\Programas\RobotNet"
    mPaths(1) = "C:\Program Files\RobotNet"
    mPaths(2) = "C:\Archivos de Programa\RobotNet"
    mPaths(3) = "C:\Program Files (x86)\RobotNet"
    mPaths(4) = "F:\Programas\RobotNet"
    mPaths(5) = "F:\Program Files\RobotNet"
    mPaths(6) = "F:\Archivos de Programa\RobotNet"
    mPaths(7) = "F:\Program Files (x86)\RobotNet"
    mPaths(8) = "E:\AA2000_Eng\ElteVan\ElteVan\bin\x86\Release"
    txPath9.Items.Clear()
    For n As Integer = 0 To 8
      txPath9.Items.Add(mPaths(n))
    Next

    Dim mPathD(2) As String
    mPathD(0) = "C:\PCFFILES\DATA"
    mPathD(1) = "C:\PCFFILES\RDS"
    txPath1.Items.Clear()
    For n As Integer = 0 To 1
      txPath1.Items.Add(mPathD(n))
    Next
    Dim mPathU(1) As String
    mPathU(0) = "C:\PCFFILES\USER"
    txPath2.Items.Clear()
    txPath2.Items.Add(mPathU(0))
    Dim mPathSys(10) As String
    mPathSys(0) = "C:\PCFFILES\SYST"
    txPath3.Items.Clear()
    txPath3.Items.Add(mPathSys(0))
    Dim mPathR(10) As String
    mPathR(0) = "C:\Programas\RobotNet\Reports"
    mPathR(1) = "C:\Program Files\RobotNet\Reports"
    mPathR(2) = "C:\Archivos de Programa\RobotNet\Reports"
    mPathR(3) = "C:\Program Files (x86)\RobotNet\Reports"
    mPathR(4) = "F:\Programas\RobotNet\Reports"
    mPathR(5) = "F:\Program Files\RobotNet\Reports"
    mPathR(6) = "F:\Archivos de Programa\RobotNet\Reports"
    mPathR(7) = "F:\Program Files (x86)\RobotNet\Reports"
    mPathR(8) = "E:\AA2000\ElteVan\REPORTS"
    mPathR(9) = "E:\AA2000_Program\REPORTS"
    txPath8.Items.Clear()
    For n As Integer = 0 To 9
      txPath8.Items.Add(mPathR(n))
    Next
    ' Mid drops the trailing "\" for display, e.g. "F:\PCFFILES\DATA\" (17 characters) keeps its
    ' first 16, "F:\PCFFILES\DATA". Empty paths leave the box text unchanged.
    If Trim(mPath1) <> "" Then
      txPath1.Text = Mid(mPath1, 1, Len(Trim(mPath1)) - 1)
    End If
    If Trim(mPath2) <> "" Then
      txPath2.Text = Mid(mPath2, 1, Len(Trim(mPath2)) - 1)
    End If
    If Trim(mPath3) <> "" Then
      txPath3.Text = Mid(mPath3, 1, Len(Trim(mPath3)) - 1)
    End If
    If Trim(mPath8) <> "" Then
      txPath8.Text = Mid(mPath8, 1, Len(Trim(mPath8)) - 1)
    End If
    If Trim(mPath9) <> "" Then
      txPath9.Text = Mid(mPath9, 1, Len(Trim(mPath9)) - 1)
    End If
  End Sub
  ''' <summary>
  ''' Checks run in a fixed order and the first failure shows a message and exits before any global
  ''' path is touched, so a rejected change leaves the old locations in force.
  ''' </summary>
  Private Sub xChangeDBLocation(ByVal modo)
    Dim sPath9 As Object = Trim(txPath9.Text)
    If Not System.IO.Directory.Exists(sPath9) Then
      mMsg = "Programs Folder does not exist!" & vbCrLf & sPath9
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If
    Dim sPath1 As String = Trim(txPath1.Text)
    If Not System.IO.Directory.Exists(sPath1) Then
      mMsg = "Data Files Folder does not exist!" & vbCrLf & sPath1
      ' The NET USE hint is given only for F: paths, the drive that btnMap_Click maps.
      If Mid(sPath1, 1, 2).ToUpper = "F:" Then
        mMsg += vbCrLf & "(Please verify if NET USE active)"
      End If
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If
    Dim sPath2 As String = Trim(txPath2.Text)
    If Not System.IO.Directory.Exists(sPath2) Then
      mMsg = "User Files Folder does not exist!" & vbCrLf & sPath2
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If
    Dim sPath3 As String = Trim(txPath3.Text)
    If Not System.IO.Directory.Exists(sPath3) Then
      mMsg = "System Files Folder does not exist!" & vbCrLf & sPath3
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If

    Dim sPath8 As Object = Trim(txPath8.Text)
    If Not System.IO.Directory.Exists(sPath8) Then
      mMsg = "Crystal Reports Folder does not exist!" & vbCrLf & sPath8
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If
    ' The data folder must already hold PCFCNF.DBF, because fPCFCNF is pointed there and
    ' xLoadCompanyData runs against it below.
    If Not System.IO.File.Exists(Trim(txPath1.Text) & "\PCFCNF.DBF") Then
      mMsg = "Configuration file PCFCNF does not exist!"
      MsgBox(mMsg, MsgBoxStyle.Critical)
      Exit Sub
    End If
    ' Login1 checks these folders as "<folder>\" at the next start; under Mono that is a folder of its own
    ' name, so it is made here as database creation makes it.
    For Each sFolder As String In New String() {sPath1, sPath2, sPath3, sPath8}
      System.IO.Directory.CreateDirectory(sFolder & "\")
    Next
    mPointer = 0
    ' Paths 4 and 6 have no box on this screen: they keep what was read from PCFENG (less the "\"
    ' added then).
    Dim sPath4 As String = Trim(mPath4).TrimEnd("\"c)
    Dim sPath6 As String = Trim(mPath6).TrimEnd("\"c)
    ' The globals are set and xSetPath is called in both modes; only "Perm" also stores them in
    ' PCFENG. mPath5 and mPath7 are left as they were.
    mPath1 = sPath1 & "\"
    mPath2 = sPath2 & "\"
    mPath3 = sPath3 & "\"
    mPath4 = sPath4 & "\"
    mPath6 = sPath6 & "\"


    mPath8 = sPath8 & "\"
    mPath9 = sPath9 & "\"
    xSetPath()
    If modo = "Perm" Then
      mMsg = "WARNING: The file locations indicated will be changed" & " permanently" & vbCrLf & fPCFDIR
      MsgBox(mMsg, MsgBoxStyle.Exclamation)
      ' PCFENG is opened exclusively and sx_GoTop moves to its first record, the only one written
      ' when the file is created.
      rc = sx_Use(fPCFDIR, "PCFENG", OPEN_EXCLUSIVE, SDEFOX)
      sx_GoTop()
      sx_PutString("D_PATH1", sPath1)
      sx_PutString("D_PATH2", sPath2)
      sx_PutString("D_PATH3", sPath3)
      sx_PutString("D_PATH4", sPath4)
      sx_PutString("D_PATH6", sPath6)
      sx_PutString("D_PATH8", sPath8)
      sx_PutString("D_PATH9", sPath9)

      sx_Commit()
      sx_Close()
    Else
      mMsg = "WARNING: The file locations indicated will be changed" & " temporarily" & vbCrLf & fPCFDIR
      MsgBox(mMsg + vbCrLf, MsgBoxStyle.Information)
    End If

    fPCFCNF = mPath1 & "PCFCNF"
    xLoadCompanyData()
    ' Two specific mContrib values select invoice formats "2" and "3"; any other value, including
    ' empty, selects "1".
    If Trim(mContrib) = "502884347" Then
      mFormatoInvoice = "2"
    ElseIf Trim(mContrib) = "501402926" Then
      mFormatoInvoice = "3"
    Else
      mFormatoInvoice = "1"
    End If
    ' mStatus "OK" tells the caller the change went through; Cancel sets "SAIR", and Escape closes
    ' the form without setting mStatus at all.
    mStatus = "OK"
    Me.Dispose()
  End Sub
  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    mStatus = "SAIR"
    Me.Dispose()
  End Sub

  Private Sub btnPerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerm.Click
    ' Check1 decides whether the change is stored in PCFENG or only held in memory for this
    ' session.
    If Check1.Checked Then
      xChangeDBLocation("Perm")
    Else
      xChangeDBLocation("Temp")
    End If
    ' This runs even when validation failed, so the logo is then copied from the old data folder,
    ' since mPath1 was not changed.
    If System.IO.File.Exists(mPath1 & "Logo.jpg") Then
      System.IO.File.Copy(mPath1 & "Logo.jpg", mTempFolder & "Logo.jpg", True)
    End If
  End Sub

  Private Sub PCFCNF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
    If e.KeyCode = Keys.Escape Then
      Me.Dispose()
    End If
  End Sub

  ''' <summary>
  ''' "e" gives English captions and "s" Spanish; any other code leaves the captions as they are.
  ''' </summary>
  Public Function set_prompts(ByVal mLang As String)
    If mLang = "e" Then
      Me.Text = "RobotNet - Data Base Location"
      btnPerm.Text = "Change"
      btnCancel.Text = "Cancel"
      Check1.Text = "Permanent Change"
      lProgs.Text = "Programs Directory"
      lData.Text = "Main Database Files"
      lSyst.Text = "System Files"
      lMaps.Text = "Crystal Reports Directory"

    ElseIf mLang = "s" Then
      Me.Text = "RobotNet - Base de Datos"
      btnPerm.Text = "Alterar"
      btnCancel.Text = "Cancelar"
      Check1.Text = "Alteracion Permanente"
      lProgs.Text = "Localizacion de los Programas"
      lData.Text = "Base de Datos"
      lSyst.Text = "Ficheros del Sistema"
      lMaps.Text = "Listados del Crystal Reports"
    End If
  End Function

  Private Sub btnMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMap.Click
    ' Use ProcessStartInfo to start NET with arguments.
    Dim startInfo As New ProcessStartInfo()

    ' Modify the ProcessStartInfo properties.
    startInfo.FileName = "NET"
    Dim mNetArgs
    ' The command line is the first box (the USE arguments), then the second box (the password),
    ' then "/USER:" and the third box, each trimmed and joined with single spaces.
    mNetArgs = Trim(TextBox1.Text) & " " & Trim(TextBox2.Text) & " /USER:" & Trim(TextBox3.Text)
    MsgBox("NET " & mNetArgs)
    startInfo.Arguments = mNetArgs
    startInfo.WindowStyle = ProcessWindowStyle.Normal

    ' Start NET process.    
    System.Diagnostics.Process.Start(startInfo)
    ' Process.Start returns without waiting for NET to finish, so the one-second pause gives the
    ' mapping time before F:\ is tested; a slower mapping can still report the drive as not
    ' accessible.
    Threading.Thread.Sleep(1000)
    If Not System.IO.Directory.Exists("F:\") Then
      mMsg = "Drive F: is not accessible" & vbCrLf
      MsgBox(mMsg, MsgBoxStyle.Critical)
    End If
  End Sub
End Class
