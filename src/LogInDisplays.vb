''' <summary>
''' A label in the theme; it draws its text in ForeColor like any label.
''' </summary>
Public Class LogInLabel
    Inherits Label

    Public Property FontColour As Color

End Class

''' <summary>
''' A round gauge: Value from 0 to Maximum drawn as an arc that starts at StartingAngle and spans
''' RotationAngle degrees when full, with the value in the middle.
''' </summary>
Public Class LogInRadialProgressBar
    Inherits Control

    Private _value As Integer
    Private _maximum As Integer = 100

    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property ProgressColour As Color
    Public Property RotationAngle As Integer = 255
    Public Property StartingAngle As Integer = 110

    Public Property Maximum As Integer
        Get
            Return _maximum
        End Get
        Set(value As Integer)
            ' Maximum is never below 1, because OnPaint divides by it. Setting 0 or a negative
            ' number stores 1.
            _maximum = Math.Max(1, value)
            Invalidate()
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            ' Value is stored as given, without clamping. Only the arc clamps it, and the text in
            ' the middle shows the raw number.
            _value = value
            Invalidate()
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BackColor)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The ring is inset 5 pixels on each side. This leaves room for half of the 8-pixel pen,
        ' which is centred on the ellipse edge.
        Dim ring As New Rectangle(5, 5, Width - 11, Height - 11)
        Using b As New SolidBrush(BaseColour), p As New Pen(BorderColour, 8)
            g.FillEllipse(b, ring)
            ' The full-length track is drawn in BorderColour first, so the progress arc drawn
            ' afterwards covers part of it.
            g.DrawArc(p, ring, StartingAngle, RotationAngle)
        End Using
        ' Value is clamped to 0..Maximum, then divided by Maximum; VB's "/" gives a Double. For
        ' example, Value 50 and Maximum 100 give 0.5, so with RotationAngle 255 the arc sweeps
        ' 127.5 degrees. Value 150 gives 1, a full arc.
        Dim part = Math.Min(Math.Max(0, _value), _maximum) / _maximum
        ' A value of zero or less draws no progress arc, leaving only the track.
        If part > 0 Then
            Using p As New Pen(ProgressColour, 8)
                g.DrawArc(p, ring, StartingAngle, CSng(RotationAngle * part))
            End Using
        End If
        ' The raw _value is drawn, so a negative or over-maximum number shows as set even though
        ' the arc is clamped.
        TextRenderer.DrawText(g, _value.ToString(), Font, ClientRectangle, ProgressColour, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class

''' <summary>
''' A line across the middle of the control, horizontal or vertical.
''' </summary>
Public Class LogInSeperator
    Inherits Control

    Public Enum Style
        Horizontal
        Verticle
    End Enum

    Public Property Alignment As Style = Style.Horizontal
    Public Property SeperatorColour As Color = Color.FromArgb(35, 35, 35)
    Public Property Thickness As Single = 1

    Public Sub New()
        ' There is no Clear in OnPaint, and AllPaintingInWmPaint is not set, so the background
        ' comes from normal background painting. That is where a transparent BackColor takes
        ' effect.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using p As New Pen(SeperatorColour, Thickness)
            If Alignment = Style.Horizontal Then
                ' Integer division places the line at the middle row. For example, Height 5 gives
                ' y 2.
                e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
            Else
                e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
            End If
        End Using
    End Sub

End Class

''' <summary>
''' A row of numbered page boxes, the one at SelectedIndex filled.
''' </summary>
Public Class LogInPaginator
    Inherits Control

    ''' <summary>
    ''' NumberOfPages and SelectedIndex are plain properties with no Invalidate, so a change appears
    ''' at the next repaint.
    ''' </summary>
    Public Property NumberOfPages As Integer
    Public Property SelectedIndex As Integer

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        For i = 0 To NumberOfPages - 1
            ' Boxes are laid out Height pixels apart, so each is about square. For example, with
            ' Height 20, box i = 2 (labelled 3) starts at x 40.
            Dim r As New Rectangle(i * Height, 0, Height - 2, Height - 1)
            ' SelectedIndex is zero-based while the labels start at 1. An index outside
            ' 0..NumberOfPages-1 fills no box.
            If i = SelectedIndex Then e.Graphics.FillRectangle(Brushes.Gray, r)
            e.Graphics.DrawRectangle(Pens.Gray, r)
            TextRenderer.DrawText(e.Graphics, (i + 1).ToString(), Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

End Class

''' <summary>
''' A status bar: a small rectangle in RectangleColor and the text beside it.
''' </summary>
Public Class LogInStatusBar
    Inherits Control

    Public Enum Alignments
        Left
        Center
        Right
    End Enum

    Public Enum LinesCount
        One
        Two
    End Enum

    ''' <summary>
    ''' Of the colours, only RectangleColor has a setter that calls Invalidate, so it repaints at
    ''' once.
    ''' </summary>
    Private _rectangleColor As Color = Color.Red

    Public Property Alignment As Alignments = Alignments.Left
    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property LinesToShow As LinesCount = LinesCount.One
    Public Property ShowBorder As Boolean = True
    Public Property ShowLine As Boolean = True
    Public Property TextColour As Color = Color.White

    Public Property RectangleColor As Color
        Get
            Return _rectangleColor
        End Get
        Set(value As Color)
            _rectangleColor = value
            Invalidate()
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' The text is painted by OnPaint rather than by a child control, so every change needs a
        ' repaint.
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BaseColour)
        Using b As New SolidBrush(_rectangleColor)
            ' The 10x10 square sits at x 6 and is centred vertically. For example, Height 30 puts
            ' its top at 10.
            g.FillRectangle(b, 6, Height \ 2 - 5, 10, 10)
        End Using
        If ShowLine Then
            Using p As New Pen(_rectangleColor)
                ' With ShowLine on, the top edge is drawn in the same colour as the square.
                g.DrawLine(p, 0, 0, Width, 0)
            End Using
        End If
        ' Center and Right map to their flags. Left, or any other value, falls back to left
        ' alignment.
        Dim flags = TextFormatFlags.VerticalCenter Or If(Alignment = Alignments.Center, TextFormatFlags.HorizontalCenter, If(Alignment = Alignments.Right, TextFormatFlags.Right, TextFormatFlags.Left))
        ' With One, the text is forced onto a single line. With Two, it may wrap inside the text
        ' rectangle.
        If LinesToShow = LinesCount.One Then flags = flags Or TextFormatFlags.SingleLine
        ' The text area starts at x 22, six pixels past the square's right edge at 16, and ends 6
        ' pixels before the control's right edge.
        TextRenderer.DrawText(g, Text, Font, New Rectangle(22, 0, Width - 28, Height), TextColour, flags)
        If ShowBorder Then
            Using p As New Pen(BorderColour)
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End If
    End Sub

End Class
