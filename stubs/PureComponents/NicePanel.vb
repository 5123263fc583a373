' Stand-in for PureComponents NicePanel (PureComponents.NicePanel): a WinForms Panel that draws
' a header bar with HeaderText at the top and a footer bar with FooterText at the bottom (each
' only while visible), the container filled with the ContainerStyle colours (plain or a two-colour
' fade) and its border. Docked children fill the space between header and footer. The header
' height is PanelHeaderSize in pixels. Clip-art, shapes, collapse and context buttons are kept as
' set and not drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace PureComponents.NicePanel

    Public Enum BorderStyle
        [None]
        [Bezel]
        [Classic]
        [Default]
        [Dot]
        [Double]
        [Etched]
        [Fixed3D]
        [Flat]
        [FlatBorder]
        [FlatRaised]
        [FlatThin]
        [Inset]
        [Low]
        [Middle]
        [Outer]
        [Panel3D]
        [Raised]
        [Raisedinset]
        [Rounded]
        [Rounded2]
        [RoundedBoth]
        [RoundedRectangle]
        [Shape]
        [Simple]
        [Solid]
        [SolidBorder]
        [Style3D]
        [ThinBorder]
        [ThreeD]
        [ThreeDimensional]
    End Enum
    Public Enum CaptionAlign
        [Left]
        [Bottom]
        [Center]
        [Default]
        [Far]
        [Inside]
        [LeftCenter]
        [LeftTopEdge]
        [MiddleCenter]
        [Near]
        [TextOnly]
        [Top]
        [TopCentre]
    End Enum
    Public Enum ContainerImageSize
        [None]
        [Actual]
        [ActualSize]
        [Auto]
        [Default]
        [Full]
        [Icon]
        [MediumSize]
        [Normal]
        [Original]
        [Percent100]
        [SameAsContainer]
        [Small]
        [Stretch]
        [Stretched]
        [Zoom]
    End Enum
    Public Enum FillStyle
        [None]
        [Solid]
        [BackwardDiagonal]
        [Blend45]
        [Blend90]
        [Darkness]
        [DiagonalBackward]
        [DiagonalForward]
        [Down]
        [Dual]
        [Fade]
        [Flat]
        [ForwardDiagonal]
        [Glass]
        [Gradient]
        [Gradient1]
        [Gradient2]
        [Gradient4]
        [GradientDown]
        [GradientDownward]
        [GradientRightward]
        [GradientUp]
        [GradientUpward]
        [HGradientMulti]
        [Horizontal]
        [HorizontalCenter]
        [HorizontalFade]
        [HorizontalFading]
        [HorizontalGlass]
        [HorizontalGradient]
        [Light]
        [Linear]
        [LinearPathX]
        [LinearPathY]
        [Metallic]
        [Radial]
        [RadialPath]
        [RightDiagonalHatch]
        [Soft]
        [Transparent]
        [Triangular]
        [Vertical]
        [VerticalCenter]
        [VerticalFade]
        [VerticalFading]
        [VerticalGradient]
        [VerticalGradientBidirectional]
        [VerticalGradientInverse]
        [VerticalPetal]
        [VGradientMulti]
        [WideUpwardDiagonal]
    End Enum
    Public Enum ImageClipArt
        [None]
        [AddSmall]
        [admin]
        [Alphabet_Info]
        [Application]
        [ApplicationArchitecture]
        [BestPractices]
        [BlueberryChocolateNaturalFoodExtraFresh1]
        [BlueBerryPhotoGallery]
        [Book]
        [Box_1]
        [Box_Closed]
        [BrownBridge]
        [BusinessBag]
        [Calculator]
        [Cash]
        [Clipboard_List]
        [Cog]
        [CopyToFolder]
        [CreditCardDetail]
        [Custom]
        [customers]
        [CustomImage]
        [DataRecovery]
        [Default]
        [DirectoryClosed]
        [Document]
        [Documents]
        [EditRemove22]
        [ExclamationWarning]
        [Exit]
        [FindFile]
        [folder03]
        [FolderDocuments]
        [Histogram]
        [Images]
        [Information]
        [Info_Blue_32x32]
        [ItemEntry]
        [Louis_Icon]
        [MathematicaDocument]
        [MeetingPeopleSmall]
        [Microscope]
        [NoClipArt_NoImage]
        [NoImage]
        [Note]
        [Notepad]
        [Paste_Plain_16]
        [pc_ico09]
        [pc_ico17]
        [pc_ico37]
        [Pds_Pipe_Schedule]
        [People]
        [Printer]
        [ProcessMonitoring]
        [ProductCatalog]
        [ReportMG]
        [Screen1]
        [Search]
        [Settings]
        [Sigma]
        [SpecialItem]
        [SpreadsheetGrid]
        [Star]
        [SystemTool]
        [Table]
        [TheBox7]
        [Tool_Text]
        [ucEng17]
        [User]
        [User2]
        [User_Administrator]
        [User_Businessman]
        [WarningInformation]
        [Weather1]
        [Windows]
        [WindowsError]
        [Wrench]
    End Enum
    Public Enum MouseMoveTarget
        [None]
        [ContainerAndPanel]
        [Control]
        [Form]
        [HeaderOrIconOnly]
        [Panel]
    End Enum
    ''' <summary>The header height in pixels (the designers also give plain numbers: 16, 24, 40).</summary>
    Public Enum PanelHeaderSize
        [XSmall] = 12
        [Small] = 16
        [Normal] = 20
        [Default] = 20
        [Medium] = 24
        [Custom] = 28
        [Big] = 32
        [Large] = 32
        [XLarge] = 36
        [ExtraLarge] = 36
        [Forty] = 40
        [Xtra] = 44
        [XXLarge] = 48
        [Max] = 48
    End Enum
    Public Enum Shape
        [Default]
        [BottomCurve]
        [Button]
        [Curved]
        [Elliptic_Gradient]
        [FourSided]
        [NonRounded]
        [Rectangle]
        [Rectangular]
        [Round]
        [Rounded]
        [RoundedCorners]
        [RoundedThinner]
        [Rounded_Rectangle]
        [RoundRect]
        [Round_Both]
        [SemiRoundedCorners]
        [Square]
        [Squared]
        [System]
    End Enum

    Public Class HeaderImage
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
    End Class

    Public Class ContainerImage
        Public Property Alignment As ContentAlignment
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
        Public Property Size As ContainerImageSize
        Public Property Transparency As Integer
    End Class

    Public Class ContainerStyle
        Public Property BackColor As Color = SystemColors.Control
        Public Property BaseColor As Color
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property BorderStyle As BorderStyle = BorderStyle.Solid
        Public Property CaptionAlign As CaptionAlign
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle = FillStyle.Solid
        Public Property FlashItemBackColor As Color
        Public Property FocusItemBackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color = SystemColors.ControlText
        Public Property Shape As Shape
    End Class

    Public Class PanelHeaderStyle
        Public Property BackColor As Color = SystemColors.ActiveCaption
        Public Property ButtonColor As Color
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle = FillStyle.Solid
        Public Property FlashBackColor As Color
        Public Property FlashFadeColor As Color
        Public Property FlashForeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color = SystemColors.ActiveCaptionText
        Public Property Size As PanelHeaderSize = PanelHeaderSize.Normal
    End Class

    Public Class PanelStyle
        Public Property ContainerStyle As New ContainerStyle
        Public Property HeaderStyle As New PanelHeaderStyle
        Public Property FooterStyle As New PanelHeaderStyle
    End Class

    Public Class NicePanel
        Inherits Panel

        Private mStyle As New PanelStyle
        Private mHeaderText, mFooterText As String
        Private mHeaderVisible As Boolean = True, mFooterVisible As Boolean = True

        Public Property CollapseButton As Boolean = True
        Public Property ContextMenuButton As Boolean = True
        Public Property ContainerImage As New ContainerImage
        Public Property HeaderImage As New HeaderImage
        Public Property FooterImage As New HeaderImage
        Public Property IsExpanded As Boolean = True
        Public Property MouseMoveTarget As MouseMoveTarget
        Public Property OriginalFooterVisible As Boolean
        Public Property OriginalHeight As Integer
        Public Property Resizable As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Style As PanelStyle
            Get
                Return mStyle
            End Get
            Set(ByVal v As PanelStyle)
                mStyle = If(v, New PanelStyle) : Relayout()
            End Set
        End Property
        Public Property HeaderText As String
            Get
                Return mHeaderText
            End Get
            Set(ByVal v As String)
                mHeaderText = v : Invalidate()
            End Set
        End Property
        Public Property FooterText As String
            Get
                Return mFooterText
            End Get
            Set(ByVal v As String)
                mFooterText = v : Invalidate()
            End Set
        End Property
        Public Property HeaderVisible As Boolean
            Get
                Return mHeaderVisible
            End Get
            Set(ByVal v As Boolean)
                mHeaderVisible = v : Relayout()
            End Set
        End Property
        Public Property FooterVisible As Boolean
            Get
                Return mFooterVisible
            End Get
            Set(ByVal v As Boolean)
                mFooterVisible = v : Relayout()
            End Set
        End Property

        Private Sub Relayout()
            PerformLayout() : Invalidate()
        End Sub

        Private Function BarHeight(ByVal s As PanelHeaderStyle, ByVal shown As Boolean) As Integer
            If Not shown OrElse s Is Nothing Then Return 0
            Return Math.Max(CInt(s.Size), If(s.Font, Font).Height + 4)
        End Function

        ''' <summary>Docked children go between the header and the footer.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim h = BarHeight(mStyle.HeaderStyle, mHeaderVisible), f = BarHeight(mStyle.FooterStyle, mFooterVisible)
                Return New Rectangle(r.X, r.Y + h, r.Width, Math.Max(0, r.Height - h - f))
            End Get
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim g = e.Graphics, r = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim cs = If(mStyle.ContainerStyle, New ContainerStyle)
            Fill(g, r, cs.BackColor, cs.FadeColor, cs.FillStyle)
            Dim h = BarHeight(mStyle.HeaderStyle, mHeaderVisible), f = BarHeight(mStyle.FooterStyle, mFooterVisible)
            If h > 0 Then Bar(g, New Rectangle(0, 0, r.Width, h), mStyle.HeaderStyle, mHeaderText, HeaderImage)
            If f > 0 Then Bar(g, New Rectangle(0, r.Height - f, r.Width, f), mStyle.FooterStyle, mFooterText, FooterImage)
            If cs.BorderStyle <> Global.PureComponents.NicePanel.BorderStyle.None AndAlso cs.BorderColor.A > 0 Then
                Using p As New Pen(cs.BorderColor)
                    If cs.BorderStyle = Global.PureComponents.NicePanel.BorderStyle.Dot Then p.DashStyle = DashStyle.Dot
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
            End If
        End Sub

        Private Sub Bar(ByVal g As Graphics, ByVal r As Rectangle, ByVal s As PanelHeaderStyle, ByVal text As String, ByVal img As HeaderImage)
            Fill(g, r, s.BackColor, s.FadeColor, s.FillStyle)
            Dim x = r.X + 4
            If img IsNot Nothing AndAlso img.Image IsNot Nothing Then
                Dim sz = Math.Min(r.Height - 2, img.Image.Height)
                g.DrawImage(img.Image, x, r.Y + (r.Height - sz) \ 2, sz * img.Image.Width \ Math.Max(1, img.Image.Height), sz)
                x += sz * img.Image.Width \ Math.Max(1, img.Image.Height) + 4
            End If
            If String.IsNullOrEmpty(text) Then Return
            TextRenderer.DrawText(g, text, If(s.Font, Font), New Rectangle(x, r.Y, r.Right - x - 2, r.Height), s.ForeColor,
                TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
        End Sub

        ''' <summary>Plain colour, or a fade from the first colour to the second: across for the
        ''' horizontal styles, corner to corner for the diagonal ones, top to bottom otherwise.</summary>
        Friend Shared Sub Fill(ByVal g As Graphics, ByVal r As Rectangle, ByVal back As Color, ByVal fade As Color, ByVal style As FillStyle)
            If r.Width <= 0 OrElse r.Height <= 0 OrElse back.A = 0 AndAlso fade.A = 0 Then Return
            Dim name = style.ToString()
            If fade.IsEmpty OrElse style = FillStyle.None OrElse style = FillStyle.Solid OrElse style = FillStyle.Flat OrElse style = FillStyle.Transparent Then
                If back.A = 0 Then Return
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
                Return
            End If
            Dim angle = If(name.Contains("Horizontal") OrElse name.Contains("Rightward") OrElse name.StartsWith("H"), 0.0F, If(name.Contains("Diagonal"), 45.0F, 90.0F))
            Using b As New LinearGradientBrush(r, back, fade, angle)
                g.FillRectangle(b, r)
            End Using
        End Sub
    End Class

End Namespace
