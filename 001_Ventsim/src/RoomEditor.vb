''' <summary>
''' What dlgCreateRoom needs around it: the layers a room can sit on, the simulation it is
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
