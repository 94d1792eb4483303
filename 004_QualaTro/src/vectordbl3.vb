Imports SharpDX

''' <summary>
''' Vector of doubles.
''' </summary>
<Serializable>
Public Structure vectordbl3
    Public Property x As Double
    Public Property y As Double
    Public Property z As Double
    Public tag As Integer
    ''' <summary>
    ''' skewZ scales only the z difference: from (0,0,0) to (3,0,2) with skewZ 2 gives sqrt(9 + 16)
    ''' = 5.
    ''' </summary>
    Public Shared Function Distance(a As vectordbl3, b As vectordbl3, Optional ByVal skewZ As Single = 1) As Double
        Return Math.Sqrt((b.x - a.x) * (b.x - a.x) + (b.y - a.y) * (b.y - a.y) + (b.z - a.z) * (b.z - a.z) * skewZ * skewZ)
    End Function

    Sub New(x As Double, y As Double, z As Double)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub

    ''' <summary>
    ''' A vector with all three components the given value: New vectordbl3(0) is the origin.
    ''' </summary>
    Sub New(value As Double)
        Me.New(value, value, value)
    End Sub
    ''' <summary>
    ''' Turns the point about centre in the XY plane by angle in radians and keeps z. The offsets
    ''' pass through Single, so large coordinates lose precision. (1,0) turned about the origin by
    ''' pi/2 becomes (0,1).
    ''' </summary>
    Public Sub Rotate(ByVal angle As Single, ByVal centre As vectordbl3)
        Dim offset As vectordbl3 = Me - centre

        Dim n As New SharpDX.Vector2(CType(offset.x, Single) * Math.Cos(angle) - CType(offset.y, Single) * Math.Sin(angle), CType(offset.y, Single) * Math.Cos(angle) + CType(offset.x, Single) * Math.Sin(angle))
        Me.x = n.X + centre.x
        Me.y = n.Y + centre.y
        Me.z = offset.z + centre.z
    End Sub

    Function Length() As Double
        Return Math.Sqrt(x * x + y * y + z * z)

    End Function

    Public Shared Operator +(ByVal c As vectordbl3, d As vectordbl3) As vectordbl3
        Return New vectordbl3(c.x + d.x, c.y + d.y, c.z + d.z)
    End Operator

    Public Shared Operator +(ByVal c As vectordbl3, d As SharpDX.Vector3) As vectordbl3
        Return New vectordbl3(c.x + d.X, c.y + d.Y, c.z + d.Z)
    End Operator
    Public Shared Operator *(ByVal c As vectordbl3, d As Single) As vectordbl3
        Return New vectordbl3(c.x * d, c.y * d, c.z * d)
    End Operator
    Public Shared Operator -(ByVal c As vectordbl3, d As vectordbl3) As vectordbl3
        Return New vectordbl3(c.x - d.x, c.y - d.y, c.z - d.z)
    End Operator

    Public Shared Operator -(ByVal c As vectordbl3, d As SharpDX.Vector3) As vectordbl3
        Return New vectordbl3(c.x - d.X, c.y - d.Y, c.z - d.Z)
    End Operator

    ''' <summary>
    ''' Requires an exact match with no tolerance; tag is not compared.
    ''' </summary>
    Public Shared Operator =(c As vectordbl3, d As vectordbl3) As Boolean
        'checks if x, y and z are equal
        Return Distance(c, d) = 0
    End Operator
    Public Shared Operator <>(c As vectordbl3, d As vectordbl3) As Boolean
        'checks if x, y and z are equal
        Return Distance(c, d) <> 0
    End Operator
    ''' <summary>
    ''' Each Double is narrowed to Single, and tag is dropped.
    ''' </summary>
    Public Shared Narrowing Operator CType(ByVal c As vectordbl3) As SharpDX.Vector3
        Return New SharpDX.Vector3(c.x, c.y, c.z)
    End Operator
    ''' <summary>
    ''' Each Single is widened to Double and tag starts at 0. Declared Narrowing, like its reverse,
    ''' so mixed Vector3 and vectordbl3 arithmetic keeps choosing the operators it chose before.
    ''' </summary>
    Public Shared Narrowing Operator CType(ByVal c As SharpDX.Vector3) As vectordbl3
        Return New vectordbl3(c.X, c.Y, c.Z)
    End Operator
    Public Shared Operator /(ByVal c As vectordbl3, d As Double) As vectordbl3
        Return New vectordbl3(c.x / d, c.y / d, c.z / d)
    End Operator

    ''' <summary>
    ''' Orders by x, then y, then z.
    ''' </summary>
    Public Shared Operator >(c As vectordbl3, d As vectordbl3) As Boolean
        If c.x <> d.x Then Return c.x > d.x
        If c.y <> d.y Then Return c.y > d.y
        Return c.z > d.z
    End Operator
    Public Shared Operator <(c As vectordbl3, d As vectordbl3) As Boolean
        Return d > c
    End Operator

    ''' <summary>
    ''' The three coordinates with a point as decimal separator, joined by commas, as the String
    ''' conversion below reads them: "1.5,2,-3".
    ''' </summary>
    Public Function print() As String
        Return x.toDecPoint & "," & y.toDecPoint & "," & z.toDecPoint
    End Function

    Public Shared Widening Operator CType(ByVal value As String) As vectordbl3
        Dim parts As String() = value.Split(","c)
        Return New vectordbl3(parts(0).ToDouble, parts(1).ToDouble, parts(2).ToDouble)
    End Operator

    Public Overrides Function ToString() As String
        Return "[" & CType(Me.x, Single).ToString.Trim & "|" & CType(Me.y, Single).ToString.Trim & "|" & CType(Me.z, Single).ToString.Trim & "]"
    End Function

    Public Function toStringAll() As String
        Return "{" & CDbl(Me.x) & "|" & CDbl(Me.y) & "|" & CDbl(Me.z) & "}"
    End Function

    ''' <summary>
    ''' True when the two directions, either way round, are at most toleranceFactor degrees apart;
    ''' lengths do not count. (1,0,0) and (-3,0,0) pass, while (1,1,0) and (1,-1,0) do not.
    ''' </summary>
    Public Shared Function areVectorsParallel(ByVal a As vectordbl3, ByVal b As vectordbl3, Optional ByVal toleranceFactor As Integer = 1) As Boolean
        Dim cross As New vectordbl3(a.y * b.z - a.z * b.y, a.z * b.x - a.x * b.z, a.x * b.y - a.y * b.x)
        Return cross.Length <= a.Length * b.Length * Math.Sin(toleranceFactor * Math.PI / 180)
    End Function

End Structure
