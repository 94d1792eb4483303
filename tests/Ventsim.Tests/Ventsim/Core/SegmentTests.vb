Imports QualaTro
Imports SharpDX
Imports VentsimUI
Imports Xunit

Namespace Core
    ''' <summary>clsMaths segment intersections and distances, preset merges, rotation of double points.</summary>
    Public Class SegmentTests
        Private ReadOnly m As New clsMaths

        <Fact>
        Public Sub CrossingSegmentsMeetWhereTheyCross()
            Dim a As New lineSegment2d(New System.Drawing.PointF(0, 0), New System.Drawing.PointF(2, 2))
            Dim b As New lineSegment2d(New System.Drawing.PointF(0, 2), New System.Drawing.PointF(2, 0))
            ' The diagonals of the square from (0, 0) to (2, 2) cross at (1, 1).
            Assert.Equal(New Vector3(1, 1, 0), m.is2SegmentIntersection(a, b))
            ' A segment set against itself has no single crossing and gives the zero vector.
            Assert.Equal(New Vector3(0), m.is2SegmentIntersection(a, a))
            Dim c As New linesegment3d(New Vector3(0, 0, 0), New Vector3(2, 2, 0))
            Dim d As New linesegment3d(New Vector3(0, 2, 0), New Vector3(2, 0, 0))
            Assert.Equal(New Vector3(1, 1, 0), m.Intersection3Dline(c, d))
            ' The 3D form behaves the same way, giving the zero vector for coincident lines.
            Assert.Equal(New Vector3(0), m.Intersection3Dline(c, c))
        End Sub

        <Fact>
        Public Sub SegmentToSegmentHitsOnlyWithinTheSecondSegment()
            Dim s1 As New linesegment3d(New Vector3(0, 0, 0), New Vector3(2, 0, 0))
            Dim hit = m.distanceSegmentToSegment(s1, New linesegment3d(New Vector3(1, -1, 5), New Vector3(1, 1, 5)))
            ' The location (1, 0, 5) lies on the second segment, straight over x = 1 of the first.
            Assert.Equal(New Vector3(1, 0, 5), hit.location)
            Assert.Equal(1.0F, hit.distance)
            Dim parallel = m.distanceSegmentToSegment(s1, New linesegment3d(New Vector3(0, 1, 0), New Vector3(2, 1, 0)))
            Dim short1 = m.distanceSegmentToSegment(s1, New linesegment3d(New Vector3(1, 1, 0), New Vector3(1, 3, 0)))
            ' A parallel segment, and one that begins at y = 1 and so never reaches s1's line y =
            ' 0, both give an empty pointInfoType.
            Assert.Equal(New pointInfoType, parallel)
            Assert.Equal(New pointInfoType, short1)
            ' (0, 1, 0) is 1 away from the X axis, along which s1 lies.
            Assert.Equal(1.0F, m.DistancePointLine3DQuick(New Vector3(0, 1, 0), s1), 5)
        End Sub

        <Fact>
        Public Sub MergedPresetsReplaceByNameAppendTheRestAndRenumber()
            Dim a As New typePresetHeat With {.name = "A"}
            Dim b As New typePresetHeat With {.name = "B", .sortOrder = 1}
            Dim b2 As New typePresetHeat With {.name = "B", .sortOrder = 2}
            Dim c As New typePresetHeat With {.name = "C"}
            Dim merged = m.mergeArray({a, b}, {b2, c})
            ' b2 takes b's place in the order, and c, which is absent from the first array, is
            ' appended.
            Assert.Equal({"A", "B", "C"}, merged.Select(Function(p) p.name))
            ' The merged "B" carries b2's sortOrder 2, so the second array's entry replaces the
            ' first's.
            Assert.Equal(2.0F, merged(1).sortOrder)
            ' Indexes are renumbered to match the merged positions.
            Assert.Equal({0, 1, 2}, merged.Select(Function(p) p.index))
        End Sub

        <Fact>
        Public Sub MergedPresetsWithANewNameFirstKeepEveryOriginal()
            Dim merged = m.mergeArray({New typePresetHeat With {.name = "A"}, New typePresetHeat With {.name = "B"}, New typePresetHeat With {.name = "C"}},
                                      {New typePresetHeat With {.name = "D"}, New typePresetHeat With {.name = "B"}})
            ' "D" comes first in the second array but still lands after all three originals.
            Assert.Equal({"A", "B", "C", "D"}, merged.Select(Function(p) p.name))
        End Sub

        <Fact>
        Public Sub SegmentPairsKeyByTheirCrossTermsAndCompareInOrder()
            Dim d As New VectorDuo(1, New Vector3(1, 0, 0), New Vector3(0, 1, 0))
            Dim r As New VectorDuo(1, d.p2, d.p1)
            ' The cross term of (1, 0, 0) and (0, 1, 0) is 1 × 1 − 0 × 0 = 1; swapping the points
            ' flips it to −1.
            Assert.Equal(1.0, d.ToUnique())
            Assert.Equal(-1.0, r.ToUnique())
            Assert.True(d <> r)
            ' Equality ignores the first constructor argument, 1 against 9, but the order of the
            ' points counts.
            Assert.True(d = New VectorDuo(9, d.p1, d.p2))
        End Sub

        <Fact>
        Public Sub RotatesDoublePointAboutACentre()
            Dim p As vectordbl3 = m.Rotate(New vectordbl3(2, 1, 1), 90, New vectordbl3(1, 1, 0))
            Assert.Equal(1.0, p.x, 4)
            ' The double version matches the Vector3 Rotate: (2, 1) turned about (1, 1) ends at
            ' (1, 0).
            Assert.Equal(0.0, p.y, 4)
        End Sub
    End Class
End Namespace
