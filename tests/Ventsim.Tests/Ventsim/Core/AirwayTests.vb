Imports QualaTro
Imports Xunit

Namespace Core
    ''' <summary>Airway sizes and areas, heat sources, and the psychrometric state of its air.</summary>
    Public Class AirwayTests

        <Fact>
        Public Sub AirFromDryAndWetBulbAtAPressure()
            ' 30 °C dry, 20 °C wet at 101325 Pa: chart values 39.7 % RH, 57.1 kJ/kg, 1.157 kg/m3.
            Dim air As New TypeAirPyschro(20, 30, 101325)
            ' These are ranges rather than exact values, since the expected figures are chart
            ' readings.
            Assert.InRange(air.rh, 39.0, 40.5)
            Assert.InRange(air.kH, 56.5, 57.5)
            Assert.InRange(air.e, 1670.0, 1695.0)
            ' A precision of 3 makes xUnit round both values to three decimals before comparing
            ' them.
            Assert.Equal(1.157, air.Lh, 3)
        End Sub

        <Fact>
        Public Sub WetBulbSetterRecomputesButPressureDoesNot()
            Dim air As New TypeAirPyschro(20, 30, 101325)
            Dim kH = air.kH
            air.bPressure = 90000
            ' Setting bPressure on its own leaves kH at the value computed by the constructor.
            Assert.Equal(kH, air.kH)
            air.wetBulb = 30
            ' With the wet bulb raised to the dry bulb's 30, the air is saturated and rh reaches
            ' 100.
            Assert.Equal(100.0, air.rh, 1)
            Assert.True(air.kH > 99)
        End Sub

        <Theory>
        <InlineData(PublicEnums.TypeDriveShape.square, PublicEnums.TypeObstruction.AO_AREA, 20.0F)>
        <InlineData(PublicEnums.TypeDriveShape.AS_CIRCLE, PublicEnums.TypeObstruction.AO_AREA, 19.634954F)>
        <InlineData(PublicEnums.TypeDriveShape.AS_WIDEBASE, PublicEnums.TypeObstruction.AO_AREA, 19.5F)>
        <InlineData(PublicEnums.TypeDriveShape.AS_WIDEBASE, PublicEnums.TypeObstruction.AO_MAXDEPTH_WIDTH, 17.5F)>
        <InlineData(PublicEnums.TypeDriveShape.AS_WIDEBASE, PublicEnums.TypeObstruction.AO_MAXDEPTH_AREA, 19.375F)>
        Public Sub AreaByShapeAndObstruction(shape As PublicEnums.TypeDriveShape, method As PublicEnums.TypeObstruction, area As Single)
            ' pubObstructionMethod is shared global state, so it is saved here and restored in
            ' Finally, even when the assertion fails, leaving other tests the method they started
            ' with.
            Dim saved = AppSettings.pubObstructionMethod
            Try
                AppSettings.pubObstructionMethod = method
                Dim size As New TypeSize With {.width = 5, .height = 4, .obstruction = 0.5F, .type = shape}
                ' Worked values for width 5 and height 4: square gives 5 × 4 = 20, circle π × 2.5²
                ' ≈ 19.635, and 17.5 equals 5 × (4 − 0.5).
                Assert.Equal(area, size.areaCalc, 4)
            Finally
                AppSettings.pubObstructionMethod = saved
            End Try
        End Sub

        <Fact>
        Public Sub HeatSourceClearEmptiesFuelAndDeactivates()
            Dim heat As New TypeHeatSource With {.sensibleHeatkW = 50, .FireFuelBurn = 3, .dieselKw = 2, .active = True}
            ' 55 is 50 + 3 + 2, each of the three set amounts counted once.
            Assert.Equal(55.0, heat.sum(), 3)
            heat.clear()
            Assert.False(heat.active)
            Assert.Equal(0.0, heat.sum(), 3)
        End Sub

        ' Row vectors: world applies first, then view.
        <Fact>
        Public Sub WorldViewAppliesWorldThenView()
            Dim w As New WindowViewType With {.world = SharpDX.Matrix.Translation(1, 0, 0), .view = SharpDX.Matrix.Scaling(2)}
            ' Applied to the origin, this product first moves it to (1, 0, 0) and then scales it
            ' to (2, 0, 0); the reverse order would leave (1, 0, 0).
            Assert.Equal(SharpDX.Matrix.Translation(1, 0, 0) * SharpDX.Matrix.Scaling(2), w.worldView())
        End Sub
    End Class
End Namespace
