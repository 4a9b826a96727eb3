''' <summary>
''' Fills a borderless form: draws the title bar with the form's icon and text, the minimise,
''' maximise and close boxes that are allowed, and lets the user drag the window by that bar.
''' </summary>
Public Class LogInThemeContainer
    Inherits ContainerControl

    Public Enum __CloseChoice
        Form
        Application
    End Enum

    Private Const BarHeight As Integer = 35
    Private Const BoxWidth As Integer = 30
    ''' <summary>
    ''' dragStart is the press point in this control's coordinates. hoverBox is an index into
    ''' Boxes(), or -1 when no box is under the pointer.
    ''' </summary>
    Private dragStart As Point
    Private dragging As Boolean
    Private hoverBox As Integer = -1

    Public Property AllowClose As Boolean = True
    Public Property AllowMaximize As Boolean
    Public Property AllowMinimize As Boolean = True
    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property CloseChoice As __CloseChoice = __CloseChoice.Form
    Public Property ContainerColour As Color
    Public Property FontColour As Color = Color.White
    Public Property FontSize As Integer = 12
    Public Property HoverColour As Color
    Public Property Movable As Boolean = True
    Public Property ShowIcon As Boolean = True
    Public Property Sizable As Boolean
    Public Property SmartBounds As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' The boxes from the right edge: close, then maximise, then minimise, each only where allowed.
    ''' </summary>
    Private Function Boxes() As List(Of String)
        Dim list As New List(Of String)
        ' Index 0 is the rightmost box. Leaving one out shifts the ones after it towards the right
        ' edge, and BoxRectangle and OnMouseUp use these same indices.
        If AllowClose Then list.Add("Close")
        If AllowMaximize Then list.Add("Maximize")
        If AllowMinimize Then list.Add("Minimize")
        Return list
    End Function

    Private Function BoxRectangle(index As Integer) As Rectangle
        ' Box i sits (i + 1) box widths from the right, inset 1 pixel. For example, Width 400 puts
        ' index 0 at x 369 and index 1 at x 339. The height of BarHeight - 2 keeps the border rows
        ' clear.
        Return New Rectangle(Width - (index + 1) * BoxWidth - 1, 1, BoxWidth, BarHeight - 2)
    End Function

    Private Function BoxAt(p As Point) As Integer
        ' Returns the first box containing p, or -1. Points below row 33 never match, so only the
        ' title bar can hit a box.
        For i = 0 To Boxes().Count - 1
            If BoxRectangle(i).Contains(p) Then Return i
        Next
        Return -1
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BaseColour)
        Using b As New SolidBrush(ContainerColour)
            ' The body is inset 2 pixels on the left, right and bottom, just below the 35-pixel
            ' bar.
            g.FillRectangle(b, New Rectangle(2, BarHeight, Width - 4, Height - BarHeight - 2))
        End Using
        Dim form = FindForm()
        Dim textLeft = 8
        If ShowIcon AndAlso form IsNot Nothing AndAlso form.Icon IsNot Nothing Then
            g.DrawIcon(form.Icon, New Rectangle(8, (BarHeight - 20) \ 2, 20, 20))
            ' With an icon drawn at x 8 and 20 pixels wide, the title moves to x 34.
            textLeft = 34
        End If
        If form IsNot Nothing Then
            ' FontSize is taken as pixels, not points. The title is centred vertically using the
            ' font's line height.
            Using f As New Font(Font.FontFamily, FontSize, GraphicsUnit.Pixel), b As New SolidBrush(FontColour)
                g.DrawString(form.Text, f, b, textLeft, (BarHeight - f.Height) \ 2)
            End Using
        End If
        Dim list = Boxes()
        For i = 0 To list.Count - 1
            Dim r = BoxRectangle(i)
            If i = hoverBox Then
                Using b As New SolidBrush(HoverColour)
                    g.FillRectangle(b, r)
                End Using
            End If
            Using p As New Pen(FontColour, 2)
                ' Each glyph is 10 pixels across, centred in its box.
                Dim cx = r.X + r.Width \ 2, cy = r.Y + r.Height \ 2
                Select Case list(i)
                    Case "Close"
                        g.DrawLine(p, cx - 5, cy - 5, cx + 5, cy + 5)
                        g.DrawLine(p, cx + 5, cy - 5, cx - 5, cy + 5)
                    Case "Maximize"
                        g.DrawRectangle(p, cx - 5, cy - 5, 10, 10)
                    Case "Minimize"
                        g.DrawLine(p, cx - 5, cy + 4, cx + 5, cy + 4)
                End Select
            End Using
        Next
        Using p As New Pen(BorderColour)
            g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A drag starts only for a left press on the bar outside every box, and only while Movable
        ' is set.
        If e.Button = MouseButtons.Left AndAlso Movable AndAlso e.Y < BarHeight AndAlso BoxAt(e.Location) < 0 Then
            dragging = True
            dragStart = e.Location
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim form = FindForm()
        If dragging AndAlso form IsNot Nothing Then
            ' The control moves with the form, so the pointer's offset from dragStart is how far
            ' to shift. For example, a press at (100,10) and a move to (110,12) move the form 10
            ' right and 2 down.
            form.Location = New Point(form.Left + e.X - dragStart.X, form.Top + e.Y - dragStart.Y)
        End If
        Dim box = BoxAt(e.Location)
        ' Repaints only when the box under the pointer changes, not on every move.
        If box <> hoverBox Then
            hoverBox = box
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        hoverBox = -1
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Any button release ends a drag.
        dragging = False
        Dim box = BoxAt(e.Location)
        Dim form = FindForm()
        ' The action depends on where the button is released: a left release over a box acts on
        ' that box, whichever box the press began on.
        If e.Button <> MouseButtons.Left OrElse box < 0 OrElse form Is Nothing Then Return
        Select Case Boxes()(box)
            Case "Close"
                If CloseChoice = __CloseChoice.Form Then form.Close() Else Global.System.Windows.Forms.Application.Exit()
            Case "Maximize"
                ' Maximise switches between Maximized and Normal.
                form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
            Case "Minimize"
                form.WindowState = FormWindowState.Minimized
        End Select
    End Sub

End Class
