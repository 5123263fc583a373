' Stand-in for GdPicture Pro 4 as wrapped by aximp (AxGdPicturePro4 controls, GdPicturePro4 enums).
' Images are GDI+ bitmaps held in a table of "native image" handles shared by both controls.
' AxImaging opens an image file, makes thumbnails and saves the current image as JPEG, with
' GetStat giving the status of its last call. AxGdViewer is a PictureBox showing a file, the
' clipboard image or a native image (fit to the viewer or at 100%). The scanner (TWAIN) is a
' device this stand-in has none of: every TWAIN call reports that no source is there and
' CreateImageFromTwain acquires nothing. SetLicenseNumber only keeps what is set.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms

Namespace GdPicturePro4

    Public Enum ImagingStatus
        Ok = 0
    End Enum
    Public Enum ViewerZoomMode
        ZoomMode100 = 1
        ZoomModeFitToViewer = 2
    End Enum
    Public Enum TwainStatus
        TWAIN_SOURCE_OPEN = 4
    End Enum
    Public Enum TwainPixelType
        TWPT_RGB = 2
    End Enum

    ''' <summary>Native image handles: a number for each open bitmap.</summary>
    Friend Module NativeImages
        Private ReadOnly mImages As New Dictionary(Of Integer, Bitmap)
        Private mNext As Integer

        Public Function Add(ByVal b As Bitmap) As Integer
            SyncLock mImages
                mNext += 1 : mImages(mNext) = b : Return mNext
            End SyncLock
        End Function
        Public Function [Get](ByVal handle As Integer) As Bitmap
            Dim b As Bitmap = Nothing
            SyncLock mImages
                mImages.TryGetValue(handle, b)
            End SyncLock
            Return b
        End Function
        Public Sub Close(ByVal handle As Integer)
            SyncLock mImages
                Dim b As Bitmap = Nothing
                If mImages.TryGetValue(handle, b) Then mImages.Remove(handle) : b.Dispose()
            End SyncLock
        End Sub
        ''' <summary>Reads a file into memory so the file is not kept open.</summary>
        Public Function Load(ByVal file As String) As Bitmap
            If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return Nothing
            Try
                Using ms As New MemoryStream(IO.File.ReadAllBytes(file)), img = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function
    End Module

End Namespace

