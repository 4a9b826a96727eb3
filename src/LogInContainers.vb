''' <summary>
''' A tab control whose tab headers are drawn in the theme's colours; the selected one in
''' ActiveColour with a line above it.
''' </summary>
Public Class LogInTabControl
    Inherits TabControl

    Public Property ActiveColour As Color
    Public Property BackTabColour As Color
    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property HorizontalLineColour As Color
    Public Property TextColour As Color = Color.White
    Public Property UpLineColour As Color

    Public Sub New()
        ' OwnerDrawFixed makes the tab control raise DrawItem for every header, so OnDrawItem
        ' below paints them all, and every tab keeps the same fixed size.
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        ' The selected tab is found by comparing with SelectedIndex, so exactly one header gets
        ' ActiveColour and the top line.
        Dim selected = e.Index = SelectedIndex
        Dim r = GetTabRect(e.Index)
        Using b As New SolidBrush(If(selected, ActiveColour, BackTabColour))
            e.Graphics.FillRectangle(b, r)
        End Using
        If selected Then
            Using p As New Pen(UpLineColour, 2)
                ' The 2-pixel pen is centred one pixel below the top edge, so the line covers the
                ' header's top two pixel rows.
                e.Graphics.DrawLine(p, r.Left, r.Top + 1, r.Right, r.Top + 1)
            End Using
        End If
        Using p As New Pen(BorderColour)
            e.Graphics.DrawRectangle(p, r)
        End Using
        TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, r, TextColour, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        ' The base call comes last, so DrawItem handlers run after the theme's drawing and can
        ' paint over it.
        MyBase.OnDrawItem(e)
    End Sub

End Class

''' <summary>
''' A group box drawn as a header strip with the text over a filled body.
''' </summary>
Public Class LogInGroupBox
    Inherits GroupBox

    Private Const HeaderHeight As Integer = 30

    Public Property BorderColour As Color
    Public Property HeaderColour As Color
    Public Property MainColour As Color
    Public Property TextColour As Color = Color.White

    Public Sub New()
        ' The flags make OnPaint draw the whole box, and a resize repaints it all, because the
        ' header strip's width follows Width.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(MainColour)
        Using b As New SolidBrush(HeaderColour)
            g.FillRectangle(b, 0, 0, Width, HeaderHeight)
        End Using
        ' The caption is inset 8 pixels on each side and centred vertically within the 30-pixel
        ' header.
        TextRenderer.DrawText(g, Text, Font, New Rectangle(8, 0, Width - 16, HeaderHeight), TextColour, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        Using p As New Pen(BorderColour)
            g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            ' The divider at y = HeaderHeight separates the header strip from the MainColour body.
            g.DrawLine(p, 0, HeaderHeight, Width, HeaderHeight)
        End Using
    End Sub

End Class
