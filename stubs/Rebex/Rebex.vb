' Stand-in for Rebex.Net.Ftp (Rebex FTP, a paid library): the FTP calls the program makes
' (Connect, Login, Timeout, Passive, TransferType, PutFile, GetFile, TransferProgress, Disconnect)
' handed on to FluentFTP's FtpClient.
Imports FluentFTP

Namespace Rebex.Net
    Public Enum FtpTransferType
        Ascii = 0
        Binary = 1
    End Enum

    Public Class FtpTransferProgressEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' Rebex's progress arguments carry more than a byte count, such as the transfer state.
        ''' Here only BytesTransferred is filled, taken from FluentFTP's TransferredBytes.
        ''' </summary>
        Public ReadOnly Property BytesTransferred As Long
        Public Sub New(ByVal bytes As Long)
            BytesTransferred = bytes
        End Sub
    End Class

    Public Class Ftp
        Implements IDisposable
        Private mHost As String, mPort As Integer = 21
        Private mClient As FtpClient
        Private mTimeout As Integer = 60000, mPassive As Boolean = True, mType As FtpTransferType = FtpTransferType.Binary

        Public Event TransferProgress As EventHandler(Of FtpTransferProgressEventArgs)

        Public Property Timeout As Integer
            Get
                Return mTimeout
            End Get
            Set(ByVal value As Integer)
                mTimeout = value : Apply()
            End Set
        End Property
        Public Property Passive As Boolean
            Get
                Return mPassive
            End Get
            Set(ByVal value As Boolean)
                mPassive = value : Apply()
            End Set
        End Property
        Public Property TransferType As FtpTransferType
            Get
                Return mType
            End Get
            Set(ByVal value As FtpTransferType)
                mType = value : Apply()
            End Set
        End Property

        ''' <summary>FluentFTP needs the credentials to connect, so the connection is made at Login.</summary>
        Public Sub Connect(ByVal serverName As String, Optional ByVal serverPort As Integer = 21)
            ' Nothing goes to the network here: the host is only reached at Login, so an
            ' unreachable server fails there, unlike Rebex, where Connect itself opens the
            ' connection.
            mHost = serverName : mPort = serverPort
        End Sub
        Public Sub Login(ByVal userName As String, ByVal password As String)
            If mHost Is Nothing Then Throw New InvalidOperationException("Not connected.")
            mClient = New FtpClient(mHost, userName, password, mPort)
            Apply()
            mClient.Connect()
        End Sub
        Private Sub Apply()
            If mClient Is Nothing Then Return
            mClient.Config.ConnectTimeout = mTimeout
            mClient.Config.ReadTimeout = mTimeout
            mClient.Config.DataConnectionReadTimeout = mTimeout
            mClient.Config.DataConnectionType = If(mPassive, FtpDataConnectionType.AutoPassive, FtpDataConnectionType.AutoActive)
            Dim t = If(mType = FtpTransferType.Binary, FtpDataType.Binary, FtpDataType.ASCII)
            mClient.Config.UploadDataType = t
            mClient.Config.DownloadDataType = t
        End Sub
        Private Function Client() As FtpClient
            If mClient Is Nothing OrElse Not mClient.IsConnected Then Throw New InvalidOperationException("Not connected or not logged in.")
            Return mClient
        End Function
        Private Sub Progress(ByVal p As FtpProgress)
            RaiseEvent TransferProgress(Me, New FtpTransferProgressEventArgs(p.TransferredBytes))
        End Sub

        ''' <summary>Uploads a local file; returns the number of bytes sent.</summary>
        Public Function PutFile(ByVal localPath As String, ByVal remotePath As String) As Long
            If Client().UploadFile(localPath, remotePath, FtpRemoteExists.Overwrite, False, FtpVerify.None, AddressOf Progress) = FtpStatus.Failed Then
                Throw New IO.IOException("Upload of " & localPath & " failed.")
            End If
            Return New IO.FileInfo(localPath).Length
        End Function
        ''' <summary>Downloads a remote file; returns the number of bytes received.</summary>
        Public Function GetFile(ByVal remotePath As String, ByVal localPath As String) As Long
            If Client().DownloadFile(localPath, remotePath, FtpLocalExists.Overwrite, FtpVerify.None, AddressOf Progress) = FtpStatus.Failed Then
                Throw New IO.IOException("Download of " & remotePath & " failed.")
            End If
            Return New IO.FileInfo(localPath).Length
        End Function

        Public Sub Disconnect()
            If mClient IsNot Nothing Then mClient.Disconnect() : mClient.Dispose() : mClient = Nothing
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect()
        End Sub
    End Class
End Namespace
