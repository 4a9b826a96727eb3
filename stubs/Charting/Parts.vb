' Stand-in for the framework's chart control, which Mono does not implement: only the members this
' program uses, drawn plainly. This file holds the parts a chart is built from: areas, axes,
' legends, series, points, their collections and the enums the form's designer code names.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartImageAlignmentStyle
        TopLeft
        BottomLeft
    End Enum

    Public Enum ChartColorPalette
        None
        SemiTransparent
    End Enum

    Public Enum LabelAutoFitStyles
        None
    End Enum

    ' NotSet draws no line at all.
    Public Enum ChartDashStyle
        NotSet
        Dash
        Dot
        Solid
    End Enum

    Public Enum Docking
        Right
        Left
    End Enum

    ' Every series is drawn as a line, whatever its type.
    Public Enum SeriesChartType
        Line
        FastLine
    End Enum

    Public Enum ChartValueType
        Auto
        [String]
    End Enum

    ''' <summary>Anything kept in a chart collection and looked up by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>A list of named parts, indexed by position or by name.</summary>
    Public Class ChartNamedCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Friend Owner As Chart

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim element = Find(name)
                If element Is Nothing Then Throw New ArgumentException("No chart element is named '" & name & "'.", NameOf(name))
                Return element
            End Get
        End Property

        ' Finds an element by name, or Nothing.
        Friend Function Find(name As String) As T
            For Each element As T In Me
                If element.Name = name Then Return element
            Next
            Return Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Dim s = TryCast(CObj(item), Series)
            If s IsNot Nothing Then s.Owner = Owner
            Owner?.Redraw()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedCollection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits ChartNamedCollection(Of Legend)
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedCollection(Of Series)
    End Class

    ''' <summary>One plotting rectangle with its two axes.</summary>
    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property CursorX As New Cursor()
        Public Property BackColor As Color = Color.Empty
        ' Kept only so the designer code can set them; not drawn.
        Public Property BackImageTransparentColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Black
        Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
    End Class

    Public Class Axis
        ' Double.NaN means "not set": the range then follows the data.
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public ReadOnly Property MajorGrid As New Grid()
        ' Kept only so the designer code can set them; not drawn.
        Public ReadOnly Property MinorGrid As New Grid() With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark()
        Public ReadOnly Property MinorTickMark As New TickMark() With {.Enabled = False}
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IsStartedFromZero As Boolean = True
        Public Property LabelAutoFitStyle As LabelAutoFitStyles = LabelAutoFitStyles.None
        Public Property TitleForeColor As Color = Color.Black
        Public Property TitleFont As Font = Chart.DefaultChartFont
    End Class

    Public Class LabelStyle
        Public Property Font As Font = Chart.DefaultChartFont
        Public Property ForeColor As Color = Color.Black
        Public Property IsEndLabelVisible As Boolean = True
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    ' Kept only so the program can switch selection on; selecting is not offered.
    Public Class Cursor
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    ''' <summary>A box listing series names beside a colour swatch.</summary>
    Public Class Legend
        Inherits ChartNamedElement

        Public Property Docking As Docking = Docking.Right
        ' Name of the area the legend sits beside; empty means beside the whole chart.
        Public Property DockedToChartArea As String = ""
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Black
        Public Property Font As Font = Chart.DefaultChartFont
        ' Kept only so the designer code can set them; not drawn.
        Public Property IsTextAutoFit As Boolean = True
        Public Property TitleBackColor As Color = Color.Empty
        Public Property TitleForeColor As Color = Color.Black
    End Class

    ''' <summary>A named line of points drawn in one chart area.</summary>
    Public Class Series
        Inherits ChartNamedElement

        Friend Owner As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        ' Color.Empty takes a colour from a small palette by the series' position.
        Public Property Color As Color = Color.Empty
        ' Kept only so the designer code can set them; not drawn.
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public Property Font As Font = Chart.DefaultChartFont
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property LabelBackColor As Color = Color.Empty
        Public Property LabelBorderColor As Color = Color.Empty
        Public Property LabelForeColor As Color = Color.Black
        Public Property MarkerColor As Color = Color.Empty
        Public Property MarkerBorderColor As Color = Color.Empty
        Public Property MarkerImageTransparentColor As Color = Color.Empty
    End Class

    ''' <summary>One point: the X value as given (for this program a time string) and its Y values.</summary>
    Public Class DataPoint
        Public Sub New(xValue As Object, yValues As Double())
            Me.XValue = xValue
            Me.YValues = yValues
        End Sub

        Public Property XValue As Object
        Public Property YValues As Double()
    End Class

    ''' <summary>A series' points. Adding is safe from any thread.</summary>
    Public Class DataPointCollection
        Implements IEnumerable(Of DataPoint)

        Private ReadOnly _series As Series
        Private ReadOnly _points As New List(Of DataPoint)()

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>
        ''' Adds a point and returns its index. Y values that are text are read with the
        ''' invariant culture; text that is not a number, such as "nan", becomes Double.NaN.
        ''' </summary>
        Public Function AddXY(xValue As Object, ParamArray yValues As Object()) As Integer
            If yValues Is Nothing OrElse yValues.Length = 0 Then yValues = {Nothing}
            Dim ys(yValues.Length - 1) As Double
            For i = 0 To yValues.Length - 1
                ys(i) = ToDouble(yValues(i))
            Next
            Dim index As Integer
            SyncLock _points
                _points.Add(New DataPoint(xValue, ys))
                index = _points.Count - 1
            End SyncLock
            _series.Owner?.Redraw()
            Return index
        End Function

        Public ReadOnly Property Count As Integer
            Get
                SyncLock _points
                    Return _points.Count
                End SyncLock
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DataPoint
            Get
                SyncLock _points
                    Return _points(index)
                End SyncLock
            End Get
        End Property

        ' A copy taken under the lock, for drawing and exporting.
        Friend Function Snapshot() As DataPoint()
            SyncLock _points
                Return _points.ToArray()
            End SyncLock
        End Function

        Public Function GetEnumerator() As IEnumerator(Of DataPoint) Implements IEnumerable(Of DataPoint).GetEnumerator
            Return DirectCast(Snapshot(), IEnumerable(Of DataPoint)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Private Shared Function ToDouble(value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Double.NaN
            If TypeOf value Is String Then
                Dim parsed As Double
                If Double.TryParse(DirectCast(value, String).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, parsed) Then Return parsed
                Return Double.NaN
            End If
            Try
                Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return Double.NaN
            End Try
        End Function
    End Class

End Namespace
