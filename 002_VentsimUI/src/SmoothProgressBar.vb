''' <summary>
''' A flat progress bar drawn in one colour (BarColor) over the control's BackColor, with the
''' percentage written over it when PercentageView is set. Written for dlgDynamicSim;
''' 002's DlgDataManager and Convert3DProgress name the same control.
''' </summary>
Public Class SmoothProgressBar
    Inherits Control

    Private _minimum As Integer = 0
    Private _maximum As Integer = 100
    Private _value As Integer = 0

    Public Sub New()
        ' The control draws itself in OnPaint, double-buffered and without a separate background
        ' erase, and it repaints fully on resize so the bar's width follows the control's width.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property BarColor As Color = Color.Blue

    Public Property PercentageView As Boolean

    Public Property [Step] As Integer = 10

    Public Property Minimum As Integer
        Get
            Return _minimum
        End Get
        Set(value As Integer)
            _minimum = value
            ' Raising Minimum above Maximum pulls Maximum up with it, and reassigning Value clamps
            ' it again; for example, setting Minimum to 50 while the value is 20 makes the value
            ' 50.
            If _maximum < _minimum Then _maximum = _minimum
            Me.Value = _value
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return _maximum
        End Get
        Set(value As Integer)
            _maximum = value
            If _minimum > _maximum Then _minimum = _maximum
            Me.Value = _value
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return _value
        End Get
        Set(value As Integer)
            _value = Math.Max(_minimum, Math.Min(_maximum, value))
            Invalidate()
        End Set
    End Property

    Public Sub PerformStep()
        ' Stepping goes through the Value setter, so a step past Maximum stops at Maximum.
        Value = _value + [Step]
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim range As Integer = _maximum - _minimum
        ' A zero range draws an empty bar instead of dividing by zero; for example, a range of 0
        ' to 200 with a value of 50 gives 0.25, which fills 100 of 400 pixels.
        Dim fraction As Single = If(range = 0, 0.0F, CSng(_value - _minimum) / range)
        Using brush As New SolidBrush(BarColor)
            e.Graphics.FillRectangle(brush, 0, 0, CInt(ClientSize.Width * fraction), ClientSize.Height)
        End Using
        If PercentageView Then
            TextRenderer.DrawText(e.Graphics, CInt(fraction * 100) & "%", Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
    End Sub

End Class
