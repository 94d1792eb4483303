Imports SharpDX

''' <summary>
''' Points, lines and triangles for clsMaths: crossings, closest points and vector conversions.
''' A pointInfoType gives the point found (location) and its distance.
''' </summary>
Public Module MathsGeometry

    ''' <summary>
    ''' The point of line a (through a1 and a2) closest to line b (through b1 and b2), and the
    ''' distance between the two lines there. Parallel lines give a1 and its distance to line b.
    ''' </summary>
    Public Function GetCrossingPoint(ByVal a1 As Vector3, ByVal a2 As Vector3, ByVal b1 As Vector3, ByVal b2 As Vector3) As pointInfoType
        Dim u As Vector3 = a2 - a1
        Dim v As Vector3 = b2 - b1
        Dim w As Vector3 = a1 - b1
        Dim a As Double = Vector3.Dot(u, u), b As Double = Vector3.Dot(u, v), c As Double = Vector3.Dot(v, v)
        Dim d As Double = Vector3.Dot(u, w), e As Double = Vector3.Dot(v, w)
        Dim denominator As Double = a * c - b * b
        Dim ret As New pointInfoType
        If denominator = 0 Then
            ret.location = a1
            ret.distance = GetLineClosestPointToPoint(b1, v, a1).distance
            Return ret
        End If
        Dim s As Double = (b * e - c * d) / denominator
        Dim t As Double = (a * e - b * d) / denominator
        ret.location = a1 + u * CSng(s)
        ret.distance = Vector3.Distance(ret.location, b1 + v * CSng(t))
        Return ret
    End Function

    ''' <summary>
    ''' The point of the line from origin along direction closest to point, and its distance from
    ''' point. A zero direction gives the origin.
    ''' </summary>
    Public Function GetLineClosestPointToPoint(ByVal origin As Vector3, ByVal direction As Vector3, ByVal point As Vector3) As pointInfoType
        Dim ret As New pointInfoType
        Dim lengthSquared As Single = direction.LengthSquared()
        Dim t As Single = If(lengthSquared = 0, 0, Vector3.Dot(point - origin, direction) / lengthSquared)
        ret.location = origin + direction * t
        ret.distance = Vector3.Distance(point, ret.location)
        Return ret
    End Function

    ''' <summary>
    ''' Where the ray from rayStart through rayEnd meets the triangle v0 v1 v2 (Moller-Trumbore),
    ''' and its distance from rayStart. A miss, or a hit behind rayStart, gives an empty result.
    ''' </summary>
    Public Function GetRayTriangleIntersect(ByVal rayStart As Vector3, ByVal rayEnd As Vector3, ByVal v0 As Vector3, ByVal v1 As Vector3, ByVal v2 As Vector3) As pointInfoType
        Dim ret As New pointInfoType
        Dim dir As Vector3 = rayEnd - rayStart
        Dim edge1 As Vector3 = v1 - v0
        Dim edge2 As Vector3 = v2 - v0
        Dim h As Vector3 = Vector3.Cross(dir, edge2)
        Dim a As Single = Vector3.Dot(edge1, h)
        If Math.Abs(a) < 0.0000001F Then Return ret
        Dim f As Single = 1 / a
        Dim s As Vector3 = rayStart - v0
        Dim u As Single = f * Vector3.Dot(s, h)
        If u < 0 OrElse u > 1 Then Return ret
        Dim q As Vector3 = Vector3.Cross(s, edge1)
        Dim v As Single = f * Vector3.Dot(dir, q)
        If v < 0 OrElse u + v > 1 Then Return ret
        Dim t As Single = f * Vector3.Dot(edge2, q)
        If t < 0 Then Return ret
        ret.location = rayStart + dir * t
        ret.distance = Vector3.Distance(rayStart, ret.location)
        Return ret
    End Function

    Public Function ToV3(ByVal v As vectordbl3) As Vector3
        Return CType(v, Vector3)
    End Function

    Public Function CToV3_con(ByVal x As Double, ByVal y As Double, Optional ByVal z As Double = 0) As Vector3
        Return New Vector3(CSng(x), CSng(y), CSng(z))
    End Function

End Module
