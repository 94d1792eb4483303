Imports System.Drawing
Imports QualaTro
Imports Xunit

Namespace QualaTro
    ''' <summary>Rules and branches of units, curve fitting, geometry, psychrometrics.</summary>
    Public Class UnitsAndMathsRuleTests

        <Fact>
        Public Sub AddedConversionBecomesTheSetting()
            Dim u = UnitsMathsAndFilesTests.Celsius()
            ' The added conversion, Kelvin with factor 1 and offset 273.15, is expected to become
            ' setting 3. 20 C then extracts to 20 * 1 + 273.15 = 293.15.
            u.AddNewConversion(New UnitConversions("Kelvin", "K", 1, 273.15F, 2))
            Assert.Equal(3, u.ConversionSetting)
            Assert.Equal(293.15F, u.extract(20.0F), 3)
            Assert.Equal("K", u.units())
        End Sub

        <Fact>
        Public Sub OutOfRangeSettingLeavesTheUnitUsable()
            Dim u = UnitsMathsAndFilesTests.Celsius()
            ' Setting 5 names no conversion, yet switching to 1 afterwards still gives 20 * 1.8 +
            ' 32 = 68.
            u.ConversionSetting = 5
            u.ConversionSetting = 1
            Assert.Equal(68.0F, u.extract(20.0F), 3)
        End Sub

        <Fact>
        Public Sub ExtractBCarriesValueAndText()
            Dim u = UnitsMathsAndFilesTests.Celsius()
            u.ConversionSetting = 1
            ' extractB carries both the number and the same text that extractS gives for the
            ' value.
            Dim d = u.extractB(20.0F)
            Assert.Equal(68.0, d.vNum, 3)
            Assert.Equal(u.extractS(20.0F), d.vStr)
        End Sub

        <Theory>
        <InlineData(-1, "1")>
        <InlineData(2, "3")>
        Public Sub DecimalStringAddsOffset(offset As Integer, expected As String)
            ' With setting 0, offset 2 gives "3", while offset -1 gives "1".
            Dim u = UnitsMathsAndFilesTests.Celsius()
            u.ConversionSetting = 0
            Assert.Equal(expected, u.DecimalString(offset))
        End Sub

        <Fact>
        Public Sub ThreePointFitAndInterpolationAgree()
            ' The points (0,0), (1,1), (2,4) lie on y = x², and the coefficients come back highest
            ' power first as {1, 0, 0}.
            Assert.Equal({1.0, 0.0, 0.0}, Maths.Return2ndOrderPolynomialFitForThreePoints(0, 1, 2, 0, 1, 4).ToArray())
            Dim y, grad As Double
            ' Interpolating the same parabola at x = 3 returns y = 9 and gradient 2x = 6 through
            ' the two ByRef arguments.
            Call New Maths().use2ndOrderInterpolation(0, 1, 2, 0, 1, 4, 3, y, grad)
            Assert.Equal(9.0, y, 9)
            Assert.Equal(6.0, grad, 9)
            ' Augmented rows for x + y = 5 and 2x - y = 1 solve to x = 2, y = 3.
            Assert.Equal({2.0, 3.0}, Maths.GaussianElimination(New Double(,) {{1, 1, 5}, {2, -1, 1}}).ToArray())
        End Sub

        <Fact>
        Public Sub VolumesHeightsAndFrictionFactors()
            Dim m As New Maths
            ' A truncated cone with equal radii is a cylinder, so both volumes agree. Volume 3π
            ' with radius 1 gives height 3.
            Assert.Equal(m.VolumeCylindar(3, 1), m.VolumeTruncatedCone(1, 1, 3), 4)
            Assert.Equal(3.0F, m.HeightTruncatedCone(1, 1, 3 * Math.PI), 4)
            Assert.Equal(3.33F, m.fAirLeakageResistPer100mFromLeakageArea(100, 0.5, 1.2), 2)
            ' K factor and roughness convert back and forth: roughness 0.01 goes to k and returns
            ' to 0.01.
            Dim k = m.GetFullyTurbulentKFactorFromRoughness(0.01, 1, 1.2)
            Assert.Equal(0.01F, m.GetFullyTurbulentRoughnessFromKFactor(k, 1, 1.2), 5)
            ' Y is the height here: a rise of 15 - 10 = 5 over the given 100 gives slope 0.05.
            Assert.Equal(0.05F, m.GetSlope3DPoints(New PointThreeD(New vectordbl3(0, 10, 0)), New PointThreeD(New vectordbl3(0, 15, 0)), 100), 5)
            ' With four points, p(1) lies a quarter turn round the unit circle (X 0) and p(2) half
            ' a turn round (X -1).
            Dim p = m.GetCirclePoints(4)
            Assert.Equal(0.0F, p(1).X, 5)
            Assert.Equal(-1.0F, p(2).X, 5)
        End Sub

        <Fact>
        Public Sub DistancesInPlaneAndPlan()
            Dim m As New Maths
            Assert.Equal(5.0F, m.distance2dPoints(New vectordbl2(0, 0), New vectordbl2(3, 4)), 5)
            Assert.Equal(5.0F, m.distance2dPoints(New PointF(0, 0), New PointF(3, 4)), 5)
            ' Only X and Z count in plan: √(3² + 4²) = 5, and the Y difference of 4 is ignored.
            Assert.Equal(5.0F, m.distanceHoriz3dPoints(New vectordbl3(0, 5, 0), New vectordbl3(3, 9, 4)), 5)
            Assert.Equal(9.0F, m.VolumeRectangularDam(2, 3, 1, 1, 1, 1, 0.5), 5)
        End Sub

        <Fact>
        Public Sub PointBeyondSegmentEndMeasuresToThatEnd()
            ' The point (13,4) lies beyond the segment's end (10,0), so the nearest point is that
            ' end and the distance is √(3² + 4²) = 5.
            Dim info = New Maths().DistancePointLine3D(New SharpDX.Vector3(13, 4, 0), New linesegment3d(New vectordbl3(0, 0, 0), New vectordbl3(10, 0, 0)))
            Assert.Equal(5.0F, info.distance, 4)
            Assert.Equal(10.0F, info.location.X, 4)
        End Sub

        <Fact>
        Public Sub ParallelMeansSameDirectionWhateverTheLength()
            Assert.True(vectordbl3.areVectorsParallel(New vectordbl3(1, 0, 0), New vectordbl3(3, 0, 0)))
            ' (2,4) and (-5,-10) point opposite ways, and they still count as parallel.
            Assert.True(vectordbl3.areVectorsParallel(New vectordbl3(2, 4, 0), New vectordbl3(-5, -10, 0)))
            Assert.False(vectordbl3.areVectorsParallel(New vectordbl3(1, 1, 0), New vectordbl3(1, -1, 0)))
        End Sub

        <Fact>
        Public Sub ErfIsOddAndMatchesTables()
            Dim m As New Maths
            ' Erf(1) matches the tabled 0.8427, and the odd symmetry Erf(-x) = -Erf(x) is checked
            ' at 0.5.
            Assert.Equal(0.0, m.Erf(0), 9)
            Assert.Equal(0.8427, m.Erf(1), 3)
            Assert.Equal(-m.Erf(0.5), m.Erf(-0.5), 9)
            Assert.Equal(0.6827, m.Erf(2, 2), 3)
        End Sub

        <Theory>
        <InlineData(5, False, "5 s")>
        <InlineData(3725, False, "1 h 2 m 5 s")>
        <InlineData(61, True, "1 minute 1 second")>
        <InlineData(7200, True, "2 hours 0 minutes 0 seconds")>
        Public Sub TimeStringShowsLargerUnitsOnlyWhenNeeded(seconds As Single, showExt As Boolean, expected As String)
            ' 3725 s = 3600 + 120 + 5 gives "1 h 2 m 5 s". The long form uses singular words for 1
            ' and keeps zero minutes and seconds once hours appear.
            Assert.Equal(expected, Maths.TimeString(seconds, showExt))
        End Sub

        <Fact>
        Public Sub SaturatedAirHasFullHumidity()
            ' The first argument is the wet bulb and the second the dry bulb. Equal wet and dry
            ' bulbs mean saturated air, so rh is 100 and the moisture equals the saturation
            ' moisture from CalcWS at 20 C.
            Dim air = New Maths().PsycroGetTemps(20, 20, 101325, 0, 0)
            Assert.Equal(100.0, air.rh, 6)
            Assert.Equal(0.0147, air.Xmoist, 4)
            Assert.Equal(air.Xmoist, CalcWS(20, 101325), 9)
        End Sub

        <Fact>
        Public Sub FrozenTemperaturesAreSetToZero()
            ' Wet and dry bulbs below zero both come back as 0.
            Dim air = New Maths().PsycroGetTemps(-5, -2, 101325, 0, 0)
            Assert.Equal(0.0, air.dryBulb)
            Assert.Equal(0.0, air.wetBulb)
        End Sub

        <Fact>
        Public Sub DrierAirHasLowerWetBulbAndHumidity()
            Dim m As New Maths
            Dim humid = m.PsycroGetTemps(25, 30, 101325, 0, 0)
            ' Halving the moisture at the same 30 C dry bulb must give a wet bulb below the
            ' original 25, and a lower rh.
            Dim dry = m.PsychroGetWBForConstantMoisture(30, 101325, humid.Xmoist / 2, 0.00005)
            Assert.InRange(dry.wetBulb, 15.0, 24.0)
            Assert.True(dry.rh < humid.rh)
            Assert.Equal(humid.Xmoist / 2, dry.Xmoist, 4)
        End Sub

        <Fact>
        Public Sub SettingWetBulbRecomputesTheState()
            ' The constructor takes the wet bulb 20 and the dry bulb 30. Raising the wet bulb to
            ' 25 must raise the enthalpy H and set rh to CalcRH for the new wet bulb.
            Dim air As New TypeAirPyschro(20, 30, 101325)
            Dim before = air.H
            air.wetBulb = 25
            Assert.True(air.H > before)
            Assert.Equal(CalcRH(25, 30, 101325), air.rh, 9)
        End Sub


        <Fact>
        Public Sub FrozenAirKeepsItsMoisture()
            Dim air = New Maths().PsycroGetTemps(-5, -2, 101325, 0, 0)
            ' Frozen air is given the saturation moisture at 0 C, matching the temperatures it is
            ' set to.
            Assert.Equal(CalcWS(0, 101325), air.Xmoist, 9)
        End Sub

    End Class
End Namespace
