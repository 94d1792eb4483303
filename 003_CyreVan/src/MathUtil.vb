' Shared geometry helpers over SharpDX vectors; the private constructor prevents instances. Point
' rotation comes in two forms: one takes an axis through two points and an angle, the other takes
' a nine-Double tuple. MatrixForPointRotateAroundArbitraryAxis returns that same tuple shape, so
' one matrix can be built once and reused for many points.
Imports System.Math
Imports SharpDX

Public NotInheritable Class MathUtil

    Private Sub New()
    End Sub

    Public Shared Function CalculateNormal(_a As Vector3, _b As Vector3, _c As Vector3) As Vector3
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes triangle corners V0 to V2 and two points P0 and P1, and returns a point paired with a
    ''' Single.
    ''' </summary>
    Public Shared Function RayTriangleIntersection(V0 As Vector3, V1 As Vector3, V2 As Vector3, P0 As Vector3, P1 As Vector3) As Tuple(Of Vector3, Single)
        Return Nothing
    End Function

    Public Shared Function VectorToCartesian(Vect As Vector3) As Vector2
        Return Nothing
    End Function

    Public Shared Function PointRotateAroundArbitraryAxis(p0 As Vector3, p1 As Vector3, pointToRotate As Vector3, angle As Single) As Vector3
        Return Nothing
    End Function

    ''' <summary>
    ''' The tuple parameter has exactly the shape MatrixForPointRotateAroundArbitraryAxis returns,
    ''' so that result can be passed here directly.
    ''' </summary>
    Public Shared Function PointRotateAroundArbitraryAxis(p0 As Vector3, rMatrix As (Double, Double, Double, Double, Double, Double, Double, Double, Double), pointToRotate As Vector3) As Vector3
        Return Nothing
    End Function

    Public Shared Function MatrixForPointRotateAroundArbitraryAxis(p0 As Vector3, p1 As Vector3, angle As Single) As (Double, Double, Double, Double, Double, Double, Double, Double, Double)
        Return Nothing
    End Function

End Class
