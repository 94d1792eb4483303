Imports Xunit

Namespace Core
    ''' <summary>point3D arithmetic: sum, difference, midpoint and distance.</summary>
    Public Class Point3DTests
        <Fact>
        Public Sub MidpointAndDistance()
            Dim a As New point3D(1, 2, 3)
            Dim b As New point3D(4, 6, 3)
            ' (1, 2, 3) + (4, 6, 3) = (5, 8, 6), which halves to (2.5, 4, 3).
            Dim mid = (a + b) / 2
            Assert.Equal({2.5F, 4.0F, 3.0F}, {mid.x, mid.y, mid.z})
            Dim d = b - a
            Assert.Equal({3.0F, 4.0F, 0.0F}, {d.x, d.y, d.z})
            ' The difference (3, 4, 0) forms a 3-4-5 triangle, so the distance is 5.
            Assert.Equal(5.0F, point3D.Distance(a, b))
        End Sub
    End Class
End Namespace
