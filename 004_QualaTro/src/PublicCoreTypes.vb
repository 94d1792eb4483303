''' <summary>
''' Store a position in 2d space
''' </summary>
<Serializable()> _
Public Structure point2D

    Public x As Double
    Public y As Double

    Public Sub New(ByVal x As Double, ByVal y As Double)
        Me.x = x
        Me.y = y
    End Sub

    ''' <summary>
    ''' Wrapped in square brackets, e.g. x 1.5 and y 2 gives "[1.5,2]"; the current culture decides
    ''' the decimal separator.
    ''' </summary>
    Public Overrides Function toString() As String
        Return "[" + x.ToString + "," + y.ToString + "]"
    End Function

    Public Shared Operator +(ByVal c As point2D, ByVal d As point2D) As point2D
        ' Each operator builds a new value from a default point2D and leaves both operands
        ' unchanged.
        Dim e As New point2D
        e.x = c.x + d.x
        e.y = c.y + d.y
        Return e
    End Operator

    Public Shared Operator -(ByVal c As point2D, ByVal d As point2D) As point2D
        Dim e As New point2D
        e.x = c.x - d.x
        e.y = c.y - d.y
        Return e
    End Operator

    ''' <summary>
    ''' The integer divisor is widened to Double, so (3, 5) / 2 gives (1.5, 2.5); a divisor of zero
    ''' yields infinities or NaN instead of throwing.
    ''' </summary>
    Public Shared Operator /(ByVal c As point2D, ByVal d As Integer) As point2D
        Dim e As New point2D
        e.x = c.x / d
        e.y = c.y / d
        Return e
    End Operator

    ''' <summary>
    ''' Straight-line distance in the plane, independent of argument order; (0, 0) to (3, 4) gives
    ''' 5.
    ''' </summary>
    Public Shared Function Distance(ByVal P0 As point2D, ByVal P1 As point2D) As Double

        Dim x As Double = P1.x - P0.x
        Dim y As Double = P1.y - P0.y
        Return Math.Sqrt(x * x + y * y)

    End Function

End Structure

''' <summary>
''' Small structure for storing a 3d point (used mainly for fan curves.)
''' </summary>
<Serializable()> _
Public Structure point3F

    Public x As Single
    Public y As Single
    Public z As Single

    Public Sub New(ByVal x As Single, ByVal y As Single, ByVal z As Single)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub

    Public Overrides Function toString() As String
        Return x.ToString + "," + y.ToString + "," + z.ToString
    End Function

    Public Shared Operator +(ByVal c As point3F, ByVal d As point3F) As point3F
        Dim e As New point3F
        e.x = c.x + d.x
        e.y = c.y + d.y
        e.z = c.z + d.z
        Return e
    End Operator

    Public Shared Operator -(ByVal c As point3F, ByVal d As point3F) As point3F
        Dim e As New point3F
        e.x = c.x - d.x
        e.y = c.y - d.y
        e.z = c.z - d.z
        Return e
    End Operator

    ''' <summary>
    ''' The division runs in Single, so (3, 6, 9) / 2 gives (1.5, 3, 4.5).
    ''' </summary>
    Public Shared Operator /(ByVal c As point3F, ByVal d As Integer) As point3F
        Dim e As New point3F
        e.x = c.x / d
        e.y = c.y / d
        e.z = c.z / d
        Return e
    End Operator

    ''' <summary>
    ''' Math.Sqrt works in Double and the result is narrowed back to Single; (0, 0, 0) to (1, 2, 2)
    ''' gives 3.
    ''' </summary>
    Public Shared Function Distance(ByVal P0 As point3F, ByVal P1 As point3F) As Single
        Dim x As Single = P1.x - P0.x
        Dim y As Single = P1.y - P0.y
        Dim z As Single = P1.z - P0.z

        Return Math.Sqrt(x * x + y * y + z * z)
    End Function


End Structure

''' <summary>
''' Store the index (airway number) and the location of the branch (from or too) 
''' </summary>
Public Structure TypeFuseIndex

    ''' <summary>
    ''' The distance from a node to a room.
    ''' </summary>
    Public distance As Double

    ''' <summary>
    ''' The airway number.
    ''' </summary>
    Public index As Integer

    ''' <summary>
    ''' Which of the nodes (from or too).
    ''' </summary>
    Public nodePosition As TypeFuseEnd

    ''' <summary>
    ''' Create a new TypeFuseIndex.
    ''' </summary>
    ''' <param name="dist">The distance between the room and the node.</param>
    ''' <param name="ind">The airway number.</param>
    ''' <param name="enter">Which end (from or too) the node is at.</param>
    Public Sub New(ByVal dist As Double, ByVal ind As Integer, ByVal enter As TypeFuseEnd)
        distance = dist
        index = ind
        nodePosition = enter
    End Sub

End Structure
