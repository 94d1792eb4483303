Imports System.ComponentModel
Imports Xunit
Imports VentsimUI
Imports VentsimUI.GlobalizedPropertyGrid

Namespace UI
    ''' <summary>Settings classes over their stores, shown through GlobalizedObject.</summary>
    Public Class SettingsGridTests

        ''' <summary>
        ''' The page reads gSimEnvironment itself, so a store value set before the page is built
        ''' shows in the grid. The elevation must not appear as a row under its property name.
        ''' </summary>
        <Fact>
        Public Sub EnvironmentPageShowsStoreValuesInPropertyGrid()
            gSimEnvironment.WetFraction = 0.25
            Dim page As New clsSimEnvironment
            Using grid As New PropertyGrid
                grid.SelectedObject = page
                ' The grid starts on some selected item. Climbing Parent to the root and then
                ' taking the children of its children gives the property rows under every
                ' category.
                Dim root As GridItem = grid.SelectedGridItem
                While root.Parent IsNot Nothing
                    root = root.Parent
                End While
                Dim rows = root.GridItems.Cast(Of GridItem).SelectMany(Function(c) c.GridItems.Cast(Of GridItem)).ToList()
                Assert.Equal(0.25!, rows.Single(Function(r) r.Label = "WetnessFractionDefault").Value)
                Assert.DoesNotContain(rows, Function(r) r.Label = "elevationAboveSealevel")
            End Using
        End Sub

        <Fact>
        Public Sub EverySettingsPageShowsItsRows()
            ' Every concrete GlobalizedObject subclass that has a parameterless constructor is
            ' built and each browsable property is read, so any getter that throws fails the test;
            ' at least 20 such pages are expected.
            Dim pages = GetType(GlobalizedObject).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(GlobalizedObject)) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing).ToList()
            Assert.True(pages.Count >= 20)
            For Each t In pages
                Dim page = Activator.CreateInstance(t)
                For Each pd As PropertyDescriptor In TypeDescriptor.GetProperties(page, New Attribute() {BrowsableAttribute.Yes})
                    pd.GetValue(page)
                Next
                Assert.True(TypeDescriptor.GetProperties(page).Count > 0, t.Name)
            Next
        End Sub

        <Fact>
        Public Sub NegativeElevationIsRefused()
            ' The negative value is set inside ShownMessages. Afterwards the page must still read
            ' the stored 120, and cmnDB.Messages must hold a message containing ">= 0".
            gSimEnvironment.elevationAboveSealevel = 120
            Dim page As New clsSimEnvironment
            ShownMessages(Sub() page.elevationAboveSealevel = -5)
            Assert.Equal(120.0, page.elevationAboveSealevel)
            Assert.Contains(cmnDB.Messages, Function(m) m.Text.Contains(">= 0"))
        End Sub

        <Theory>
        <InlineData("abc", 101.3!)>
        <InlineData("-2", 101.3!)>
        <InlineData("95.5", 95.5!)>
        Public Sub SurfacePressureTakesOnlyAPositiveNumber(entry As String, stored As Single)
            ' The pressure arrives as text. "abc" is not a number and "-2" is not positive, so
            ' both leave 101.3 in the store, while "95.5" is stored as 95.5.
            gSimEnvironment.srfcAtmosphericPressure = 101.3
            Dim page As New clsSimEnvironment
            ShownMessages(Sub() page.SurfacePressureBarometric = entry)
            Assert.Equal(stored, gSimEnvironment.srfcAtmosphericPressure)
        End Sub

        <Fact>
        Public Sub SizePageStoresAndResetsThroughApplicationSettings()
            ' The page writes through to the application settings, read back here with CStg.
            ' Setting RESETME to True puts back the defaults 10 and 20.
            Dim page As New clsSizeSettings
            page.SizeNodes = 15
            page.MaximumSizeIcons = 30
            Assert.Equal(15!, CSng(CStg("SizeNodes")))
            page.RESETME = True
            Assert.Equal(10!, page.SizeNodes)
            Assert.Equal(20!, page.MaximumSizeIcons)
        End Sub

        <Fact>
        Public Sub DynamicPageKeepsCountsInRange()
            ' Out-of-range counts are clamped: -3 divisions becomes 0 and 0 iterations becomes 1.
            ' A brand-new page reading 30 shows the increment outlives the page instance.
            Dim page As New clsSimDynamic
            page.MaximumAirwayDivisions = -3
            page.DynamicAirMaxIterations = 0
            page.MaximumCalculationIncrement = 30
            Assert.Equal(0, page.MaximumAirwayDivisions)
            Assert.Equal(1, page.DynamicAirMaxIterations)
            Assert.Equal(30, New clsSimDynamic().MaximumCalculationIncrement)
        End Sub

        <Theory>
        <InlineData(True, "Yes")>
        <InlineData(False, "No")>
        Public Sub YesNoConverterRoundTrips(value As Boolean, text As String)
            ' The converter maps True and False to "Yes" and "No" and back again.
            Dim c As New YesNoTypeConverter
            Assert.Equal(text, c.ConvertTo(Nothing, Nothing, value, GetType(String)))
            Assert.Equal(value, c.ConvertFrom(Nothing, Nothing, text))
        End Sub

        <Fact>
        Public Sub ColourResetPutsBackDefaults()
            ' ResetCommonVariables moves SnapTolerance from 3 back to its default of 10.
            SysSet.Controls.SnapTolerance = 3
            SysSet.Controls.ResetCommonVariables()
            Assert.Equal(10!, SysSet.Controls.SnapTolerance)
        End Sub

        ' Reset puts back the declared default, and the grid then shows the row as unchanged.
        <Theory>
        <InlineData(GetType(clsRenderSettings), "TransparencyDimming", 0.15F)>
        <InlineData(GetType(clsMainSettings), "AutoBackupTime", 5.0F)>
        <InlineData(GetType(clsSimVentilationAirMethane), "FlaringEfficiency", "95")>
        <InlineData(GetType(clsCoordinates), "CoordinateRangeEasting", "0")>
        <InlineData(GetType(clsEscapeRouteSettings), "SmokeFactor", 1.4F)>
        <InlineData(GetType(clsSimEnvironment), "RockDensity", "2700")>
        <InlineData(GetType(clsSimHeat), "HeatDivisionsMin", 0)>
        Public Sub ResetGivesTheDefaultTheGridShowsAsUnchanged(pageType As Type, name As String, expected As Object)
            ' The expected values are Single, String or Integer to match each property's own type,
            ' because Assert.Equal on Object goes through Equals. ShouldSerializeValue being False
            ' is what the grid reads as an unchanged row.
            Dim page = Activator.CreateInstance(pageType)
            Dim pd = TypeDescriptor.GetProperties(page)(name)
            pd.ResetValue(page)
            Assert.Equal(expected, pd.GetValue(page))
            Assert.False(pd.ShouldSerializeValue(page))
        End Sub

        <Fact>
        Public Sub RadonDcfEditWithoutEnvironmentDataIsLeftOut()
            ' EnvirData is saved and put back in Finally so later tests still see it. While it is
            ' Nothing, setting RadonDCF to 12 has no effect and the getter gives 0.
            Dim saved = GStudy.EnvirData
            GStudy.EnvirData = Nothing
            Try
                Dim page As New clsSimRadon
                page.RadonDCF = 12
                Assert.Equal(0!, page.RadonDCF)
            Finally
                GStudy.EnvirData = saved
            End Try
        End Sub

    End Class
End Namespace
