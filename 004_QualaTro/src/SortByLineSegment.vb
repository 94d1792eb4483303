''' <summary>
''' Orders segments by p0.Z, then p1.Z, p0.X, p0.Y, p1.X, p1.Y, returning the sign of the first
''' differing coordinate, so p0.Z 1 against 2 gives -1; only segments equal in all six compare as 0.
''' </summary>
Public Class SortByLineSegment
    Implements IComparer(Of linesegment3d_Sorted)

    Public Function Compare(ByVal x As linesegment3d_Sorted, ByVal y As linesegment3d_Sorted) As Integer Implements System.Collections.Generic.IComparer(Of linesegment3d_Sorted).Compare
        If x.p0.Z <> y.p0.Z Then
            Return Math.Sign(x.p0.Z - y.p0.Z)
        ElseIf x.p1.Z <> y.p1.Z Then
            Return Math.Sign(x.p1.Z - y.p1.Z)
        ElseIf x.p0.X <> y.p0.X Then
            Return Math.Sign(x.p0.X - y.p0.X)
        ElseIf x.p0.Y <> y.p0.Y Then
            Return Math.Sign(x.p0.Y - y.p0.Y)
        ElseIf x.p1.X <> y.p1.X Then
            Return Math.Sign(x.p1.X - y.p1.X)
        ElseIf x.p1.Y <> y.p1.Y Then
            Return Math.Sign(x.p1.Y - y.p1.Y)
        End If
        Return 0
    End Function
End Class
