''' <summary>
''' A flat button: BaseColour, HoverColour under the mouse and PressedColour while held down.
''' BaseColour may be set to Color.Empty to go back to the plain dark face.
''' </summary>
Public Class LogInButton
    Inherits Button

    ''' <summary>
    ''' This is the default face colour. OnPaint also falls back to it when BaseColour is
    ''' Color.Empty.
    ''' </summary>
    Private _baseColour As Color = Color.FromArgb(42, 42, 42)
    ''' <summary>
    ''' The state is set only by the mouse handlers below and read by OnPaint to pick the face
    ''' colour.
    ''' </summary>
    Private state As Integer '0 normal, 1 hover, 2 pressed

    Public Property BaseColour As Color
        Get
            Return _baseColour
        End Get
        Set(value As Color)
            _baseColour = value
            Invalidate()
        End Set
    End Property
    Public Property BorderColour As Color
    Public Property FontColour As Color = Color.White
    Public Property HoverColour As Color
    Public Property PressedColour As Color
    Public Property ProgressColour As Color

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' An empty BaseColour falls back to the fixed dark face.
        Dim face = If(_baseColour.IsEmpty, Color.FromArgb(42, 42, 42), _baseColour)
        ' The hover and pressed colours replace the face only while Enabled. A disabled button
        ' keeps its base face whatever the mouse does.
        If state = 1 AndAlso Enabled Then face = HoverColour
        If state = 2 AndAlso Enabled Then face = PressedColour
        e.Graphics.Clear(face)
        Using p As New Pen(BorderColour)
            e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
        End Using
        ' Disabled buttons draw their caption in gray instead of FontColour.
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, FontColour, Color.Gray), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        ' Each mouse handler sets the state, then invalidates so OnPaint uses the new colour, then
        ' calls the base so the public mouse events still fire.
        state = 1 : Invalidate() : MyBase.OnMouseEnter(e)
    End Sub
    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        state = 0 : Invalidate() : MyBase.OnMouseLeave(e)
    End Sub
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        state = 2 : Invalidate() : MyBase.OnMouseDown(e)
    End Sub
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        ' Releasing returns to hover rather than normal. OnMouseLeave sets it back to 0 once the
        ' pointer leaves.
        state = 1 : Invalidate() : MyBase.OnMouseUp(e)
    End Sub

End Class

