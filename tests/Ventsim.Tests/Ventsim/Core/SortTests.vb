Imports QualaTro
Imports Xunit

Namespace Core
    ''' <summary>The core comparers: levels by fixed height, diagonals and shaft RL ranges; vectors by height.</summary>
    Public Class SortTests

        <Fact>
        Public Sub LevelsSortByFixedHeightThenDiagonalsThenShaftRanges()
            Dim s As New SortLevels
            ' A positive result puts fixed height 1 after 3, so higher fixed heights come first.
            Assert.True(s.Compare(New levelType With {.FixedHeight = 1}, New levelType With {.FixedHeight = 3}) > 0)
            Dim diag As New levelType With {.IsUnderCreekDiag = True}
            ' A diagonal compares after a plain level.
            Assert.Equal(1, s.Compare(diag, New levelType))
            Dim low As New levelType With {.IsShaft = True, .minRL = 0, .maxRL = 10}
            Dim high As New levelType With {.IsShaft = True, .minRL = 20, .maxRL = 30}
            Dim overlap As New levelType With {.IsShaft = True, .minRL = 5, .maxRL = 25}
            Dim levels = New List(Of levelType) From {low, high}
            ' Sorting puts the shaft with minRL 20 first, ahead of the range 0 to 10.
            levels.Sort(s)
            Assert.Equal(20D, levels(0).minRL)
            ' The ranges 0 to 10 and 5 to 25 overlap, and they compare equal.
            Assert.Equal(0, s.Compare(low, overlap))
        End Sub

        <Fact>
        Public Sub VectorsGoLowestFirstThenHighestNorthing()
            Dim pts = New List(Of SharpDX.Vector3) From {New SharpDX.Vector3(0, 0, 5), New SharpDX.Vector3(0, 0, 1), New SharpDX.Vector3(0, 9, 1)}
            ' Compare is passed as a Comparison delegate. Lowest Z comes first, and at equal Z the
            ' higher Y (9 over 0) leads.
            pts.Sort(AddressOf New SortVector3HiLow().Compare)
            Assert.Equal({New SharpDX.Vector3(0, 9, 1), New SharpDX.Vector3(0, 0, 1), New SharpDX.Vector3(0, 0, 5)}, pts)
        End Sub

        <Fact>
        Public Sub MeshesGoHighestResistanceThenEndBulkheadsThenHighestFixedHeight()
            Dim s As New ResSort
            Dim m = Function(res As Single, bulk As Boolean, h As Single, i As Integer) New VentsimUI.meshStructure With {.assignedRes = res, .IsEndBulkhead = bulk, .fixedHeight = h, .index = i}
            ' Higher assignedRes goes first, so 1 sorts after 5 even though the first mesh is an
            ' end bulkhead.
            Assert.True(s.Compare(m(1, True, 0, 0), m(5, False, 0, 1)) > 0)
            ' At equal resistance an end bulkhead leads, whatever the other mesh's fixed height.
            Assert.Equal(-1, s.Compare(m(5, True, 0, 0), m(5, False, 9, 1)))
            Assert.Equal(1, s.Compare(m(5, False, 9, 0), m(5, True, 0, 1)))
            ' Two end bulkheads compare equal; fixed height 1 against 2 makes no difference.
            Assert.Equal(0, s.Compare(m(5, True, 1, 0), m(5, True, 2, 1)))
            ' When neither is a bulkhead, the higher fixed height leads, so 1 sorts after 3.
            Assert.True(s.Compare(m(5, False, 1, 0), m(5, False, 3, 1)) > 0)
            ' When all three are equal, the higher index leads, so index 0 sorts after index 1.
            Assert.True(s.Compare(m(5, False, 3, 0), m(5, False, 3, 1)) > 0)
            Dim near As New VentsimUI.indexTextStructure With {.distFromCamera = 2}
            Dim far As New VentsimUI.indexTextStructure With {.distFromCamera = 9}
            ' TextSortHiLow puts the farther text first, and TextSortLowHi puts the nearer one
            ' first.
            Assert.True(New TextSortHiLow().Compare(far, near) < 0)
            Assert.True(New TextSortLowHi().Compare(far, near) > 0)
        End Sub

        <Fact>
        Public Sub AirwaysGoHighestResistanceFirstOrLowestIdentifierFirst()
            Dim a As New TypeVentsimAirway With {.identifier = 7, .ventresistance = New VentsimObjects.airAttribute With {.value = 0.5}}
            Dim b As New TypeVentsimAirway With {.identifier = 2, .ventresistance = New VentsimObjects.airAttribute With {.value = 3}}
            Dim byRes As New List(Of TypeVentsimAirway) From {a, b}
            byRes.Sort(New SortVentAirwaysR)
            ' Highest resistance comes first: b at 3 before a at 0.5.
            Assert.Equal({2, 7}, byRes.Select(Function(w) w.identifier))
            ' SortByAirway compares identifiers, so 7 against 2 gives 1.
            Assert.Equal(1, New SortByAirway().Compare(a, b))
            Assert.Equal(0, New SortVentAirwaysR().Compare(a, a))
        End Sub

        <Fact>
        Public Sub ObjectAirwaysByResistanceEntriesAndLevelsByRlEntries()
            Dim w = Function(r As Single()) New VentsimObjects.Airway With {.data = New VentsimObjects.AirwayData With {.R0 = r}}
            Dim airways = New List(Of VentsimObjects.Airway) From {w({2, 0, 0, 0}), w({1, 5, 0, 0}), w({1, 3, 0, 0})}
            ' These airways sort by R0(0), lowest first, then by R0(1), giving {1, 3}, {1, 5}, {2,
            ' 0}.
            airways.Sort(AddressOf New Global.Ventsim.SortCustom.SortVentAirwaysR().Compare)
            Assert.Equal({3.0F, 5.0F, 0F}, airways.Select(Function(a) a.data.R0(1)))
            Dim l = Function(r As Single()) New VentsimObjects.Level With {.data = New VentsimObjects.LevelData With {.Rlevel = r}}
            Dim s As New Global.Ventsim.SortCustom.SortLevels
            ' With the first three entries equal, the last one decides, so 9 sorts after 4.
            Assert.Equal(1, s.Compare(l({0, 0, 0, 9}), l({0, 0, 0, 4})))
            ' Identical Rlevel arrays give 0.
            Assert.Equal(0, s.Compare(l({1, 2, 3, 4}), l({1, 2, 3, 4})))
        End Sub

        <Fact>
        Public Sub SmallGapsStillOrderVectorsAndLevels()
            Dim pts = New List(Of SharpDX.Vector3) From {New SharpDX.Vector3(0, 0, 1.3F), New SharpDX.Vector3(0, 0, 1.1F), New SharpDX.Vector3(0, 0.2F, 1.1F)}
            pts.Sort(AddressOf New SortVector3HiLow().Compare)
            ' A 0.2 gap in Y or Z still decides the order, just as whole-unit gaps do.
            Assert.Equal({New SharpDX.Vector3(0, 0.2F, 1.1F), New SharpDX.Vector3(0, 0, 1.1F), New SharpDX.Vector3(0, 0, 1.3F)}, pts)
            Dim s As New SortLevels
            ' A 0.2 difference in fixed height is enough for 1.2 to sort after 1.4.
            Assert.True(s.Compare(New levelType With {.FixedHeight = 1.2F}, New levelType With {.FixedHeight = 1.4F}) > 0)
            Dim diag As New levelType With {.IsUnderCreekDiag = True}
            ' This mirrors the earlier diagonal case: a plain level compared with a diagonal gives
            ' −1.
            Assert.Equal(-1, s.Compare(New levelType, diag))
        End Sub
    End Class
End Namespace
