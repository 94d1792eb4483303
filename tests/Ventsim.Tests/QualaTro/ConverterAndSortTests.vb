Imports Xunit

Namespace QualaTro
    ''' <summary>The settings grids' enum converter both ways, and the segment sort order.</summary>
    Public Class ConverterAndSortTests

        <Fact>
        Public Sub NamesConvertBothWaysAndUnknownTextPassesThrough()
            ' The converter is built for one enum type: ConvertTo gives a member's name, and
            ' ConvertFrom turns a name back into that member.
            Dim c As New Global.QualaTro.GlobalEnumConverter(GetType(Global.QualaTro.EnumBackgroundPresets))
            Assert.Equal("BlackGround", c.ConvertTo(Nothing, Nothing, Global.QualaTro.EnumBackgroundPresets.BlackGround, GetType(String)))
            Assert.Equal(Global.QualaTro.EnumBackgroundPresets.DarkerBlue, c.ConvertFrom(Nothing, Nothing, "DarkerBlue"))
            ' Text that names no member of the enum comes back as the same string instead of
            ' throwing.
            Assert.Equal("Purple", c.ConvertFrom(Nothing, Nothing, "Purple"))
        End Sub

        <Fact>
        Public Sub SegmentsSortByStartHeightThenEndHeightThenStartPlan()
            ' Builds a sorted segment from a start point and an end point; in these cases the p0
            ' read below is the start point, as the expected X values show.
            Dim seg = Function(a As SharpDX.Vector3, b As SharpDX.Vector3) New Global.QualaTro.linesegment3d_Sorted With {
                .start = New Global.QualaTro.PointThreeD(a), .endp = New Global.QualaTro.PointThreeD(b)}
            Dim high = seg(New SharpDX.Vector3(0, 0, 5), New SharpDX.Vector3(0, 0, 0))
            Dim lowSteep = seg(New SharpDX.Vector3(9, 0, 1), New SharpDX.Vector3(0, 0, 7))
            Dim lowFlatEast = seg(New SharpDX.Vector3(3, 0, 1), New SharpDX.Vector3(0, 0, 2))
            Dim lowFlatWest = seg(New SharpDX.Vector3(1, 0, 1), New SharpDX.Vector3(0, 0, 2))
            ' Worked order: the three segments starting at Z 1 come before high, which starts at Z
            ' 5. Of those, the two ending at Z 2 come before lowSteep, which ends at Z 7. The two
            ' flat ones tie on both heights and are ordered by start X, 1 before 3, giving 1, 3,
            ' 9, 0.
            Dim list = New List(Of Global.QualaTro.linesegment3d_Sorted) From {high, lowSteep, lowFlatEast, lowFlatWest}
            list.Sort(New Global.QualaTro.SortByLineSegment())
            Assert.Equal({1.0F, 3.0F, 9.0F, 0.0F}, list.Select(Function(l) l.p0.X))
        End Sub

        <Fact>
        Public Sub VectorsSortByY()
            Dim v2 = New List(Of Global.QualaTro.vectordbl2) From {New Global.QualaTro.vectordbl2(0, 3), New Global.QualaTro.vectordbl2(0, 1), New Global.QualaTro.vectordbl2(0, 4), New Global.QualaTro.vectordbl2(0, 2)}
            ' x is the same in every entry, so only y decides the ascending order.
            v2.Sort(New Global.QualaTro.SortCustom.SortVectorDBL2())
            Assert.Equal({1.0, 2.0, 3.0, 4.0}, v2.Select(Function(v) v.y))
            Dim v3 = New List(Of Global.QualaTro.vectordbl3) From {New Global.QualaTro.vectordbl3(0, 3, 0), New Global.QualaTro.vectordbl3(0, 1, 0), New Global.QualaTro.vectordbl3(0, 4, 0), New Global.QualaTro.vectordbl3(0, 2, 0)}
            v3.Sort(New Global.QualaTro.SortCustom.SortVectorDBL3_References())
            Assert.Equal({1.0, 2.0, 3.0, 4.0}, v3.Select(Function(v) v.y))
            Dim ew = New List(Of Global.QualaTro.vectordbl3) From {New Global.QualaTro.vectordbl3(0, -1, 0), New Global.QualaTro.vectordbl3(0, 2, 0), New Global.QualaTro.vectordbl3(0, 0, 0), New Global.QualaTro.vectordbl3(0, -3, 0), New Global.QualaTro.vectordbl3(0, 5, 0)}
            ' Only the signs are checked: positive y first, then zero, then negative. The order
            ' within the two positives or the two negatives is not asserted.
            ew.Sort(New Global.QualaTro.SortCustom.SortVector3EWDBL())
            Assert.Equal({1, 1, 0, -1, -1}, ew.Select(Function(v) Math.Sign(v.y)))
        End Sub
    End Class
End Namespace
