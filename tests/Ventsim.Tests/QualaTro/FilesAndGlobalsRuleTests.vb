Imports System.Drawing
Imports QualaTro
Imports QualaTro.SortCustom
Imports Xunit

Namespace QualaTro
    ''' <summary>Rules and branches of favourites, references, live-view files, globals, icons.</summary>
    Public Class FilesAndGlobalsRuleTests

        <Fact>
        Public Sub FavouriteWithoutItemsReadsBackEmpty()
            ' A favourite with no items writes a line ending in a tab. Its clone has an empty item
            ' list and keeps Name and SpecificallyVisible, while TextType, never set here, reads
            ' True.
            Dim f As New FavouriteType With {.Name = "Empty", .SpecificallyVisible = True}
            Assert.EndsWith(vbTab, f.ToFileString(0))
            Dim c = f.Clone()
            Assert.Empty(c.ItemList)
            Assert.Equal("Empty", c.Name)
            Assert.True(c.SpecificallyVisible And c.TextType)
            Assert.Equal("New favourite", New FavouriteType().Name)
        End Sub

        <Fact>
        Public Sub ShortReferenceTextStringThrows()
            ' A save string of three Chr(2)-separated fields, where the full string read elsewhere
            ' has eight, makes FromSaveString throw IndexOutOfRangeException rather than fill in
            ' defaults.
            Assert.Throws(Of IndexOutOfRangeException)(Sub() Call New ReferenceText().FromSaveString("1" & Chr(2) & "0"))
        End Sub

        <Fact>
        Public Sub LayerReadsItsFieldsAndFindsElementsByIndex()
            Dim layer As New ReferenceLayer("x")
            ' FromString1 reads a twelve-field row. The test expects the layer name from position
            ' 1, Remove from the "True" at position 5 and BaseColor from the last field.
            layer.FromString1({"plan.png", "Plan A", "", "", "", "True", "", "", "", "", "False", "255"})
            Assert.Equal("Plan A", layer.LayerName.ToString)
            Assert.True(layer.Remove)
            Assert.False(layer.Hidden)
            Assert.Equal(255, layer.BaseColor)
            layer.Elements2D = New List(Of ReferenceElement) From {New ReferenceLine With {.Index = 4}}
            ' The lookup matches the element's own Index, 4, not its list position 0; an index
            ' that no element carries gives Nothing.
            Assert.Same(layer.Elements2D(0), layer.GetReferenceElement(New ReferenceIndex(0, ReferenceElementType.LINE, 4)))
            Assert.Null(layer.GetReferenceElement(ReferenceElementType.LINE, 5))
        End Sub

        <Fact>
        Public Sub ElementStageBitsAndStageZero()
            Dim e As New ReferenceLine
            ' A new element reports itself in each of the first three stages. After SetStage(2,
            ' True) only stage 2 is listed, yet IsInStage(0) still answers True.
            Assert.Equal({1, 1, 1}, e.GetAllStages().Take(3).ToArray())
            e.SetStage(2, True)
            Assert.True(e.IsInStage(2) And e.IsInStage(0))
            Assert.False(e.IsInStage(1))
            Assert.Equal({0, 1, 0}, e.GetAllStages().Take(3).ToArray())
            e.SetStage(2, False)
            ' Clearing the only stage that was set leaves Stage at 0L.
            Assert.Equal(0L, e.Stage)
        End Sub

        <Fact>
        Public Sub LiveViewReadKeepsAbsentKeysAndIgnoresOthers()
            Dim c As New LiveViewDataConnector With {.connectTableName = "readings", .connectSQLType = 2}
            ' Lines are Key=Value. An unknown key is skipped, a key that is absent leaves its
            ' field as it was, and an unrecognised value for ConnectType throws ArgumentException.
            c.FileFromString({"Unrelated=1", "ConnectSQLType=7"})
            Assert.Equal("readings", c.connectTableName)
            Assert.Equal(7, c.connectSQLType)
            Assert.Throws(Of ArgumentException)(Sub() c.FileFromString({"ConnectType=Modem"}))
        End Sub

        <Fact>
        Public Sub LiveViewSchemaLinesNameTheMappedColumns()
            Dim c As New LiveViewDataConnector
            c.SchemaStandard = New SensorSchemaType With {.SensorID = "ID", .RawData = "Raw"}
            ' A SensorSchema line set to True marks that column mapped and copies its name from
            ' SchemaStandard; one set to False leaves the name Nothing.
            c.FileFromString({"SensorSchemaSensorID=True", "SensorSchemaRawData=False"})
            Assert.True(c.SchemaMapped.SensorID)
            Assert.Equal("ID", c.SchemaNames.SensorID)
            Assert.Null(c.SchemaNames.RawData)
        End Sub

        <Theory>
        <InlineData("a/b:c.txt", "abctxt")>
        <InlineData("Main_Shaft-2 +B", "Main_Shaft-2 +B")>
        Public Sub FileSafeStringKeepsOnlySafeCharacters(text As String, expected As String)
            ' The conversion drops slashes, colons and dots, and keeps letters, digits,
            ' underscores, hyphens, spaces and plus signs.
            Assert.Equal(expected, CType(CType(text, TypeStringFileSafe), String))
        End Sub

        <Fact>
        Public Sub TextItemStageLocksUntilCheckedFirst()
            Dim t As New TypeTextItem(0, 0, 1)
            ' The first SetStage call sets Stage to 10. A later two-argument call no longer
            ' changes it; only the call with the third argument True moves the item into stage 2
            ' and out of stage 1.
            t.SetStage(1, True)
            Assert.Equal(10L, t.Stage)
            Assert.True(t.IsInStage(1) And t.IsInOtherStage(0))
            t.SetStage(2, True)
            Assert.Equal(10L, t.Stage)
            t.SetStage(2, True, True)
            Assert.True(t.IsInStage(2) And t.IsExclusivelyInStage(0))
            Assert.False(t.IsInStage(1))
        End Sub

        <Fact>
        Public Sub TextItemExcludedFromAStageItIsNotInStaysOutOfIt()
            Dim t As New TypeTextItem(0, 0, 1)
            ' Once the item is set in stage 0 with the third argument, clearing stage 1, which it
            ' is not in, leaves it out of stage 1.
            t.SetStage(0, True, True)
            t.SetStage(1, False)
            Assert.False(t.IsInStage(1))
        End Sub

        <Fact>
        Public Sub TextItemInOneStageWithoutCheckReadsThatStagesOldNumber()
            Dim t As New TypeTextItem(0, 0, 1)
            t.SetStage(0, True)
            Assert.Equal(3, t.StageBackwardsCompatible)
            t.Stage = 10
            Assert.Equal(5, t.StageBackwardsCompatible)
        End Sub

        <Fact>
        Public Sub ComparersOrderAsDocumented()
            Dim pts As New List(Of Point) From {New Point(2, 1), New Point(1, 5), New Point(0, 5)}
            ' The expected order fits ascending X. It also fits descending Y with X breaking ties,
            ' and these three points do not tell the two apart.
            pts.Sort(New SortPoints)
            Assert.Equal({New Point(0, 5), New Point(1, 5), New Point(2, 1)}, pts.ToArray())
            Dim p4 As New List(Of Point4F) From {New Point4F With {.Dimension = 2, .Value = 5}, New Point4F With {.Dimension = 1, .Value = 9}, New Point4F With {.Dimension = 1, .Value = 3}}
            ' Sorts by Dimension first and by Value within a dimension: (1, 3), (1, 9), (2, 5)
            ' gives values 3, 9, 5.
            p4.Sort(New SortPoint4F_FullHiLow)
            Assert.Equal({3.0F, 9.0F, 5.0F}, p4.Select(Function(p) p.Value).ToArray())
        End Sub

        <Fact>
        Public Sub GasCountsAndIndexesFollowTheModelExtension()
            ' The silicon index is compared with the gasNames member's value, so it follows the
            ' enum; the count 20 and the HCN mass-flow index 0 are fixed numbers.
            Assert.Equal(20, GetNumberOfSimulableGases())
            Assert.Equal(CInt(gasNames.SIL), GetIndexOfSiliconConcentration())
            Assert.Equal(0, GetIndexOfHCNMassFlow())
        End Sub

        <Fact>
        Public Sub IconLookupsMissGracefullyAndANewNameAddsTheIcon()
            ' The only icon, "a", has no frames. A negative index and an unknown name both give
            ' Nothing, and AddPicture with the new name "b" adds an icon whose image is the
            ' 8-pixel bitmap written to the temp file.
            Dim icons As New clsIcons With {.icons = New List(Of IconPicture) From {New IconPicture With {.Name = "a"}}}
            Assert.Null(icons.GetImage(-1))
            Assert.Null(icons.GetImage("b", 0))
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "qt_icon_b.png")
            Using b As New Bitmap(8, 8)
                b.Save(file, Imaging.ImageFormat.Png)
            End Using
            icons.AddPicture(file, "b")
            Assert.Equal(8, icons.GetImage("b", 0).Width)
        End Sub


        <Fact>
        Public Sub IconResetSkipsEmptySlotsAndIconWithoutFramesGivesNoImage()
            ' An icon whose frame list is empty gives no image by name or by index. After Reset
            ' and ResetTextures(False), its textures are Nothing.
            Dim icons As New clsIcons With {.icons = New List(Of IconPicture) From {New IconPicture With {.Name = "a", .textures = New IconFrameList}}}
            Assert.Null(icons.GetImage("a", 0))
            Assert.Null(icons.GetImage(0))
            icons.Reset()
            icons.ResetTextures(False)
            Assert.Null(icons.icons(0).textures)
        End Sub

        <Fact>
        Public Sub TextItemWithoutLinkedAirwaysIncludesNone()
            Dim t As New TypeTextItem(0, 0, 1)
            ' RemoveGuid on an item with no linked airways does not throw, and no Guid counts as
            ' included.
            t.RemoveGuid(Guid.NewGuid())
            Assert.False(t.IsIncluded(Guid.NewGuid()))
            Assert.Empty(t.AirwayGuids())
        End Sub

        <Fact>
        Public Sub HeatEventsCompareByTheirFields()
            Dim a As New typeHeatEvent With {.eventName = "Fire", .startTime = 60}
            ' b = a copies the value, so changing b.startTime leaves a as it was. The = and <>
            ' operators then compare the fields and disagree once startTime differs.
            Dim b = a
            Assert.True(a = b And Not a <> b)
            b.startTime = 90
            Assert.True(a <> b And Not a = b)
        End Sub

        <Fact>
        Public Sub RegulatorSavesItsFlowWithAPointInAnyCulture()
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Try
                ' de-DE writes 12.5 as 12,5, so the expected point shows that the save line
                ' ignores the thread culture. The culture is put back in Finally because it stays
                ' set on the thread for the tests that run after this one.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                Dim r As New Global.QualaTro.v_RegulatorAirway With {.type = eVSMFileSave_RegulatorAirways.Height, .TargetFlowRate = 12.5}
                Assert.Equal("  3  12.5  fk", r.ToStringSave(0))
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Sub

    End Class
End Namespace
