Option Strict On

Imports SlimDX

''' <summary>
''' 3D vector with Decimal components. The + and - operators do not copy tag and return tag 0,
''' and = and &lt;&gt; ignore it.
''' </summary>
Public Structure vectordbl3
    ' x, y and z are stored as System.Decimal
    Private _x As Decimal
    Private _y As Decimal
    Private _z As Decimal
    Public tag As Integer

    ''' <summary>
    ''' Rotates in the XY plane about centre by angle in radians; z is unchanged. The old x is
    ''' kept because _x is overwritten before _y is computed. The sums run in Double and go back
    ''' through CDec, so precision is that of Double, and a result outside Decimal range raises
    ''' OverflowException. Example: (1, 0) about the origin by π/2 gives about (0, 1).
    ''' </summary>
    Public Sub Rotate(ByVal angle As Single, ByVal centre As vectordbl3)
        Dim oldX As Decimal
        oldX = _x
        _x = CDec(Math.Cos(angle) * (oldX - centre._x) - Math.Sin(angle) * (_y - centre._y) + centre._x)
        _y = CDec(Math.Sin(angle) * (oldX - centre._x) + Math.Cos(angle) * (_y - centre._y) + centre._y)
    End Sub

    ' Addition of Vectors
    Public Overloads Shared Operator +(ByVal c As vectordbl3, ByVal d As vectordbl3) As vectordbl3
        Dim returnVector As vectordbl3
        returnVector.x = c.x + d.x
        returnVector.y = c.y + d.y
        returnVector.z = c.z + d.z
        Return returnVector

    End Operator

    ' Addition of various forms combinations of Vectors
    Public Overloads Shared Operator +(ByVal c As vectordbl3, ByVal d As Vector3) As vectordbl3

        ' Single components go through CDec, so NaN or infinity raises OverflowException.
        Return c + New vectordbl3(CDec(d.X), CDec(d.Y), CDec(d.Z))

    End Operator


    ' Subraction of Vectors
    Public Overloads Shared Operator -(ByVal c As vectordbl3, ByVal d As vectordbl3) As vectordbl3
        Dim returnVector As vectordbl3

        returnVector.x = c.x - d.x
        returnVector.y = c.y - d.y
        returnVector.z = c.z - d.z
        Return returnVector

    End Operator

    ' Subraction of various forms combinations of Vectors
    Public Overloads Shared Operator -(ByVal c As vectordbl3, ByVal d As Vector3) As vectordbl3

        Return c - New vectordbl3(CDec(d.X), CDec(d.Y), CDec(d.Z))

    End Operator


    ' Logic to check for Equality between Vectors 
    Public Overloads Shared Operator =(ByVal c As vectordbl3, ByVal d As vectordbl3) As Boolean
        ' Are all components equal ?
        If c.x = d.x And c.y = d.y And c.z = d.z Then
            Return True
        Else
            Return False
        End If
    End Operator

    'Logic to check for Vectors that arent equal
    Public Overloads Shared Operator <>(ByVal c As vectordbl3, ByVal d As vectordbl3) As Boolean
        ' Is any component different ?
        If c.x <> d.x OrElse c.y <> d.y OrElse c.z <> d.z Then
            Return True
        Else
            Return False
        End If
    End Operator

    ''' <summary>
    ''' Declared Narrowing because Decimal to Single loses precision. Under Option Strict On,
    ''' callers must convert explicitly.
    ''' </summary>
    Public Overloads Shared Narrowing Operator CType(ByVal c As vectordbl3) As Vector3
        Return New Vector3(CSng(c.x), CSng(c.y), CSng(c.z))
    End Operator

    Public Property x() As Decimal
        Get
            Return _x
        End Get
        Set(ByVal value As Decimal)
            _x = value
        End Set
    End Property

    Public Property y() As Decimal
        Get
            Return _y
        End Get
        Set(ByVal value As Decimal)
            _y = value
        End Set
    End Property

    Public Property z() As Decimal
        Get
            Return _z
        End Get
        Set(ByVal value As Decimal)
            _z = value
        End Set
    End Property

    ' New instance of vector structure
    Public Sub New(ByVal x As Decimal, ByVal y As Decimal, ByVal z As Decimal)
        Me._x = x
        Me._y = y
        Me._z = z
    End Sub

    'Convert structure to String
    Public Overrides Function ToString() As String
        ' The invariant culture keeps '.' as the decimal mark, so the commas separate
        ' components in any locale. toStringAll below uses the current culture instead.
        Return _x.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & _
                _y.ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & _
                _z.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    'Convert structure to String, returning xy and z as strings.
    Public Function toStringAll() As String
        Return "X: " & _x.ToString & " Y:" & _y.ToString & " Z:" & _z.ToString
    End Function
End Structure
