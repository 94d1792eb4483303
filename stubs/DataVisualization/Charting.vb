' Stand-in for System.Windows.Forms.DataVisualization.Charting (see DataVisualization.vbproj):
' the members the program's charts call, with the values the real enumerations give them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        FastPoint = 1
        Bubble = 2
        Line = 3
        Spline = 4
        StepLine = 5
        FastLine = 6
        Bar = 7
        StackedBar = 8
        StackedBar100 = 9
        Column = 10
        StackedColumn = 11
        StackedColumn100 = 12
        Area = 13
        SplineArea = 14
        StackedArea = 15
        StackedArea100 = 16
        Pie = 17
    End Enum

    Public Enum ChartColorPalette
        None = 0
        Bright = 1
        Grayscale = 2
        Excel = 3
        Light = 4
        Pastel = 5
        EarthTones = 6
        SemiTransparent = 7
        Berry = 8
        Chocolate = 9
        Fire = 10
        SeaGreen = 11
        BrightPastel = 12
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
        Dash = 1
        DashDot = 2
        DashDotDot = 3
        Dot = 4
        Solid = 5
    End Enum

    Public Enum ChartValueType
        Auto = 0
        [Double] = 1
        [Single] = 2
        Int32 = 3
        Int64 = 4
        UInt32 = 5
        UInt64 = 6
        [String] = 7
        Int16 = 8
        UInt16 = 9
        DateTime = 10
        [Date] = 11
        Time = 12
        DateTimeOffset = 13
    End Enum

    Public Enum MarkerStyle
        None = 0
        Square = 1
        Circle = 2
        Diamond = 3
        Triangle = 4
        Cross = 5
        Star4 = 6
        Star5 = 7
        Star6 = 8
        Star10 = 9
    End Enum

    Public Enum IntervalAutoMode
        FixedCount = 0
        VariableCount = 1
    End Enum

    Public Class LabelStyle
        Public Property Format As String = ""
    End Class

    Public Class BorderSkin
        Public Property BackSecondaryColor As Color = Color.Empty
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean = True
    End Class

    ''' <summary>
    ''' An axis of a chart area. Minimum and Maximum are NaN until set, which means automatic.
    ''' </summary>
    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsStartedFromZero As Boolean = True
        Public Property IsMarginVisible As Boolean = True
        Public Property Title As String = ""
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid With {.Enabled = False}
        Public ReadOnly Property MajorTickMark As New TickMark
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Legend
        Public Property Name As String = ""

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            Me.YValues = {yValue}
        End Sub
    End Class

    ''' <summary>
    ''' The points of a series. Points added by Y value alone take their position, counted from 1,
    ''' as X.
    ''' </summary>
    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function

        ''' <summary>
        ''' A date as X is kept as its OLE automation date, as the real chart keeps it.
        ''' </summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim x As Double = If(TypeOf xValue Is Date, CDate(xValue).ToOADate(), Convert.ToDouble(xValue))
            ' Only the first Y value is kept here, while the real AddXY gives the point every Y
            ' value passed.
            Return AddXY(x, Convert.ToDouble(yValue(0)))
        End Function

        ''' <summary>
        ''' Replaces the points with one per value of the first list; Nothing leaves no points.
        ''' </summary>
        Public Sub DataBindY(ParamArray yValue As IEnumerable())
            Clear()
            ' Only the first list is read here, while the real DataBindY binds each further list
            ' as another Y value of every point.
            If yValue Is Nothing OrElse yValue.Length = 0 OrElse yValue(0) Is Nothing Then Return
            For Each y As Object In yValue(0)
                AddXY(Count + 1, Convert.ToDouble(y))
            Next
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property XValueType As ChartValueType
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStyle As MarkerStyle
        Public ReadOnly Property Points As New DataPointCollection
        Private ReadOnly customProperties As New Dictionary(Of String, String)

        ''' <summary>
        ''' A custom property of the series, such as "PointWidth"; "" when not set.
        ''' </summary>
        Default Public Property Item(name As String) As String
            Get
                Dim value As String = Nothing
                Return If(customProperties.TryGetValue(name, value), value, "")
            End Get
            Set(value As String)
                customProperties(name) = value
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)

        Default Public Overloads ReadOnly Property Item(name As String) As ChartArea
            Get
                Return Me.First(Function(a) a.Name = name)
            End Get
        End Property

        Public Overloads Function Add(name As String) As ChartArea
            Dim area As New ChartArea(name)
            Add(area)
            Return area
        End Function
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)

        Public Overloads Function Add(name As String) As Legend
            Dim legend As New Legend(name)
            Add(legend)
            Return legend
        End Function
    End Class

    Public Class Title
        Public Property Text As String = ""

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)

        Public Overloads Function Add(text As String) As Title
            Dim title As New Title(text)
            Add(title)
            Return title
        End Function
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Public Overloads Function Add(name As String) As Series
            Dim series As New Series(name)
            Add(series)
            Return series
        End Function

        Public Overloads Function IndexOf(name As String) As Integer
            For i As Integer = 0 To Count - 1
                If Me(i).Name = name Then Return i
            Next
            Return -1
        End Function

        ''' <summary>
        ''' SuspendUpdates and ResumeUpdates have empty bodies here, so nothing is held back, while
        ''' the real chart defers redrawing until ResumeUpdates.
        ''' </summary>
        Public Sub SuspendUpdates()
        End Sub

        Public Sub ResumeUpdates()
        End Sub
    End Class

    ''' <summary>
    ''' A chart that draws each series as a line through its points, scaled to the control.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Titles As New TitleCollection
        Public Property Palette As ChartColorPalette = ChartColorPalette.BrightPastel
        Public Property BorderlineDashStyle As ChartDashStyle
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineWidth As Integer = 1
        Public ReadOnly Property BorderSkin As New BorderSkin

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub SaveImage(imageFileName As String, format As Imaging.ImageFormat)
            Using image As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
                image.Save(imageFileName, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Every series is drawn as a plain line whatever its ChartType, all on one shared
            ' scale fitted to the points, with no axes, grid, legend, title or markers, and Axis
            ' Minimum, Maximum and Interval are ignored. The real chart draws each chart type with
            ' its axes and legends.
            Dim points = Series.SelectMany(Function(s) s.Points).ToList()
            If points.Count = 0 OrElse Width < 2 OrElse Height < 2 Then Return
            Dim minX = points.Min(Function(p) p.XValue), maxX = points.Max(Function(p) p.XValue)
            Dim minY = points.Min(Function(p) p.YValues(0)), maxY = points.Max(Function(p) p.YValues(0))
            Dim spanX = If(maxX > minX, maxX - minX, 1), spanY = If(maxY > minY, maxY - minY, 1)
            ' A series with a single point draws nothing here.
            For Each s In Series.Where(Function(x) x.Points.Count > 1)
                Dim line = s.Points.Select(Function(p) New PointF(CSng((p.XValue - minX) / spanX * (Width - 1)),
                                                                    CSng((1 - (p.YValues(0) - minY) / spanY) * (Height - 1)))).ToArray()
                Using pen As New Pen(If(s.Color.IsEmpty, ForeColor, s.Color), s.BorderWidth)
                    e.Graphics.DrawLines(pen, line)
                End Using
            Next
        End Sub
    End Class

End Namespace
