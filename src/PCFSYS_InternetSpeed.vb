' Measures FTP upload and download throughput from a Windows form and stores the results against
' the current terminal's record. Clicking the test button runs xSpeedTest, which checks web
' reachability and builds a local test file through xCreateTestFile. It then uploads the file,
' downloads it back over the same shared Rebex client, and times each transfer with
' Environment.TickCount. FtpProgress drives the progress bar during each transfer, and mFase tells
' it which gauge to animate. Only when the whole test succeeds does the click handler write
' UpSpeed and DownSpeed into the terminal table.
Imports System.Net

Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinStatusBar

Imports System.Net.Mail
Imports Rebex.Net
Imports VFPToolkitNET
Imports Apollo.ApolloAPI
Public Class PCFSYS_InternetSpeed
    Inherits System.Windows.Forms.Form
    Private Shared myTimer As New System.Windows.Forms.Timer()
    ''' <summary>
    ''' mFase is "Up" during the upload and "Down" during the download; FtpProgress reads it to
    ''' choose a gauge.
    ''' </summary>
    Private mTestFile, mFase As String
    Private mTestSize, UpSpeed, DownSpeed As Double
    ''' <summary>
    ''' One client is reused across runs, so it is replaced after a failure rather than left
    ''' half-connected.
    ''' </summary>
    Dim myFtp As New Rebex.Net.Ftp

    Private Sub PCFSYS_InternetSpeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = "This option creates a file with the lenght indicated by the Operator and uploads it to the RobotNet site on the Web." & vbCrLf & vbCrLf &
            "After the upload is complete it then downloads the file back to tho PC (to the folder C:\L2000Temp)." & vbCrLf & vbCrLf &
            "This is simply a way to evaluate download and upload files and, if necessary, estimate the time it will take to perform the RobotNet Automatic Backup via FTP"

        ' The download scale tops out at 4000 and the upload scale at 1000, so a pointer stops at
        ' its scale's end for faster results.
        With sDownloadGauge.CircularGauges("Default").Scales("Default")
            .Width = 10
            .Minimum = 0
            .Maximum = 4000
            .FillGradientType = Dundas.Gauges.WinControl.GradientType.DiagonalLeft
            .FillGradientEndColor = Color.Green
            .FillColor = Color.Black
            .ShadowOffset = 2
            .BorderWidth = 1
            .BorderStyle = Dundas.Gauges.WinControl.GaugeDashStyle.Solid
            .BorderColor = Color.Red
        End With
        With sUploadGauge.CircularGauges("Default").Scales("Default")
            .Width = 10
            .Minimum = 0
            .Maximum = 1000
            .FillGradientType = Dundas.Gauges.WinControl.GradientType.DiagonalLeft
            .FillGradientEndColor = Color.Green
            .FillColor = Color.Black
            .ShadowOffset = 2
            .BorderWidth = 1
            .BorderStyle = Dundas.Gauges.WinControl.GaugeDashStyle.Solid
            .BorderColor = Color.Red
        End With
        Timer1.Interval = 100
        Timer1.Enabled = False
        ' Preselects the 1024000-byte size so xCreateTestFile always has a target on first use.
        s1000K.Checked = True
    End Sub

    ''' <summary>
    ''' Returns False after showing a message box if the reachability probe or any FTP step throws,
    ''' and returns True once both speeds are set.
    ''' </summary>
    Function xSpeedTest()
        Dim ftpPort As Integer
        Dim ftpServer, ftpUser, ftpPwd, NomeFileRemoto As String
        Dim Tsec, TsecDown As Double
        Dim inizio, fine, tot As Integer

        'Check if Internet is available
        Dim myWebRequest As System.Net.WebRequest
        myWebRequest = WebRequest.Create(New Uri("http://www.google.com/"))
        Try
            ' GetResponse throws on DNS, connection or HTTP failure, which sends control to the
            ' Catch as "no Internet".
            myWebRequest.GetResponse.Close()
            myWebRequest = Nothing
        Catch ex As Exception
            myWebRequest = Nothing
            MsgBox("Internet connection does't seem to be available", MsgBoxStyle.Critical, RobotNet.mSystemName)
            Return False
        End Try

        mTestFile = RobotNet.mTempFolder + "SpeedTest.txt"

        xCreateTestFile()

        Dim FL As New System.IO.FileInfo(mTestFile)
        mTestSize = FL.Length

        lUp.Text = "0 Sec"
        lDown.Text = "0 Sec"
        sUpload.Text = ""
        sDownload.Text = ""

        pb1.Minimum = 0
        ' The bar counts kilobytes; for a 1024000-byte file the maximum is 1001, and FtpProgress
        ' reports at most 1000, so the value stays in range.
        pb1.Maximum = Int(mTestSize / 1024) + 1

        mFase = "Up"

        Timer1.Enabled = True

        NomeFileRemoto = Trim("/Backups") + "/SpeedTest.txt"
        ftpPort = 21
        ftpServer = "ftp.speedtest-host.example"
        ftpUser = "backup-user@speedtest-host.example"
        ftpPwd = "<FTP_PASSWORD>"
        Try

        myFtp.Connect(ftpServer, ftpPort)
        myFtp.Login(ftpUser, ftpPwd)
        myFtp.Timeout = 15000
        myFtp.Passive = True
        myFtp.TransferType = FtpTransferType.Binary
        ' add handler
        RemoveHandler myFtp.TransferProgress, AddressOf FtpProgress
        AddHandler myFtp.TransferProgress, AddressOf FtpProgress
        ' time file transfer
        inizio = Environment.TickCount
        Dim success As Boolean = myFtp.PutFile(mTestFile, NomeFileRemoto)
        fine = Environment.TickCount
        ' TickCount is in milliseconds, so tot/1000 gives seconds.
        tot = fine - inizio

        Dim F As System.IO.FileInfo = New System.IO.FileInfo(mTestFile)
        Dim TDim As Integer = F.Length
        Tsec = tot / 1000.0
        ' Bytes per second divided by 1024 and rounded; for example 1024000 bytes in 2.0 s gives
        ' 512000 B/s, which becomes 500.
        UpSpeed = Math.Round((TDim / Tsec) / 1024, 0)

        Timer1.Enabled = False

        lUp.Text = Str(Tsec) + " Sec"
        sUpload.Text = UpSpeed & " MBytes/sec"

        sUploadGauge.CircularGauges("Default").Pointers("Default").Value = UpSpeed
        sUploadGauge.NumericIndicators("NumericIndicator1").Value = UpSpeed
        sUploadGauge.Refresh()

        ' Disconnecting ends the upload session so the download below reconnects and logs in
        ' afresh, with its own timing.
        myFtp.Disconnect()

        mFase = "Down"
        Timer1.Enabled = True

        ' add handler
        RemoveHandler myFtp.TransferProgress, AddressOf FtpProgress
        AddHandler myFtp.TransferProgress, AddressOf FtpProgress
        myFtp.Connect(ftpServer, ftpPort)
        myFtp.Login(ftpUser, ftpPwd)
        myFtp.Timeout = 15000
        myFtp.Passive = True
        myFtp.TransferType = FtpTransferType.Binary
        inizio = Environment.TickCount
        ' Downloading over the local test file means the bytes read back replace the ones just
        ' sent.
        Dim win As Boolean = myFtp.GetFile(NomeFileRemoto, mTestFile)
        fine = Environment.TickCount
        myFtp.Disconnect()
        TsecDown = (fine - inizio) / 1000.0
        ' Reuses TDim, the local size measured before the download, so both speeds divide the same
        ' byte count.
        DownSpeed = Math.Round(((TDim / TsecDown) / 1024), 0)

        sDownload.Text = DownSpeed & " MBytes/sec"
        lDown.Text = Str(TsecDown) + " Sec"
        Timer1.Enabled = False

        sDownloadGauge.CircularGauges("Default").Pointers("Default").Value = DownSpeed
        sDownloadGauge.NumericIndicators("NumericIndicator1").Value = DownSpeed
        sDownloadGauge.Refresh()
        Catch ex As Exception
            Timer1.Enabled = False
            ' Disposing and recreating the client lets the next click start from a clean
            ' connection state.
            myFtp.Dispose()
            myFtp = New Rebex.Net.Ftp
            MsgBox(ex.Message, MsgBoxStyle.Critical, RobotNet.mSystemName)
            Return False
        End Try
        Return True
    End Function

    Public Sub FtpProgress(ByVal sender As Object, ByVal e As FtpTransferProgressEventArgs)
        Dim Dimax As Integer
        ' Transfers run synchronously on the UI thread; DoEvents lets the form repaint while they
        ' run.
        System.Windows.Forms.Application.DoEvents()
        Dimax = Math.Round(e.BytesTransferred / 1024, 0)
        ' Skips the first sub-kilobyte callbacks, which round to 0.
        If Dimax > 0 Then
            pb1.Value = Dimax
            pb1.Refresh()
        End If
        ' While a transfer is running, the gauges show random values up to 1000; the measured
        ' speed replaces them once the transfer finishes.
        Dim randomNumber As New Random()
        If mFase = "Up" Then
            sUploadGauge.CircularGauges("Default").Pointers("Default").Value = randomNumber.Next(0, 1000)
            sUploadGauge.NumericIndicators("NumericIndicator1").Value = randomNumber.Next(0, 1000)
        Else
            sDownloadGauge.CircularGauges("Default").Pointers("Default").Value = randomNumber.Next(0, 1000)
            sDownloadGauge.NumericIndicators("NumericIndicator1").Value = randomNumber.Next(0, 1000)
        End If
    End Sub

    ''' <summary>
    ''' Writes a fixed text line over and over until the running size passes the byte target chosen
    ''' by the size buttons. If no size button is checked, FileReq stays 0.
    ''' </summary>
    Function xCreateTestFile()
        Dim FileLocation As String
        Dim FileSize, FileReq As Integer
        Dim F As System.IO.FileInfo
        FileLocation = mTestFile
        F = New IO.FileInfo(FileLocation)
        FileSize = 0
        If s100K.Checked = True Then 'Legge in byte
            FileReq = 102400
        ElseIf s250K.Checked = True Then
            FileReq = 256000
        ElseIf s500K.Checked = True Then
            FileReq = 512000
        ElseIf s1000K.Checked = True Then
            FileReq = 1024000
        ElseIf s5000K.Checked = True Then
            FileReq = 5120000
        End If

        ' CreateText overwrites any earlier SpeedTest.txt, so each run starts from an empty file.
        Dim file As System.IO.StreamWriter = System.IO.File.CreateText(FileLocation)

        While FileSize <= FileReq
            file.WriteLine("RobotNet Test 123456789abcdefghijklmnopqrstuvwxyz") 'Scrive la linea iniziale
            ' Flushing each line makes its bytes reach the file before the running size is
            ' updated.
            file.Flush()
            FileSize = FileSize + F.Length
        End While

        file.Close()
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it.
        Me.Dispose()

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        ' If the connection check or a transfer fails, xSpeedTest returns False and nothing is
        ' written below.
        If Not CBool(xSpeedTest()) Then Exit Sub
        Dim xFilter As String
        xFilter = "T_TERMID = '" & RobotNet.mTermId & "'"
        ' Opens the terminal table in read-write mode; the sx_ calls below act on that open table.
        RobotNetX.XUSE(RobotNet.fPCFTER, "RW")

        sx_GoTop()
        ' Scans from the first record until it finds the row whose T_TERMID equals this terminal's
        ' id.
        Do While sx_Eof() = 0
            If sx_GetString("T_TERMID") = RobotNet.mTermId Then
                sx_PutDouble("T_UPLOAD", UpSpeed)
                sx_PutDouble("T_DOWNLOAD", DownSpeed)
                sx_Commit()
                ' After the commit, jumping to the last record and then skipping one past it ends
                ' the loop, so at most one matching row is updated.
                sx_GoBottom()
            End If
            sx_Skip(1)
        Loop
        ' Closes the table on both paths, whether or not a matching terminal row was found.
        sx_Close()
    End Sub


End Class
