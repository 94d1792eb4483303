''' <summary>
''' What dlgCreateRoom needs around it (J44): the layers a room can sit on, the simulation it is
''' merged into, and the drawing of the outline in the room box.
''' </summary>
Public Module RoomOutlineDrawing

    ''' <summary>Space left around the outline inside the box, in pixels.</summary>
    Private Const MARGIN As Integer = 20

    ''' <summary>
    ''' Finds the extent of the points and the drawing size of the box; the key takes a fifth of
    ''' the width and a twentieth of the height.
    ''' </summary>
    Public Sub GetRelativePoints(ByVal box As Control, ByVal points As List(Of PointF),
                                 ByRef xRelMin As Single, ByRef xRelMax As Single, ByRef yRelMin As Single, ByRef yRelMax As Single,
                                 ByRef width As Integer, ByRef height As Integer, ByRef keyWidth As Integer, ByRef keyHeight As Integer)
        xRelMin = 0 : xRelMax = 0 : yRelMin = 0 : yRelMax = 0
        If points IsNot Nothing AndAlso points.Count > 0 Then
            xRelMin = points.Min(Function(p) p.X)
            xRelMax = points.Max(Function(p) p.X)
            yRelMin = points.Min(Function(p) p.Y)
            yRelMax = points.Max(Function(p) p.Y)
        End If
        width = Math.Max(1, box.ClientSize.Width - 2 * MARGIN)
        height = Math.Max(1, box.ClientSize.Height - 2 * MARGIN)
        keyWidth = width \ 5
        keyHeight = height \ 20
    End Sub

    ''' <summary>
    ''' Places a point of the extent in the box: both axes share one scale so the outline keeps
    ''' its shape, and Y grows upwards.
    ''' </summary>
    Public Sub ConvertRelativeXYToPixel(ByVal xRelMin As Single, ByVal xRelMax As Single, ByVal yRelMin As Single, ByVal yRelMax As Single,
                                        ByVal width As Integer, ByVal height As Integer, ByVal x As Single, ByVal y As Single, ByRef pixel As Point)
        Dim scale As Single = PixelScale(xRelMin, xRelMax, yRelMin, yRelMax, width, height)
        pixel = New Point(MARGIN + CInt((x - xRelMin) * scale), MARGIN + height - CInt((y - yRelMin) * scale))
    End Sub

    ''' <summary>Draws the scale key: a bar of a tenth of the larger extent, with its length.</summary>
    Public Sub DrawKey(ByVal g As Graphics, ByVal xRelMin As Single, ByVal xRelMax As Single, ByVal yRelMin As Single, ByVal yRelMax As Single,
                       ByVal width As Integer, ByVal height As Integer, ByVal left As Integer, ByVal top As Integer)
        Dim scale As Single = PixelScale(xRelMin, xRelMax, yRelMin, yRelMax, width, height)
        Dim length As Single = Math.Max(xRelMax - xRelMin, yRelMax - yRelMin) / 10
        If length <= 0 Then length = 1
        Dim x0 As Integer = left + MARGIN
        Dim y0 As Integer = top + MARGIN + height + MARGIN \ 2
        g.DrawLine(Pens.Black, x0, y0, x0 + CInt(length * scale), y0)
        g.DrawString(length.ToString("0.##"), SystemFonts.DefaultFont, Brushes.Black, x0 + CInt(length * scale) + 4, y0 - 6)
    End Sub

    Private Function PixelScale(ByVal xRelMin As Single, ByVal xRelMax As Single, ByVal yRelMin As Single, ByVal yRelMax As Single,
                                ByVal width As Integer, ByVal height As Integer) As Single
        Dim spanX As Single = xRelMax - xRelMin
        Dim spanY As Single = yRelMax - yRelMin
        If spanX <= 0 AndAlso spanY <= 0 Then Return 1
        Return Math.Min(If(spanX > 0, width / spanX, Single.MaxValue), If(spanY > 0, height / spanY, Single.MaxValue))
    End Function

End Module

