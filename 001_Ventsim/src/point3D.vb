''' <summary>
''' Single-precision 3D point with component-wise addition and subtraction, division of each
''' component by an Integer (so (a + b) / 2 gives a midpoint) and a shared Euclidean Distance:
''' (0,0,0) to (3,4,0) gives 5. Division by zero follows Single rules and yields Infinity or NaN
''' rather than an exception. ToString joins the components with commas in the current culture.
''' </summary>
Public Structure point3D
    Public x, y, z As Single

    Public Sub New(ByVal x As Single, ByVal y As Single, ByVal z As Single)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub
    Public Overrides Function ToString() As String
        Return Me.x.ToString & "," & Me.y.ToString & "," & Me.z.ToString
    End Function

    Public Shared Operator +(ByVal c As point3D, ByVal d As point3D) As point3D
        Dim returnVector As point3D
        returnVector.x = c.x + d.x
        returnVector.y = c.y + d.y
        returnVector.z = c.z + d.z
        Return returnVector

    End Operator

    Public Shared Operator -(ByVal c As point3D, ByVal d As point3D) As point3D
        Dim returnVector As point3D
        returnVector.x = c.x - d.x
        returnVector.y = c.y - d.y
        returnVector.z = c.z - d.z
        Return returnVector

    End Operator

    Public Shared Operator /(ByVal c As point3D, ByVal d As Integer) As point3D
        Dim returnVector As point3D
        returnVector.x = c.x / d
        returnVector.y = c.y / d
        returnVector.z = c.z / d
        Return returnVector

    End Operator

    Public Shared Function Distance(ByVal P0 As point3D, ByVal P1 As point3D) As Single
        Dim difX As Single = P0.x - P1.x
        Dim difY As Single = P0.y - P1.y
        Dim difZ As Single = P0.z - P1.z
        Return Math.Abs(CSng(Math.Sqrt(difX * difX + difY * difY + difZ * difZ)))
    End Function

End Structure
