' Stand-in for SteepValley.Windows.Forms.ThemedControls, a UI library that no package registry
' serves: panels that paint a coloured header with a title above their child controls. The
' children stay below the header through Padding (DockPadding), which the forms set. The colours
' and fonts come from ThemeFormat; the chevron images are kept and not drawn (no collapsing).
Imports System.Drawing.Drawing2D

Namespace SteepValley.Windows.Forms.ThemedControls

    Public Enum ThemeStyle
        Blue = 0
        OliveGreen = 1
        Silver = 2
    End Enum

    Public Class TaskBoxThemeFormat
        Public Property BodyColor As Color = Color.FromArgb(239, 243, 255)
        Public Property BodyFont As Font = Control.DefaultFont
        Public Property BodyTextColor As Color = Color.Navy
        Public Property BorderColor As Color = Color.White
        Public Property ChevronDown As Bitmap
        Public Property ChevronDownHighlight As Bitmap
        Public Property ChevronUp As Bitmap
        Public Property ChevronUpHighlight As Bitmap
        Public Property HeaderFont As Font = New Font(Control.DefaultFont, FontStyle.Bold)
        Public Property HeaderTextColor As Color = Color.White
        Public Property HeaderTextHighlightColor As Color = Color.LightBlue
        Public Property LeftHeaderColor As Color = Color.FromArgb(1, 72, 178)
        Public Property RightHeaderColor As Color = Color.FromArgb(40, 91, 197)
    End Class

    Public Class SoftBarrierThemeFormat
        Public Property BottomBodyColor As Color = Color.FromArgb(90, 126, 220)
        Public Property TopBodyColor As Color = Color.FromArgb(85, 130, 210)
        Public Property HeaderHeight As Integer = 48
        Public Property HeaderTextColor As Color = Color.White
        Public Property HeaderTextFont As Font = New Font(Control.DefaultFont.FontFamily, 14, FontStyle.Bold)
        Public Property LeftHeaderColor As Color = Color.FromArgb(0, 51, 153)
        Public Property RightHeaderColor As Color = Color.FromArgb(40, 91, 197)
    End Class

    ''' <summary>A box with a header band (icon and HeaderText) over a plain body.</summary>
    Public Class XPTaskBoxSpecial
        Inherits System.Windows.Forms.Panel

        Private Const HEADER_HEIGHT As Integer = 25
        Private mHeaderText As String = ""
        Private mIcon As Icon
        Private ReadOnly mThemeFormat As New TaskBoxThemeFormat

        Public Property Theme As ThemeStyle

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or _
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            Padding = New Padding(4, HEADER_HEIGHT + 4, 4, 4)
        End Sub

        Public Property HeaderText() As String
            Get
                Return mHeaderText
            End Get
            Set(ByVal value As String)
                mHeaderText = value
                Invalidate()
            End Set
        End Property

        Public Property Icon() As Icon
            Get
                Return mIcon
            End Get
            Set(ByVal value As Icon)
                mIcon = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property ThemeFormat() As TaskBoxThemeFormat
            Get
                Return mThemeFormat
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim f As TaskBoxThemeFormat = mThemeFormat
            If Width <= 0 OrElse Height <= HEADER_HEIGHT Then Return
            Dim rcHeader As New Rectangle(0, 0, Width, HEADER_HEIGHT)
            Dim rcBody As New Rectangle(0, HEADER_HEIGHT, Width - 1, Height - HEADER_HEIGHT - 1)
            Using br As New SolidBrush(f.BodyColor)
                e.Graphics.FillRectangle(br, rcBody)
            End Using
            Using pen As New Pen(f.BorderColor)
                e.Graphics.DrawRectangle(pen, rcBody)
            End Using
            Using br As New LinearGradientBrush(rcHeader, f.LeftHeaderColor, f.RightHeaderColor, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(br, rcHeader)
            End Using
            Dim iText As Integer = 6
            If mIcon IsNot Nothing Then
                e.Graphics.DrawIcon(mIcon, New Rectangle(4, (HEADER_HEIGHT - 16) \ 2, 16, 16))
                iText = 24
            End If
            TextRenderer.DrawText(e.Graphics, mHeaderText, f.HeaderFont, _
                New Rectangle(iText, 0, Width - iText, HEADER_HEIGHT), f.HeaderTextColor, _
                TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>A body shaded from top to bottom, under a header band with HeaderText when ShowHeader.</summary>
    Public Class XPSoftBarrier
        Inherits System.Windows.Forms.Panel

        Private mHeaderText As String = ""
        Private mShowHeader As Boolean = True
        Private ReadOnly mThemeFormat As New SoftBarrierThemeFormat

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or _
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            Padding = New Padding(0, mThemeFormat.HeaderHeight, 0, 0)
        End Sub

        Public Property HeaderText() As String
            Get
                Return mHeaderText
            End Get
            Set(ByVal value As String)
                mHeaderText = value
                Invalidate()
            End Set
        End Property

        Public Property ShowHeader() As Boolean
            Get
                Return mShowHeader
            End Get
            Set(ByVal value As Boolean)
                mShowHeader = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property ThemeFormat() As SoftBarrierThemeFormat
            Get
                Return mThemeFormat
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim f As SoftBarrierThemeFormat = mThemeFormat
            If Width <= 0 OrElse Height <= 0 Then Return
            Dim rcAll As New Rectangle(0, 0, Width, Height)
            Using br As New LinearGradientBrush(rcAll, f.TopBodyColor, f.BottomBodyColor, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(br, rcAll)
            End Using
            If mShowHeader AndAlso f.HeaderHeight > 0 Then
                Dim rcHeader As New Rectangle(0, 0, Width, f.HeaderHeight)
                Using br As New LinearGradientBrush(rcHeader, f.LeftHeaderColor, f.RightHeaderColor, LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(br, rcHeader)
                End Using
                TextRenderer.DrawText(e.Graphics, mHeaderText, f.HeaderTextFont, _
                    New Rectangle(8, 0, Width - 8, f.HeaderHeight), f.HeaderTextColor, _
                    TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
