Imports SharpDX
Imports Xunit

Namespace Core
    ''' <summary>clsMaths fits, error function, rotation, boxes, strings and serialisation.</summary>
    Public Class MathsTests
        ''' <summary>
        ''' xUnit makes a new class instance for every test, so each test gets its own clsMaths.
        ''' </summary>
        Private ReadOnly m As New clsMaths

        <Fact>
        Public Sub LeastSquaresFitOfAParabola()
            Dim pts = {-1, 0, 1, 2, 3}.Select(Function(x) New System.Drawing.PointF(x, x * x + x + 1)).ToList()
            ' The points lie exactly on x² + x + 1, so a degree-2 fit returns three coefficients,
            ' each 1.
            Dim c = m.FindPolynomialLeastSquaresFit(pts, 2)
            Assert.Equal(3, c.Count)
            For Each v In c
                Assert.Equal(1.0, v, 6)
            Next
        End Sub

        <Fact>
        Public Sub LeastSquaresGivesHighestPowerFirstAndNothingWhenSingular()
            Dim line = {0, 1, 2}.Select(Function(x) New System.Drawing.PointF(x, 2 * x + 1)).ToList()
            ' y = 2x + 1 comes back as {2, 1}, slope before intercept; rounding to 6 places
            ' absorbs floating-point error.
            Assert.Equal({2.0, 1.0}, m.FindPolynomialLeastSquaresFit(line, 1).Select(Function(v) Math.Round(v, 6)))
            Dim sameX = {1, 1, 1}.Select(Function(y) New System.Drawing.PointF(1, y)).ToList()
            ' With every x equal, the fit has no unique solution and returns Nothing instead of
            ' coefficients.
            Assert.Null(m.FindPolynomialLeastSquaresFit(sameX, 1))
        End Sub

        <Theory>
        <InlineData(1.0, 0.8427)>
        <InlineData(-1.0, -0.8427)>
        <InlineData(0.0, 0.0)>
        Public Sub ErrorFunction(z As Double, expected As Double)
            ' erf is odd, so −1 gives the negative of erf(1) ≈ 0.8427.
            Assert.Equal(expected, m.Erf(z), 4)
        End Sub

        ' Erf(y, z) sums erf(z / (y * Sqrt(2))) in steps of 0.001, to the argument or until the terms vanish.
        <Theory>
        <InlineData(2.0, 2.0, 0.6827)>
        <InlineData(1.0, -2.0, -0.9545)>
        <InlineData(1.0, 1.0E+300, 1.0)>
        Public Sub TwoArgumentErrorFunction(y As Double, z As Double, expected As Double)
            ' Worked values: 2 / (2√2) ≈ 0.707 and erf(0.707) ≈ 0.6827, while −2 / √2 ≈ −1.414
            ' gives −0.9545. The 1E+300 case can only finish because the terms vanish long before
            ' the argument is reached.
            Assert.InRange(m.Erf(y, z), expected - 0.001, expected + 0.001)
        End Sub

        <Fact>
        Public Sub RotatesClockwiseAboutACentre()
            ' The offset (1, 0) from the centre turns to (0, −1), so a quarter turn moves the
            ' point to (1, 0), clockwise in X and Y.
            Dim p = m.Rotate(New Vector3(2, 1, 1), 90, New Vector3(1, 1, 0))
            Assert.Equal(1.0F, p.X, 4)
            Assert.Equal(0.0F, p.Y, 4)
        End Sub

        <Fact>
        Public Sub TimesBoxesAndDistances()
            ' 3725 s is 3600 + 120 + 5; the flag picks whole words over the short "m" and "s"
            ' forms.
            Assert.Equal("1 hour 2 minutes 5 seconds", m.TimeString(3725, True))
            Assert.Equal("2 m 5 s", m.TimeString(125, False))
            Dim box = m.GetBoundingBox(0.0F, 0.0F, 0.0F, 1.0F, 2.0F, 3.0F)
            Assert.Equal(8, box.Length)
            ' The last of the eight corners, at index 7, is the far corner (1, 2, 3).
            Assert.Equal(New Vector3(1, 2, 3), box(7))
            ' This is a 3-4-5 triangle, so the distance is exactly 5.
            Assert.Equal(5.0F, m.distance3dPoints(New Vector3(0, 0, 0), New Vector3(0, 3, 4)))
            Assert.Equal((4 + 1) * (6 + 1), m.CreateSphereStrip(2, 2).Count)
            ' Every strip point must lie within 0.0001 of length 2 from the origin.
            Assert.All(m.CreateSphereStrip(2, 2), Sub(p) Assert.InRange(p.Length(), 2.0F - 0.0001F, 2.0F + 0.0001F))
        End Sub

        ' The row asked for is filled with 0..count-1 and the old values that fit stay.
        <Fact>
        Public Sub IntegerToArrayGrowsAnExistingTable()
            Dim table(0, 1) As Integer
            table(0, 0) = 10
            table(0, 1) = 11
            ' Row 2 is filled with 0, 1, 2. The caller's table variable ends up as a 3 × 3 array,
            ' so the table argument is passed by reference.
            Assert.Equal({0, 1, 2}, m.integerToArray(table, 2, 3))
            Assert.Equal({2, 2}, {table.GetUpperBound(0), table.GetUpperBound(1)})
            Assert.Equal({10, 11, 0}, {table(0, 0), table(0, 1), table(0, 2)})
        End Sub

        ' Pitch 0 is horizontal, as in cartesianToVectorinDegrees; spin is measured from Z toward X.
        <Fact>
        Public Sub VectorToSpinAndPitchInDegrees()
            Assert.Equal(0.0F, m.vectorToCartesianDegrees(New Vector3(0, 0, 1)).Y, 4)
            Assert.Equal(90.0F, m.vectorToCartesianDegrees(New Vector3(0, 1, 0)).Y, 4)
            ' Y of the result carries pitch and X carries spin.
            Assert.Equal(90.0F, m.vectorToCartesianDegrees(New Vector3(1, 0, 0)).X, 4)
        End Sub

        <Fact>
        Public Sub StringsRoundTrip()
            Dim g = Guid.NewGuid()
            Assert.Equal(g, m.FromGUIDCompressedString(m.ToGUIDCompressedString(g)))
            Assert.Equal("mine air", m.FromBase64String(m.ToBase64String("mine air")))
            ' Input that is not valid Base64 yields Nothing rather than an exception.
            Assert.Null(m.FromBase64String("not base64!"))
            ' Only the part after the folder path is kept.
            Assert.Equal("file.vsm", m.ExtractFileName("C:\models\file.vsm"))
        End Sub

        <Fact>
        Public Sub BinaryAndXmlSerialisationRoundTrip()
            Dim data As New List(Of Integer) From {3, 1, 4}
            ' There are three round trips: binary Serialize/Deserialize, the simple XML pair, and
            ' ToXml/FromXml. Each gives the original list back in order.
            Assert.Equal(data, m.Deserialize(Of List(Of Integer))(m.Serialize(data)))
            Assert.Equal(data, CType(m.FromXmlSimple(m.ToXmlSimple(data, data.GetType), data.GetType), List(Of Integer)))
            Dim xml = m.ToXml(data, data.GetType)
            ' ToXml writes each integer as its own int element.
            Assert.Contains("<int>4</int>", xml)
            Assert.Equal(data, CType(m.FromXml(xml, data.GetType), List(Of Integer)))
        End Sub

        <Fact>
        Public Sub CombustiblesMergeByName()
            Dim a = {New TypeCombustibles With {.name = "diesel"}, New TypeCombustibles With {.name = "wood"}}
            Dim b = {New TypeCombustibles With {.name = "wood"}, New TypeCombustibles With {.name = "rubber"}}
            Dim merged = m.MergeCombustArray(a, b)
            ' "wood", which is in both arrays, appears once at its first place, and "rubber" is
            ' appended.
            Assert.Equal({"diesel", "wood", "rubber"}, merged.Select(Function(c) c.name))
            ' Indexes are renumbered from 0 to n − 1 in the merged order.
            Assert.Equal({0, 1, 2}, merged.Select(Function(c) c.index))
        End Sub

        ' A new name met before any known one goes after the original entries, which all stay.
        <Fact>
        Public Sub CombustiblesAndLevelsMergedWithANewNameFirstKeepEveryOriginal()
            Dim a = {New TypeCombustibles With {.name = "diesel"}, New TypeCombustibles With {.name = "wood"}, New TypeCombustibles With {.name = "coal"}}
            Dim b = {New TypeCombustibles With {.name = "rubber"}, New TypeCombustibles With {.name = "wood"}}
            Assert.Equal({"diesel", "wood", "coal", "rubber"}, m.MergeCombustArray(a, b).Select(Function(c) c.name))
            Dim levels = m.mergeArray({New VentsimObjects.Level With {.name = "L1"}, New VentsimObjects.Level With {.name = "L2"}, New VentsimObjects.Level With {.name = "L3"}},
                                      {New VentsimObjects.Level With {.name = "L4"}, New VentsimObjects.Level With {.name = "L2"}})
            ' Levels merge by the same rule: the new "L4" goes after "L1" to "L3".
            Assert.Equal({"L1", "L2", "L3", "L4"}, levels.Select(Function(l) l.name))
            Assert.Equal({0, 1, 2, 3}, levels.Select(Function(l) l.index))
        End Sub

        <Fact>
        Public Sub BarometricPressureFallsWithElevation()
            Assert.Equal(101035.0F, m.BaroPressure(0.0F))
            ' Precision 0 rounds to whole units; the drop from 101035 to 99902.4 is 1132.6 over
            ' the first 1000 of elevation.
            Assert.Equal(99902.4F, m.BaroPressure(1000.0F), 0)
            Assert.Equal(95499.9F, m.BaroPressure(1000, 0, 90000, 101000, 0, 0, 0, 0), 0)
        End Sub

        <Fact>
        Public Sub BlendTempsMixesEachStateByTheRatio()
            Dim a As New VentsimUI.TypeAirStates With {.temp = 20, .h = 40, .x = 0.01, .S = 10, .p = 100000, .v = 0.8}
            Dim b As New VentsimUI.TypeAirStates With {.temp = 40, .h = 80, .x = 0.03, .S = 30, .p = 90000, .v = 1.0}
            Dim air = m.BlendTemps(a, b, 0.25)
            ' Each field is a + 0.25 × (b − a): temp 20 + 0.25 × 20 = 25 and p 100000 − 0.25 ×
            ' 10000 = 97500, so the result sits three quarters of the way toward a.
            Assert.Equal({25.0, 50.0, 0.015, 15.0, 97500.0, 0.85}, {air.temp, air.h, air.x, air.S, air.p, air.v}.Select(Function(v) Math.Round(v, 6)))
        End Sub

        <Fact>
        Public Sub BoxIntersectionStartsAtTheFirstCornerAndLevelsMergeByName()
            Dim box As New VentsimUI.WindowBox With {.P0 = New System.Drawing.Point(0, 0), .P1 = New System.Drawing.Point(4, 2)}
            Dim line As New VentsimUI.lineSegment2d(New System.Drawing.PointF(1, -1), New System.Drawing.PointF(3, 3))
            ' The segment runs x = 1 + 2t, y = −1 + 4t, so it crosses y = 0 at t = 0.25, x = 1.5,
            ' the value expected here.
            Assert.Equal(1.5F, m.intersectLine2D(line, box.side0, box.side1), 4)
            ' intersectBox is expected to give the box's first corner P0, not that crossing point.
            Assert.Equal(New System.Drawing.PointF(0, 0), m.intersectBox(line, box))
            Dim merged = m.mergeArray({New VentsimObjects.Level With {.name = "L1"}, New VentsimObjects.Level With {.name = "L2"}},
                                      {New VentsimObjects.Level With {.name = "L2"}, New VentsimObjects.Level With {.name = "L3"}})
            Assert.Equal({"L1", "L2", "L3"}, merged.Select(Function(l) l.name))
            Assert.Equal({0, 1, 2}, merged.Select(Function(l) l.index))
        End Sub
    End Class
End Namespace