Namespace AxGdPicturePro4

    Public Class AxImaging
        Inherits Control
        Implements ISupportInitialize

        Private Const GenericError As Integer = 1
        Private mCurrent As Integer
        Private mStat As GdPicturePro4.ImagingStatus
        Private mTwainErrors As Boolean

        Public Property OcxState As AxHost.State
        Public Property LicenseNumber As String

        Public Sub New()
            Visible = False ' no user interface at run time
        End Sub

        Public Sub SetLicenseNumber(ByVal license As String)
            LicenseNumber = license
        End Sub

        Public Function GetStat() As GdPicturePro4.ImagingStatus
            Return mStat
        End Function

        Private Function Status(ByVal ok As Boolean) As GdPicturePro4.ImagingStatus
            mStat = If(ok, GdPicturePro4.ImagingStatus.Ok, CType(GenericError, GdPicturePro4.ImagingStatus))
            Return mStat
        End Function

        ''' <summary>Opens the file as the current image; its handle, or 0 if it cannot be read.</summary>
        Public Function CreateImageFromFile(ByVal file As String) As Integer
            Dim b = GdPicturePro4.NativeImages.Load(file)
            If Status(b IsNot Nothing) <> GdPicturePro4.ImagingStatus.Ok Then Return 0
            mCurrent = GdPicturePro4.NativeImages.Add(b)
            Return mCurrent
        End Function

        Public Function GetNativeImage() As Integer
            Status(GdPicturePro4.NativeImages.Get(mCurrent) IsNot Nothing)
            Return mCurrent
        End Function

        Public Function SetNativeImage(ByVal handle As Integer) As GdPicturePro4.ImagingStatus
            If Status(GdPicturePro4.NativeImages.Get(handle) IsNot Nothing) = GdPicturePro4.ImagingStatus.Ok Then mCurrent = handle
            Return mStat
        End Function

        ''' <summary>A new image of the current one fitted into width x height; its handle or 0.</summary>
        Public Function MakeThumbnail(ByVal width As Integer, ByVal height As Integer) As Integer
            Dim src = GdPicturePro4.NativeImages.Get(mCurrent)
            If Status(src IsNot Nothing AndAlso width > 0 AndAlso height > 0) <> GdPicturePro4.ImagingStatus.Ok Then Return 0
            Dim f = Math.Min(width / src.Width, height / src.Height)
            Dim t As New Bitmap(Math.Max(1, CInt(src.Width * f)), Math.Max(1, CInt(src.Height * f)))
            Using g = Graphics.FromImage(t)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(src, 0, 0, t.Width, t.Height)
            End Using
            Return GdPicturePro4.NativeImages.Add(t)
        End Function

        ''' <summary>Saves the current image as JPEG at the quality given (0-100).</summary>
        Public Function SaveAsJpeg(ByVal file As String, ByVal quality As Integer) As GdPicturePro4.ImagingStatus
            Dim b = GdPicturePro4.NativeImages.Get(mCurrent)
            If b Is Nothing OrElse String.IsNullOrEmpty(file) Then Return Status(False)
            Dim codec = ImageCodecInfo.GetImageEncoders().FirstOrDefault(Function(c) c.MimeType = "image/jpeg")
            Try
                Using p As New EncoderParameters(1)
                    p.Param(0) = New EncoderParameter(Encoder.Quality, CLng(Math.Max(0, Math.Min(100, quality))))
                    If codec Is Nothing Then b.Save(file, ImageFormat.Jpeg) Else b.Save(file, codec, p)
                End Using
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is Runtime.InteropServices.ExternalException
                Return Status(False)
            End Try
            Return Status(True)
        End Function

        Public Function CloseImage(ByVal handle As Integer) As GdPicturePro4.ImagingStatus
            If handle = mCurrent Then mCurrent = 0
            GdPicturePro4.NativeImages.Close(handle)
            Return Status(True)
        End Function

        ' ---- TWAIN: no source on this machine

        Public Function TwainSelectSource() As Boolean
            Return False
        End Function
        Public Function TwainOpenDefaultSource() As Boolean
            Return False
        End Function
        Public Function TwainCloseSource() As Boolean
            Return False
        End Function
        ''' <summary>State 1: no source manager loaded, no source open.</summary>
        Public Function TwainGetState() As GdPicturePro4.TwainStatus
            Return CType(1, GdPicturePro4.TwainStatus)
        End Function
        Public Function TwainSetErrorMessage(ByVal show As Boolean) As Boolean
            mTwainErrors = show : Return True
        End Function
        Public Function TwainSetHideUI(ByVal hide As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetIndicators(ByVal show As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetAutoBrightness(ByVal auto As Boolean) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentContrast(ByVal contrast As Double) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentResolution(ByVal dpi As Double) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentPixelType(ByVal type As GdPicturePro4.TwainPixelType) As Boolean
            Return False
        End Function
        Public Function TwainSetCurrentBitDepth(ByVal depth As Integer) As Boolean
            Return False
        End Function
        ''' <summary>Acquires nothing (0); says so when TWAIN error messages are on.</summary>
        Public Function CreateImageFromTwain(ByVal hwnd As Integer) As Integer
            Status(False)
            If mTwainErrors Then MessageBox.Show("No TWAIN source is available.", "TWAIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return 0
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AxGdViewer
        Inherits PictureBox

        Private mZoom As GdPicturePro4.ViewerZoomMode = GdPicturePro4.ViewerZoomMode.ZoomMode100
        Private mHandle As Integer ' native image the viewer made for GetNativeImage

        Public Property OcxState As AxHost.State
        Public Property LicenseNumber As String

        Public Sub New()
            SizeMode = PictureBoxSizeMode.CenterImage
        End Sub

        Public Sub SetLicenseNumber(ByVal license As String)
            LicenseNumber = license
        End Sub

        Public Property ZoomMode As GdPicturePro4.ViewerZoomMode
            Get
                Return mZoom
            End Get
            Set(ByVal v As GdPicturePro4.ViewerZoomMode)
                mZoom = v
                SizeMode = If(v = GdPicturePro4.ViewerZoomMode.ZoomModeFitToViewer, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.CenterImage)
            End Set
        End Property

        ''' <summary>The viewer shows its own copy, so the caller may close the image it came from.</summary>
        Private Function ShowCopy(ByVal b As Bitmap) As GdPicturePro4.ImagingStatus
            If b Is Nothing Then Return CType(1, GdPicturePro4.ImagingStatus)
            Dim old = Image
            Image = New Bitmap(b)
            If old IsNot Nothing Then old.Dispose()
            Return GdPicturePro4.ImagingStatus.Ok
        End Function

        Public Function DisplayFromFile(ByVal file As String) As GdPicturePro4.ImagingStatus
            Dim b = GdPicturePro4.NativeImages.Load(file)
            Try
                Return ShowCopy(b)
            Finally
                If b IsNot Nothing Then b.Dispose()
            End Try
        End Function

        Public Function DisplayFromClipboardData() As GdPicturePro4.ImagingStatus
            Dim img = If(Clipboard.ContainsImage(), Clipboard.GetImage(), Nothing)
            If img Is Nothing Then Return CType(1, GdPicturePro4.ImagingStatus)
            Using b As New Bitmap(img)
                Return ShowCopy(b)
            End Using
        End Function

        Public Function SetNativeImage(ByVal handle As Integer) As GdPicturePro4.ImagingStatus
            Return ShowCopy(GdPicturePro4.NativeImages.Get(handle))
        End Function

        ''' <summary>A native image of what the viewer shows (0 when it shows nothing).</summary>
        Public Function GetNativeImage() As Integer
            If Image Is Nothing Then Return 0
            If GdPicturePro4.NativeImages.Get(mHandle) Is Nothing Then mHandle = GdPicturePro4.NativeImages.Add(New Bitmap(Image))
            Return mHandle
        End Function

        ''' <summary>Both close the native image GetNativeImage made; the picture stays on show
        ''' (the viewer holds its own copy).</summary>
        Public Sub ImageClosed()
            ReleaseHandle() : Invalidate()
        End Sub
        Public Sub Close2Image()
            ReleaseHandle() : Invalidate()
        End Sub

        Private Sub ReleaseHandle()
            If mHandle <> 0 Then GdPicturePro4.NativeImages.Close(mHandle)
            mHandle = 0
        End Sub

        Public Sub Clear()
            Dim old = Image
            Image = Nothing : ReleaseHandle()
            If old IsNot Nothing Then old.Dispose()
        End Sub
    End Class

End Namespace