''' <summary>
''' A check box drawn as a square that fills with CheckedColour. A click flips Checked before the
''' Click handlers run; CheckedChanged passes only the sender.
''' </summary>
Public Class LogInCheckBox
    Inherits CheckBox

    ''' <summary>
    ''' This event shadows the base one. Handlers attached through a LogInCheckBox reference get
    ''' this one with only the sender; code holding it as a CheckBox hooks the base event, which
    ''' MyBase.OnCheckedChanged still raises.
    ''' </summary>
    Public Shadows Event CheckedChanged(sender As Object)

    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property CheckedColour As Color
    Public Property FontColour As Color = Color.White

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        ' The base call runs first, so the base CheckedChanged fires before the shadowing event.
        ' Invalidate redraws the square in its new state.
        MyBase.OnCheckedChanged(e)
        Invalidate()
        RaiseEvent CheckedChanged(Me)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        ' The background is cleared to the parent's colour so the control blends into its
        ' container. It uses its own BackColor only when it has no parent.
        g.Clear(If(Parent IsNot Nothing, Parent.BackColor, BackColor))
        ' The 16-pixel square is at the left edge and centred vertically. For example, Height 24
        ' puts its top at 4.
        Dim box As New Rectangle(0, (Height - 16) \ 2, 16, 16)
        Using b As New SolidBrush(BaseColour), p As New Pen(BorderColour)
            g.FillRectangle(b, box)
            g.DrawRectangle(p, box)
        End Using
        If Checked Then
            Using b As New SolidBrush(CheckedColour)
                ' Inflating by -4 leaves an 8x8 fill with a 4-pixel margin inside the square.
                g.FillRectangle(b, Rectangle.Inflate(box, -4, -4))
            End Using
        End If
        ' The text starts at x 22, six pixels right of the square. A disabled box draws it in
        ' gray.
        TextRenderer.DrawText(g, Text, Font, New Rectangle(22, 0, Width - 22, Height), If(Enabled, FontColour, Color.Gray), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
    End Sub

End Class

''' <summary>
''' An on/off switch. A click flips Toggled before the Click handlers run; ToggleChanged is raised
''' on every change of Toggled, from code too.
''' </summary>
Public Class LogInOnOffSwitch
    Inherits Control

    Public Enum Toggles
        Toggled
        NotToggled
    End Enum

    Public Event ToggleChanged(sender As Object)

    Private _toggled As Toggles = Toggles.NotToggled

    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property NonToggledTextColourderColour As Color = Color.Gray
    Public Property TextColour As Color = Color.White
    Public Property ToggledColour As Color

    Public Property Toggled As Toggles
        Get
            Return _toggled
        End Get
        Set(value As Toggles)
            ' Setting the current value returns early, so ToggleChanged fires and the switch
            ' repaints only on a real change.
            If value = _toggled Then Return
            _toggled = value
            Invalidate()
            RaiseEvent ToggleChanged(Me)
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Cursor = Cursors.Hand
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        ' Flipping through the property raises ToggleChanged and repaints before MyBase.OnClick
        ' raises Click.
        Toggled = If(_toggled = Toggles.Toggled, Toggles.NotToggled, Toggles.Toggled)
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BaseColour)
        ' Integer halving. The knob and label take Width - half, so an odd width is covered. For
        ' example, Width 61 gives half 30 and a 31-pixel knob.
        Dim half = Width \ 2
        Dim isOn = _toggled = Toggles.Toggled
        ' The filled knob sits on the right half when on and on the left half when off.
        Dim knob = New Rectangle(If(isOn, half, 0), 0, Width - half, Height)
        ' A disabled switch in the on state is filled with BorderColour, the same as the off
        ' state.
        Using b As New SolidBrush(If(isOn AndAlso Enabled, ToggledColour, BorderColour))
            g.FillRectangle(b, knob)
        End Using
        ' The ON/OFF text goes in the half the knob does not cover.
        Dim label = New Rectangle(If(isOn, 0, half), 0, Width - half, Height)
        TextRenderer.DrawText(g, If(isOn, "ON", "OFF"), Font, label, If(isOn, TextColour, NonToggledTextColourderColour), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Using p As New Pen(BorderColour)
            g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

End Class

''' <summary>
''' A horizontal slider from 0 to Maximum, set by clicking or dragging on it and by code.
''' ValueChanged is raised on every change of Value.
''' </summary>
Public Class LogInTrackBar
    Inherits Control

    Public Event ValueChanged(sender As Object, e As EventArgs)

    Private _value As Integer
    Private _maximum As Integer = 10

    Public Property BarBaseColour As Color
    Public Property BorderColour As Color
    Public Property StripAmountColour As Color
    Public Property StripColour As Color
    Public Property TextColour As Color = Color.White

    Public Property Maximum As Integer
        Get
            Return _maximum
        End Get
        Set(value As Integer)
            ' Maximum is never below 1, because SetFromX and OnPaint divide by it. Lowering it
            ' below the current value pulls Value down through the property, so ValueChanged is
            ' raised.
            _maximum = Math.Max(1, value)
            If _value > _maximum Then Me.Value = _maximum
            Invalidate()
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            ' The new value is clamped before the equality test. For example, with Value already
            ' 10 and Maximum 10, setting 15 becomes 10 and changes nothing.
            value = Math.Min(Math.Max(0, value), _maximum)
            If value = _value Then Return
            _value = value
            Invalidate()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Private Sub SetFromX(x As Integer)
        ' The pointer's x is clamped to 0..Width, then scaled to 0..Maximum and rounded
        ' (Math.Round sends halves to even). For example, Width 200, Maximum 10 and x 113 give
        ' 5.65, so Value 6. Max(1, Width) keeps a zero width from dividing by zero.
        Value = CInt(Math.Round(Math.Min(Math.Max(0, x), Width) * _maximum / Math.Max(1, Width)))
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A left press sets the value at once. OnMouseMove keeps updating it while the left button
        ' stays down, which gives dragging.
        If e.Button = MouseButtons.Left Then SetFromX(e.X)
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If e.Button = MouseButtons.Left Then SetFromX(e.X)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BackColor)
        ' The strip is 6 pixels tall and centred vertically. Its width of Width - 1 keeps the
        ' right border inside the control.
        Dim strip As New Rectangle(0, Height \ 2 - 3, Width - 1, 6)
        ' The filled length is proportional to Value. For example, strip width 199, Value 3 and
        ' Maximum 10 give 59.7, which CInt rounds to 60.
        Dim filled = CInt(strip.Width * _value / _maximum)
        Using b As New SolidBrush(StripColour), a As New SolidBrush(If(Enabled, StripAmountColour, Color.Gray)), p As New Pen(BorderColour)
            g.FillRectangle(b, strip)
            g.FillRectangle(a, strip.X, strip.Y, filled, strip.Height)
            g.DrawRectangle(p, strip)
            ' The thumb starts at the filled length, capped at Width - 9 so the 8-pixel thumb and
            ' its outline stay visible. For example, Width 200 at full value gives x 191.
            Dim thumb As New Rectangle(Math.Min(filled, Width - 9), 1, 8, Height - 3)
            Using t As New SolidBrush(BarBaseColour)
                g.FillRectangle(t, thumb)
            End Using
            g.DrawRectangle(p, thumb)
        End Using
    End Sub

End Class

''' <summary>
''' A number box: Value between Minimum and Maximum, an up and a down part on the right that
''' change it on a click before Click is raised, and digits typed into it. KeyPress still reaches
''' the form, which commits on Enter.
''' </summary>
Public Class LogInNumeric
    Inherits Control

    Private Const ButtonWidth As Integer = 18
    Private _value As Long
    Private _minimum As Long
    Private _maximum As Long = 100
    ''' <summary>
    ''' This is where the last mouse press landed. OnClick reads it to tell which part was hit,
    ''' because Click carries no position.
    ''' </summary>
    Private lastDown As Point

    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property ButtonColour As Color
    Public Property FontColour As Color = Color.White
    Public Property SecondBorderColour As Color

    Public Property Minimum As Long
        Get
            Return _minimum
        End Get
        Set(value As Long)
            _minimum = value
            ' Raising Minimum above the current value pulls Value up through the property so it
            ' stays in range.
            If _value < _minimum Then Me.Value = _minimum
        End Set
    End Property

    Public Property Maximum As Long
        Get
            Return _maximum
        End Get
        Set(value As Long)
            _maximum = value
            ' Lowering Maximum below the current value pulls Value down the same way.
            If _value > _maximum Then Me.Value = _maximum
        End Set
    End Property

    Public Property Value As Long
        Get
            Return _value
        End Get
        Set(value As Long)
            ' Min is applied last, so if Minimum exceeds Maximum the result is Maximum. No change
            ' event is raised, only a repaint.
            _value = Math.Min(Math.Max(_minimum, value), _maximum)
            Invalidate()
        End Set
    End Property

    Public Sub New()
        ' Selectable lets the control take focus, so typed keys reach OnKeyPress.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        lastDown = e.Location
        ' The control takes focus on a press so that later digits arrive here and the border
        ' switches to SecondBorderColour.
        Focus()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        ' Only presses in the right-hand ButtonWidth column step the value. The upper half adds 1
        ' and the lower half subtracts 1; for example, with Height 24, Y 0 to 11 counts as up. The
        ' Value setter clamps the result.
        If lastDown.X >= Width - ButtonWidth Then
            Value = If(lastDown.Y < Height \ 2, _value + 1, _value - 1)
        End If
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            Dim digit = AscW(e.KeyChar) - AscW("0"c)
            ' The typed digit is appended on the right. For example, Value 45 and the key 7 give
            ' 457.
            Dim typed = _value * 10 + digit
            ' If the appended number would pass Maximum, typing starts over with the digit alone.
            ' For example, Maximum 100 and 457 give 7, while 10 followed by 0 gives 100, which is
            ' kept.
            Value = If(typed > _maximum, digit, typed)
        ElseIf e.KeyChar = ChrW(8) Then
            ' Backspace drops the last digit by integer division. For example, 457 becomes 45, and
            ' a single digit becomes 0. The setter then clamps to Minimum.
            Value = _value \ 10
        End If
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(BaseColour)
        Dim buttons As New Rectangle(Width - ButtonWidth, 0, ButtonWidth, Height)
        ' The frame uses SecondBorderColour while focused and BorderColour otherwise.
        Using b As New SolidBrush(ButtonColour), p As New Pen(If(Focused, SecondBorderColour, BorderColour))
            g.FillRectangle(b, buttons)
            g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            g.DrawLine(p, buttons.X, 0, buttons.X, Height)
            g.DrawLine(p, buttons.X, Height \ 2, Width, Height \ 2)
        End Using
        Dim colour = If(Enabled, FontColour, Color.Gray)
        ' The number is drawn left-aligned with a 4-pixel inset, in the space left of the button
        ' column.
        TextRenderer.DrawText(g, _value.ToString(), Font, New Rectangle(4, 0, buttons.X - 4, Height), colour, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        TextRenderer.DrawText(g, "+", Font, New Rectangle(buttons.X, 0, ButtonWidth, Height \ 2), colour, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        ' The lower half gets Height - Height \ 2, so an odd height is covered. For example,
        ' Height 25 gives 12 pixels up and 13 down.
        TextRenderer.DrawText(g, "-", Font, New Rectangle(buttons.X, Height \ 2, ButtonWidth, Height - Height \ 2), colour, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class

''' <summary>
''' A text box inside a bordered frame. Text, ReadOnly, Multiline, MaxLength, TextAlign,
''' UseSystemPasswordChar and ForeColor go to the box inside.
''' </summary>
Public Class LogInNormalTextBox
    Inherits Control

    Public Enum Styles
        Rounded
        NotRounded
    End Enum

    ''' <summary>
    ''' The inner TextBox has no border of its own; the frame around it is drawn by OnPaint.
    ''' </summary>
    Private ReadOnly box As New TextBox With {.BorderStyle = BorderStyle.None}
    Private _backgroundColour As Color = Color.FromArgb(42, 42, 42)

    Public Property BorderColour As Color
    Public Property Style As Styles = Styles.NotRounded

    Public Property BackgroundColour As Color
        Get
            Return _backgroundColour
        End Get
        Set(value As Color)
            _backgroundColour = value
            ' The inner box is kept in the frame's background colour, so the two look like one
            ' surface.
            box.BackColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' TextColour and ForeColor both read and write the inner box's ForeColor, so they always hold
    ''' the same value.
    ''' </summary>
    Public Property TextColour As Color
        Get
            Return box.ForeColor
        End Get
        Set(value As Color)
            box.ForeColor = value
        End Set
    End Property

    Public Overrides Property ForeColor As Color
        Get
            Return box.ForeColor
        End Get
        Set(value As Color)
            box.ForeColor = value
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return box.Text
        End Get
        Set(value As String)
            box.Text = value
        End Set
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return box.ReadOnly
        End Get
        Set(value As Boolean)
            box.ReadOnly = value
            ' The theme background is applied again after the read-only change, so the box keeps
            ' _backgroundColour.
            box.BackColor = _backgroundColour
        End Set
    End Property

    Public Property Multiline As Boolean
        Get
            Return box.Multiline
        End Get
        Set(value As Boolean)
            box.Multiline = value
            ' Single-line and multiline boxes are placed differently, so switching the mode needs
            ' a new layout.
            LayoutBox()
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return box.MaxLength
        End Get
        Set(value As Integer)
            box.MaxLength = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            box.TextAlign = value
        End Set
    End Property

    Public Property UseSystemPasswordChar As Boolean
        Get
            Return box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            box.UseSystemPasswordChar = value
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        box.BackColor = _backgroundColour
        ' The inner box is added as a child; it does the editing, and this control only draws the
        ' frame.
        Controls.Add(box)
    End Sub

    Private Sub LayoutBox()
        If box.Multiline Then
            ' A multiline box fills the frame minus a 4-pixel margin. Max(0, ...) keeps tiny sizes
            ' from going negative.
            box.SetBounds(4, 4, Math.Max(0, Width - 8), Math.Max(0, Height - 8))
        Else
            ' A single-line box keeps its own height, which follows its font, and is centred
            ' vertically. For example, Height 30 and a 20-pixel box give top 5.
            box.SetBounds(4, (Height - box.Height) \ 2, Math.Max(0, Width - 8), box.Height)
        End If
    End Sub

    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        ' The font is passed on first, because it changes the inner box's height, which the layout
        ' then centres.
        box.Font = Font
        LayoutBox()
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        LayoutBox()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(_backgroundColour)
        Using p As New Pen(BorderColour)
            e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

End Class

''' <summary>
''' A drop-down list whose items are drawn in the theme's colours, the highlighted one on
''' LineColour. StartIndex selects that item where the list already holds it.
''' </summary>
Public Class LogInComboBox
    Inherits ComboBox

    Public Property ArrowColour As Color
    Public Property BaseColour As Color
    Public Property BorderColour As Color
    Public Property FontColour As Color = Color.White
    Public Property LineColour As Color
    Public Property SqaureColour As Color
    Public Property SqaureHoverColour As Color

    Private _startIndex As Integer
    Public Property StartIndex As Integer
        Get
            Return _startIndex
        End Get
        Set(value As Integer)
            _startIndex = value
            ' StartIndex is always stored, but it selects an item only when the list already holds
            ' that index. Setting it before items are added selects nothing.
            If value >= 0 AndAlso value < Items.Count Then SelectedIndex = value
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        ' OwnerDrawFixed routes the drawing of each item, at a fixed height, through OnDrawItem.
        DrawMode = DrawMode.OwnerDrawFixed
        ' DropDownList allows no typing, so the value can only be chosen from Items.
        DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        ' The Selected flag marks the item under the highlight, which gets LineColour.
        Dim highlighted = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        Using b As New SolidBrush(If(highlighted, LineColour, BaseColour))
            e.Graphics.FillRectangle(b, e.Bounds)
        End Using
        ' e.Index is -1 when there is no item to draw; then only the background is filled.
        If e.Index >= 0 Then
            ' GetItemText applies DisplayMember and formatting, so bound objects show their
            ' display text.
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, FontColour, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End If
    End Sub

End Class
