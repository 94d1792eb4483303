Imports System.Drawing
Imports System.IO
Imports QualaTro
Imports Xunit

Namespace QualaTro
    ''' <summary>One test each of units, curve fitting, geometry, psychrometrics, favourites, references, live-view files, file types and icons, through the part's own code.</summary>
    Public Class UnitsMathsAndFilesTests

        ''' <summary>
        ''' Base unit C with conversion F (factor 1.8, offset 32), shared with
        ''' UnitsAndMathsRuleTests through Friend Shared.
        ''' </summary>
        Friend Shared Function Celsius() As TypeUnits
            Return New TypeUnits("Temperature", "C", "F", 1.8F, 32, 1, 1)
        End Function

        <Fact>
        Public Sub TemperatureShowsInFahrenheitAndEntersBack()
            Dim u = Celsius()
            u.ConversionSetting = 1
            ' 20 * 1.8 + 32 = 68, and enter inverts it: (68 - 32) / 1.8 = 20. The expected text is
            ' built with ToString("f1"), so it matches in any culture.
            Assert.Equal(68.0.ToString("f1") & " F", u.extractS(20.0F))
            Assert.Equal(20.0F, u.enter(68.0F), 3)
            Assert.Equal("1", u.DecimalString)
        End Sub

        <Fact>
        Public Sub LeastSquaresFitsQuadratic()
            Dim pts = New List(Of (x As Double, y As Double)) From {(0, 1), (1, 3), (2, 7), (3, 13)}
            ' The points lie on y = x² + x + 1 (0→1, 1→3, 2→7, 3→13), so the degree 2 fit gives
            ' all ones. Rounding to 9 places absorbs floating error.
            Dim c = Maths.FindPolynomialLeastSquaresFit(pts, 2)
            Assert.Equal({1.0, 1.0, 1.0}, c.Select(Function(v) Math.Round(v, 9)).ToArray())
        End Sub

        <Fact>
        Public Sub FreeAirVolumeAndPointToSegment()
            Dim m As New Maths
            Assert.Equal(2.0F, m.GetFreeAirVolume(760, 1, 0), 5)
            ' The point (5,3) sits above the segment's middle, so the distance is 3 and the
            ' nearest point has X 5.
            Dim info = m.DistancePointLine3D(New SharpDX.Vector3(5, 3, 0), New linesegment3d(New vectordbl3(0, 0, 0), New vectordbl3(10, 0, 0)))
            Assert.Equal(3.0F, info.distance, 4)
            Assert.Equal(5.0F, info.location.X, 4)
        End Sub

        ' Hot air (35 C dry bulb): one 0.05 C step can jump over the whole accuracy band, and the
        ' search must still stop at the target.
        <Theory>
        <InlineData(20.0, 30.0, 19.9, 20.1)>
        <InlineData(30.025, 35.0, 29.95, 30.1)>
        Public Sub WetBulbForMoistureOfKnownAir(wetBulb As Double, dryBulb As Double, low As Double, high As Double)
            Dim m As New Maths
            ' Round trip: the moisture of air with a known wet bulb is found, and the search then
            ' goes back from that moisture to the wet bulb, within tolerance 0.00005.
            Dim air = m.PsycroGetTemps(wetBulb, dryBulb, 101325, 0, 0)
            Dim found = m.PsychroGetWBForConstantMoisture(dryBulb, 101325, air.Xmoist, 0.00005)
            Assert.InRange(found.wetBulb, low, high)
        End Sub

        <Fact>
        Public Sub FavouriteLineReadsBackEqual()
            Dim f As New FavouriteType("Shafts", {5, 7, 11}) With {.Sort = 2.5F, .ColorType = True, .TextType = False}
            Dim g As New FavouriteType
            ' Reading a favourite's line and writing it again gives the same line, with items,
            ' ColorType and TextType kept.
            g.FromFileString(f.ToFileString(3))
            Assert.Equal(f.ToFileString(3), g.ToFileString(3))
            Assert.Equal({5, 7, 11}, g.ItemList.ToArray())
            Assert.True(g.ColorType)
            Assert.False(g.TextType)
        End Sub

        <Fact>
        Public Sub ReferenceTextAndLayerLoad()
            Dim t As New ReferenceText
            ' Eight Chr(2)-separated fields; the test expects the horizontal mode Center from
            ' them, and the clone keeps TextString.
            t.FromSaveString(String.Join(Chr(2), {"2", "1", "2", "3", "4", "45", "Portal", "255"}))
            Assert.Equal(ReferenceText.HORIZONTAL_MODE.Center, t.HorizontalMode)
            Assert.Equal("Portal", t.Clone().TextString)

            Dim file = Path.Combine(Path.GetTempPath(), "qt_layer.png")
            Using b As New Bitmap(80, 40)
                b.Save(file, Imaging.ImageFormat.Png)
            End Using
            Dim layer As New ReferenceLayer("plan")
            ' The two loaders open the file as a Bitmap and return Nothing. An 80 by 40 picture
            ' gives aspect ratio 80 / 40 = 2 and texture scale 80, its width.
            layer.LoadNewPicture(Nothing, file, Nothing, "", Nothing, Function(i, o) New Bitmap(i), Function(i, d) Nothing)
            Assert.Equal(2.0F, layer.AspectRatio)
            Assert.Equal(80.0F, layer.TextureScale)
            ' The layer name taken from the file name lacks the dot before "png".
            Assert.EndsWith("qt_layerpng", layer.Clone().LayerName.ToString)
        End Sub

        <Fact>
        Public Sub LiveViewSettingsReadBackEqual()
            Dim c As New LiveViewDataConnector With {.connectType = LiveViewDataConnector.typeConnection.SQL, .connectServerName = "localhost",
                .connectPassWord = "s3cret", .connectFilterDateFrom = New Date(2024, 3, 1), .connectEncoding = 65001, .connectFirstRow = False}
            ' The saved lines must not hold the password as plain text, yet reading them back
            ' restores it, and writing again gives identical lines.
            Dim lines = c.FileToString()
            Assert.DoesNotContain(lines, Function(l) l.Contains("s3cret"))
            Dim d = New LiveViewDataConnector().FileFromString(lines)
            Assert.Equal(lines, d.FileToString())
            Assert.Equal("s3cret", d.connectPassWord)
        End Sub

        <Fact>
        Public Sub FileTypesAndGasIndexes()
            Assert.Equal(".vsmx", ModelExtension)
            Assert.Equal("Model Files|*.vsmx|Text File|*.txt", SaveFileTypes)
            ' Open types are description|pattern pairs, so half the split parts, 5, is the number
            ' of file types.
            Assert.Equal(5, OpenFileTypes.Split("|"c).Length \ 2)
            Assert.Equal(CInt(gasNames.HCN), GetIndexOfHCNConcentration())
        End Sub

        <Fact>
        Public Sub IconAddedFromFileGivesImageAndIsSaved()
            Dim dir = Path.Combine(Path.GetTempPath(), "qt_icons" & Path.DirectorySeparatorChar)
            Directory.CreateDirectory(dir)
            Dim file = dir & "fan.png"
            Using b As New Bitmap(32, 32)
                b.Save(file, Imaging.ImageFormat.Png)
            End Using
            Dim icons As New clsIcons With {.icons = New List(Of IconPicture)}
            ' A hundred named icons are added first, so "icon100" is the last of them.
            For i = 1 To 100
                icons.icons.Add(New IconPicture With {.Name = "icon" & i})
            Next
            ' AddPicture with the existing name "icon100" and size 16 is expected to give a 16 by
            ' 16 image from the 32 by 32 file. SaveIconsToFiles then writes icon100.himg into the
            ' folder.
            icons.AddPicture(file, "icon100", 16)
            Assert.Equal(New Size(16, 16), icons.GetImage("icon100", 0).Size)
            Assert.True(icons.SaveIconsToFiles(dir))
            Assert.True(IO.File.Exists(dir & "icon100.himg"))
        End Sub

    End Class
End Namespace
