Imports QualaTro
Imports VentsimUI
Imports Xunit
Imports S = Ventsim.SortCustom

Namespace Core
    ''' <summary>The SortCustom comparers of SortData.vb: time queues, combo arrays, paths, points, meshes and texts.</summary>
    Public Class SortDataTests

        <Fact>
        Public Sub TimeQueuesOrderByEnd()
            ' Only the start and end are set; every other field keeps its default.
            Dim q = Function(s As Date, e As Date) New typeDynamicQueue With {.dateStartDynamics = s, .dateEnd = e}
            Dim a = q(#1/1/2020#, #1/10/2020#)
            Dim b = q(#1/5/2020#, #1/20/2020#)
            Dim later = q(#2/1/2020#, #2/5/2020#)
            Dim c As New S.SortTimeQueue
            ' a both starts and ends earlier than b, so it sorts first.
            Assert.Equal(-1, c.Compare(a, b))
            Assert.Equal(1, c.Compare(b, a))
            ' later lies wholly after a and sorts after it whichever side of the comparison it is
            ' on.
            Assert.Equal(1, c.Compare(later, a))
            Assert.Equal(-1, c.Compare(a, later))
            b.PlankRamp = True
            ' Setting PlankRamp on b leaves the result at −1.
            Assert.Equal(-1, c.Compare(a, b))
        End Sub

        <Fact>
        Public Sub CombosByNameThenPathAndPathsByDistance()
            Dim c As New S.SortTypeComboArray
            Dim a As New TypeComboArray With {.Name = "fan", .RawDataPath = "b"}
            ' With equal names, RawDataPath decides, and "b" comes after "a".
            Assert.True(c.Compare(a, New TypeComboArray With {.Name = "fan", .RawDataPath = "a"}) > 0)
            ' A different name decides first: "fan" comes before "gas" although "b" comes after
            ' "a".
            Assert.True(c.Compare(a, New TypeComboArray With {.Name = "gas", .RawDataPath = "a"}) < 0)
            Dim near As New typePathProgress With {.distance = 2}
            Dim far As New typePathProgress With {.distance = 9}
            Assert.Equal(-1, New S.SortPathAscending().Compare(near, far))
            Assert.Equal(1, New S.SortPathDescending().Compare(near, far))
            ' Point2IDSortFbyValue compares the second value: 3.5 > 1.25 gives 1, ignoring the
            ' first values 0 and 1.
            Assert.Equal(1, New S.Point2IDSortFbyValue().Compare(New point2ID(0, 3.5), New point2ID(1, 1.25)))
        End Sub

        <Fact>
        Public Sub PointsMeshesAndTextsByTheirKeys()
            Dim p = Function(pt As Single, z As Single) New Point5F With {.Point = New Point4F With {.Point = pt, .Z = z}}
            Dim s5 As New S.SortPoint5F
            Assert.Equal(1, s5.Compare(p(2, 0), p(1, 9)))
            ' With Point equal at 1, Z breaks the tie, lower first.
            Assert.Equal(-1, s5.Compare(p(1, 0), p(1, 9)))
            Dim m = Function(region As Integer, y As Single) New meshStructure With {.Region = region, .Y = y}
            ' Region goes highest first; within one region, m(1, 9) sorting after m(1, 0) puts Y
            ' lowest first.
            Assert.Equal(-1, New S.ResSort().Compare(m(2, 9), m(1, 0)))
            Assert.Equal(1, New S.ResSort().Compare(m(1, 9), m(1, 0)))
            Dim t = Function(z As Single, y As Single) New indexTextStructure With {.z = z, .y = y}
            ' TextSortHiLow puts higher z first; TextSortLowHi orders equal z by y, lowest first,
            ' and gives 0 for an equal pair.
            Assert.Equal(-1, New S.TextSortHiLow().Compare(t(5, 0), t(1, 0)))
            Assert.Equal(-1, New S.TextSortLowHi().Compare(t(1, 0), t(1, 3)))
            Assert.Equal(0, New S.TextSortLowHi().Compare(t(1, 3), t(1, 3)))
        End Sub
    End Class
End Namespace
