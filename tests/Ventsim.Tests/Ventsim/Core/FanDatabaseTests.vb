Imports Xunit

Namespace Core
    ''' <summary>A fan curve cleaned of its no-data points and interpolated between them.</summary>
    Public Class FanDatabaseTests

        ''' <summary>
        ''' Both pressure curves get the same three points; the Cleaned and Derive arrays that the
        ''' tests read are filled by RestructureRawData, which runs after the raw arrays are set.
        ''' </summary>
        Private Shared Function ThreePointFan() As TypeFanDatabase
            Dim fan As New TypeFanDatabase(2)
            fan.quantity = New Single() {10, 20, 30}
            fan.pressure = New Single() {90, 70, 40}
            fan.staticPressure = New Single() {90, 70, 40}
            fan.RestructureRawData()
            Return fan
        End Function

        <Fact>
        Public Sub CubicCurvePassesBetweenItsPoints()
            Dim fan = ThreePointFan()
            ' The end values are the two segment slopes, (70 − 90) / 10 = −2 and (40 − 70) / 10 =
            ' −3.
            Assert.Equal(New Single() {-2, -5, -3}, fan.staticPressureDerive)
            Dim p = fan.Evaluate(PublicEnums.FanDataTypes.StaticPressure, 15)
            Assert.Equal(15.0F, p.X)
            ' 83.75 is the cubic Hermite midpoint, (90 + 70) / 2 + 10 × (−2 − (−5)) / 8 = 80 +
            ' 3.75, which lies above the straight-line value of 80.
            Assert.Equal(83.75F, p.Y, 3)
        End Sub

        <Theory>
        <InlineData(25.0F, 25.0F, 55.0F)>
        <InlineData(20.0F, 20.0F, 70.0F)>
        <InlineData(35.0F, 30.0F, 40.0F)>
        <InlineData(5.0F, 10.0F, 90.0F)>
        Public Sub LinearCurveAndItsEnds(x As Single, expectedX As Single, expectedY As Single)
            Dim fan = ThreePointFan()
            fan.interpolationMethod = 1
            ' Between points the curve is linear: 25 lies halfway from 70 to 40, giving 55. Inputs
            ' outside 10 to 30 are held at the nearest end point, X included.
            Dim p = fan.Evaluate(PublicEnums.FanDataTypes.StaticPressure, x)
            Assert.Equal(expectedX, p.X)
            Assert.Equal(expectedY, p.Y, 3)
        End Sub

        <Fact>
        Public Sub CleaningDropsNoDataPoints()
            Dim fan As New TypeFanDatabase(2)
            fan.quantity = New Single() {1, -999999, 3}
            Dim cleaned = fan.ReturnCleanedPoints(fan.quantity, New Single() {5, 6, -999999})
            ' A point is dropped when either of its values is −999999, so only the first pair
            ' survives.
            Assert.Equal(New PointF() {New PointF(1, 5)}, cleaned)
        End Sub

        <Fact>
        Public Sub ClearEmptiesEveryCleanedCurve()
            Dim fan = ThreePointFan()
            fan.totalPressure = New Single() {100, 80, 50}
            fan.RestructureRawData()
            fan.clear()
            ' totalPressure was restructured before clear, so these arrays held data until then.
            Assert.Empty(fan.totalPressureCleaned)
            Assert.Empty(fan.totalPressureDerive)
        End Sub
    End Class
End Namespace
