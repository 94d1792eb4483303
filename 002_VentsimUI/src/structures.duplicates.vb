''' <summary>
''' Value types for a point in the plane (Double) and a point in space (Single), each with
''' componentwise addition and subtraction, division by an integer, and a shared straight-line
''' distance; ToString shows every coordinate to two decimals.
''' </summary>
<Serializable()>
Public Structure point2D
    Public x As Double
    Public y As Double

    Public Sub New(ByVal x As Double,
                   ByVal y As Double)

        Me.x = x
        Me.y = y
    End Sub

    Public Overrides Function ToString() As String
        ' x 1.234 and y 5 print as "x: 1.23    y: 5.00".
        Return String.Format("x: {0:F2}    y: {1:F2}", x, y)
    End Function

    Public Shared Operator +(ByVal c As point2D, ByVal d As point2D) As point2D
        Return New point2D(c.x + d.x, c.y + d.y)
    End Operator

    Public Shared Operator -(ByVal c As point2D, ByVal d As point2D) As point2D
        Return New point2D(c.x - d.x, c.y - d.y)
    End Operator

    ''' <summary>
    ''' Floating-point division, so d = 0 yields infinities or NaN rather than an exception;
    ''' dividing a sum of points by their count gives their average.
    ''' </summary>
    Public Shared Operator /(ByVal c As point2D, d As Integer) As point2D
        Return New point2D(c.x / d, c.y / d)
    End Operator

    Public Overloads Shared Function Distance(P0 As point2D, P1 As point2D) As Double
        ' (0,0) to (3,4) gives √(9 + 16) = 5.
        Return Math.Sqrt((P1.x - P0.x) ^ 2 + (P1.y - P0.y) ^ 2)

    End Function

End Structure

<Serializable()>
Public Structure point3F
    Public x As Single
    Public y As Single
    Public z As Single

    Public Sub New(ByVal x As Single,
                   ByVal y As Single,
                   ByVal z As Single)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub

    Public Overrides Function ToString() As String
        Return String.Format("x: {0:F2}    y: {1:F2}    z: {2:F2}", x, y, z)
    End Function

    Public Shared Operator +(ByVal c As point3F, ByVal d As point3F) As point3F
        Return New point3F(c.x + d.x, c.y + d.y, c.z + d.z)
    End Operator

    Public Shared Operator -(ByVal c As point3F, ByVal d As point3F) As point3F
        Return New point3F(c.x - d.x, c.y - d.y, c.z - d.z)
    End Operator

    Public Shared Operator /(ByVal c As point3F, d As Integer) As point3F
        Return New point3F(c.x / d, c.y / d, c.z / d)
    End Operator

    Public Overloads Shared Function Distance(P0 As point3F, P1 As point3F) As Single
        ' ^ and Math.Sqrt work in Double, so the distance is narrowed to Single only on return.
        Return Math.Sqrt((P1.x - P0.x) ^ 2 + (P1.y - P0.y) ^ 2 + (P1.z - P0.z) ^ 2)

    End Function

End Structure
