Imports Xunit
Imports VentsimUI
Imports QualaTro

Namespace Dialogs
    ''' <summary>A service fan into the fan library, and library fans into duct fans.</summary>
    Public Class FanImportTests

        Private Shared Function ServiceFan(model As String) As RecommendFan.ApiFan
            Dim api As New RecommendFan.FanCatalogueApi()
            Return api.GetSingleFanPerformanceAsync(New RecommendFan.SingleFanRequest(model)).Result.ApiFan
        End Function

        ' The service's curve (m³/s, Pa) lands in the library in m³/s and kPa, under the next free
        ' number, with the model as its description and a circular tube of the wheel's diameter.
        <Fact>
        Public Sub AddApiFanPutsTheServiceCurveInTheLibrary()
            gDatabase = New VentsimData.clsVentsimDatabase
            Dim fan As VentsimObjects.Fan = New ApiFanImportUtility().AddApiFan(ServiceFan("AXM-1000"))
            Dim second As VentsimObjects.Fan = New ApiFanImportUtility().AddApiFan(ServiceFan("AXM-1400"))

            Assert.Equal({1, 2}, gDatabase.fanDatabase.fans.Select(Function(f) f.fanID))
            Assert.NotEqual(fan.GetValueX, second.GetValueX)
            Assert.Equal("AXM-1000", fan.fanData.description)
            Assert.Equal(1.0F, fan.fanData.tube_diameter_m)
            Assert.Equal(7, fan.fanData.curvePoints.Count)
            Assert.Equal(4.0, fan.fanData.curvePoints(1).volume_m3ps, 3)
            Assert.Equal(5.1, fan.fanData.curvePoints(1).pressure_kPa, 3)
            Assert.Equal(100.0F, fan.lowSpeed)
            Assert.True(New ApiFanImportUtility().IsExistingImportedFolder("AXM-1000"))
            Assert.False(New ApiFanImportUtility().IsExistingImportedFolder("AXM-2800"))
        End Sub

        Private Shared Function LibraryFan(shape As TubeShapeType, ParamArray curve As Single()()) As VentsimObjects.Fan
            Dim fan As New VentsimObjects.Fan(5, New VectorType(1, 2, 3), New Object)
            fan.fanData.tubeShape = shape
            fan.fanData.lowSpeed = 80
            fan.fanData.activeTimes = {0.0F, 100.0F}
            For Each p In curve
                fan.fanData.curvePoints.Add(New FanPointType With {.volume_m3ps = p(0), .pressure_kPa = p(1)})
            Next
            Return fan
        End Function

        ' Points of no flow or pressure are dropped, and of two points at one flow the first stays; a fan without data or with a tube that is not
        ' circular gets no duct fan; the duct fan keeps its own copy of the times.
        <Fact>
        Public Sub GetDuctFansConvertsCircularFansWithData()
            Dim fan = LibraryFan(TubeShapeType.Circular, {0, 0}, {4, 5.1F}, {8, 4.8F}, {8, 4.0F}, {12, 0.5F})
            Dim noData = LibraryFan(TubeShapeType.Circular)
            noData.fanData = Nothing
            Dim ducts = ConvertFansToDuctFans.GetDuctFans(New List(Of VentsimObjects.Fan) From {
                fan, noData, LibraryFan(TubeShapeType.Rectangular, {1, 1})})

            Assert.Single(ducts)
            Assert.Equal({4.0, 8.0, 12.0}, ducts(0).Points.Select(Function(p) p.x))
            Assert.Equal(4.8, ducts(0).Points(1).y, 3)
            Assert.Equal({5.0, 1.0, 2.0, 3.0, 80.0}, {ducts(0).FanID, ducts(0).X, ducts(0).Y, ducts(0).Z, ducts(0).Speed})
            Assert.Equal(fan.fanData.activeTimes, ducts(0).ActiveTimes)
            Assert.NotSame(fan.fanData.activeTimes, ducts(0).ActiveTimes)
            Assert.Equal(5, fan.fanData.curvePoints.Count)
        End Sub

        ' A curve that falls from its first point keeps all its points, from (0, 0); a curve that
        ' rises from its first point loses the points up to the first one no higher than it.
        <Fact>
        Public Sub GetDuctFansKeepsAFallingCurveAndCutsARise()
            Dim ducts = ConvertFansToDuctFans.GetDuctFans(New List(Of VentsimObjects.Fan) From {
                LibraryFan(TubeShapeType.Circular, {1, 3}, {2, 2}, {3, 1}),
                LibraryFan(TubeShapeType.Circular, {1, 2}, {2, 3}, {3, 1})})
            Assert.Equal({0.0, 1.0, 2.0, 3.0}, ducts(0).Points.Select(Function(p) p.x))
            Assert.Equal({0.0, 3.0, 2.0, 1.0}, ducts(0).Points.Select(Function(p) p.y))
            Assert.Equal({0.0, 1.0, 3.0}, ducts(1).Points.Select(Function(p) p.x))
            Assert.Equal({0.0, 2.0, 1.0}, ducts(1).Points.Select(Function(p) p.y))
        End Sub
    End Class
End Namespace