''' <summary>A layer a room can sit on, by its depth range.</summary>
Public Class RoomLayer
    Public DepthLower As Single
    Public DepthUpper As Single
    Public LayerE2i As UShort
End Class

''' <summary>A layer entry of the room dialog's layer lists, shown by its depth range.</summary>
Public Class DetailComboItem
    Public ReadOnly Lower As String
    Public ReadOnly Upper As String
    Public ReadOnly Value As UShort

    Public Sub New(ByVal lower As String, ByVal upper As String, ByVal value As UShort)
        Me.Lower = lower
        Me.Upper = upper
        Me.Value = value
    End Sub

    Public Overrides Function ToString() As String
        Return Lower & " - " & Upper
    End Function
End Class

''' <summary>The main panel's model: its layers, by key.</summary>
Public Module PanelMain_Instance
    Public ReadOnly LayersList As New SortedDictionary(Of Integer, RoomLayer)
End Module

''' <summary>The simulation panel: the running simulation and the layer numbers in list order.</summary>
Public Module PanelEastin_Simulation

    Public MySimulation As New VentilationSimulation

    ''' <summary>The layer numbers in the order the room dialog lists the layers.</summary>
    Public ReadOnly Property LayerE2iArray As UShort()
        Get
            Return PanelMain_Instance.LayersList.Values.Select(Function(l) l.LayerE2i).ToArray()
        End Get
    End Property

End Module

''' <summary>The lock that every reader of the running simulation takes.</summary>
Public NotInheritable Class Simulation
    Public Shared ReadOnly cSyncLockObject As New Object
    Private Sub New()
    End Sub
End Class

''' <summary>
''' The simulation that a new room is merged into (the simulation engine is not part of this
''' program's build): an outline can be merged when it has at least three points and does not
''' cross itself.
''' </summary>
Public Class VentilationSimulation
    Public Function CanMergeExternal(ByVal points As PointF(), ByVal height As Single, ByVal primaryLayer As UShort, ByVal secondaryLayer As UShort,
                                     ByVal offsetX As Single, ByVal offsetY As Single, ByVal offsetZ As Single) As Boolean
        Return points.Length >= 3 AndAlso Global.End.Sim.NET.SimulationObjects.Room.IsSimplePolygon(points)
    End Function
End Class

Namespace Global.End.Sim.NET.SimulationObjects

    Public NotInheritable Class Room

        Private Sub New()
        End Sub

        ''' <summary>
        ''' True when the closed outline has at least three points and no two of its sides cross
        ''' or touch, other than neighbours at their shared corner.
        ''' </summary>
        Public Shared Function IsSimplePolygon(ByVal points As IList(Of PointF)) As Boolean
            If points Is Nothing OrElse points.Count < 3 Then Return False
            Dim n As Integer = points.Count
            For i As Integer = 0 To n - 1
                For j As Integer = i + 1 To n - 1
                    Dim neighbours As Boolean = (j = i + 1) OrElse (i = 0 AndAlso j = n - 1)
                    If neighbours Then Continue For
                    If SegmentsTouch(points(i), points((i + 1) Mod n), points(j), points((j + 1) Mod n)) Then Return False
                Next
            Next
            Return True
        End Function

        Private Shared Function SegmentsTouch(a As PointF, b As PointF, c As PointF, d As PointF) As Boolean
            Dim d1 = Cross(c, d, a), d2 = Cross(c, d, b), d3 = Cross(a, b, c), d4 = Cross(a, b, d)
            If ((d1 > 0 AndAlso d2 < 0) OrElse (d1 < 0 AndAlso d2 > 0)) AndAlso ((d3 > 0 AndAlso d4 < 0) OrElse (d3 < 0 AndAlso d4 > 0)) Then Return True
            Return (d1 = 0 AndAlso OnSegment(c, d, a)) OrElse (d2 = 0 AndAlso OnSegment(c, d, b)) OrElse
                   (d3 = 0 AndAlso OnSegment(a, b, c)) OrElse (d4 = 0 AndAlso OnSegment(a, b, d))
        End Function

        Private Shared Function Cross(o As PointF, p As PointF, q As PointF) As Double
            Return CDbl(p.X - o.X) * (q.Y - o.Y) - CDbl(p.Y - o.Y) * (q.X - o.X)
        End Function

        Private Shared Function OnSegment(p As PointF, q As PointF, r As PointF) As Boolean
            Return Math.Min(p.X, q.X) <= r.X AndAlso r.X <= Math.Max(p.X, q.X) AndAlso
                   Math.Min(p.Y, q.Y) <= r.Y AndAlso r.Y <= Math.Max(p.Y, q.Y)
        End Function

    End Class

End Namespace
