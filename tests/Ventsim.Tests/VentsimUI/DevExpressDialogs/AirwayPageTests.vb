Imports System.ComponentModel
Imports System.Windows.Forms
Imports Xunit
Imports VentsimUI
Imports VentsimObjects
Imports DevExpress.XtraVerticalGrid
Imports Id = VentsimUI.SyncAirwayPropertyPage.AirwayPropertyPage

Namespace UI.DevExpressDialogs
    ''' <summary>An airway's properties shown on the airway page and an edit written back.</summary>
    Public Class AirwayPageTests

        ''' <summary>
        ''' xUnit builds a new test class for each test, so every test gets its own grid, page and
        ''' properties.
        ''' </summary>
        Private ReadOnly _grid As New PropertyGridControl
        Private ReadOnly _page As New SyncAirwayPropertyPage With {.PropertyGridControl = _grid}
        Private ReadOnly _properties As New AirwayProperties

        ''' <summary>
        ''' Only Name, Width and Height are set, which is why the page shows three rows.
        ''' </summary>
        Private Shared Function MakeAirway(width As Single, height As Single) As Airway
            Dim airway As New Airway
            airway.SetProperty(Id.Name, "Main drive")
            airway.SetProperty(Id.Width, width)
            airway.SetProperty(Id.Height, height)
            Return airway
        End Function

        ''' <summary>Selects the airways and loads the page for the first, as its host does.</summary>
        Private Function Shown(ParamArray airways As Airway()) As PropertyDescriptorCollection
            ' Each call replaces the shared model, so the selection holds just these airways.
            SharedData.TheModel = New VentSimModel
            SharedData.TheModel.EditAirways.SelectedAirways.AddRange(airways)
            ' The first airway gives the AirwayZero collection that the page loads from.
            _properties.AirwayZero = _properties.RestrictCollection(airways(0))
            CType(_page, IVPropertyPage).LoadProperties(_properties)
            ' The rows come from the grid's selected object, so they are the property descriptors
            ' the page put there.
            Return TypeDescriptor.GetProperties(_grid.SelectedObject)
        End Function

        <Fact>
        Public Sub AirwayPropertiesShownAndEditSavedBack()
            Dim airway = MakeAirway(5.5F, 4.0F)
            Using form As New System.Windows.Forms.Form
                form.Controls.Add(_grid)
                form.Show()
                Dim rows = Shown(airway)
                Dim root = _grid.SelectedGridItem
                ' This walks up to the root item. Its children are categories, and their children
                ' are the property rows.
                While root.Parent IsNot Nothing : root = root.Parent : End While
                Dim shownItems = root.GridItems.Cast(Of GridItem).SelectMany(Function(c) c.GridItems.Cast(Of GridItem))
                ' The labels are sorted only so that the comparison does not depend on category
                ' order.
                Assert.Equal({"Height", "Name", "Width"}, shownItems.Select(Function(i) i.Label).OrderBy(Function(l) l))
                Assert.Equal(5.5F, shownItems.First(Function(i) i.Label = "Width").Value)

                ' The edit goes through the row's descriptor and reaches the airway only on
                ' SaveProperties. Height is not edited, so it stays 4.0.
                rows("Width").SetValue(_grid.SelectedObject, 6.25F)
                _page.SaveProperties()
                Assert.Equal(6.25F, airway.GetProperty(Of Single)(Id.Width, 0))
                Assert.Equal(4.0F, airway.GetProperty(Of Single)(Id.Height, 0))
            End Using
        End Sub

        <Fact>
        Public Sub MultipleSelectionShowsOnlyIdenticalValuesAndSavesToEach()
            ' Width differs (5 and 6) and Height matches (4).
            Dim first = MakeAirway(5.0F, 4.0F), second = MakeAirway(6.0F, 4.0F)
            Shown(first, second)
            ' Width differs between the two airways, so it is dropped, leaving Name and Height.
            _page.MarkNonIdenticalProperties(first, _properties)
            Dim rows = TypeDescriptor.GetProperties(_grid.SelectedObject)
            Assert.Equal({"Name", "Height"}, rows.Cast(Of PropertyDescriptor).Select(Function(r) r.Name))

            rows("Height").SetValue(_grid.SelectedObject, 3.5F)
            _page.SaveProperties()
            ' The saved Height reaches both selected airways, and each keeps its own Width.
            Assert.Equal({3.5F, 3.5F}, {first, second}.Select(Function(a) a.GetProperty(Of Single)(Id.Height, 0)))
            Assert.Equal({5.0F, 6.0F}, {first, second}.Select(Function(a) a.GetProperty(Of Single)(Id.Width, 0)))
        End Sub

        <Fact>
        Public Sub EmptySelectionLeavesTheGridAsItWas()
            Dim airway = MakeAirway(5.0F, 4.0F)
            Dim shownBefore = Shown(airway).Count
            ' With the selection cleared, marking must leave all three rows in place.
            SharedData.TheModel.EditAirways.SelectedAirways.Clear()
            _page.MarkNonIdenticalProperties(airway, _properties)
            Assert.Equal(3, shownBefore)
            Assert.Equal(shownBefore, TypeDescriptor.GetProperties(_grid.SelectedObject).Count)
        End Sub

        <Fact>
        Public Sub ReadOnlyPropertyRefusesAnEdit()
            ' The value is read-only, so setting 40 is ignored: the value stays 12 and nothing is
            ' marked dirty.
            Dim pd As New PropertyGridPropertyDescriptor(Id.IndexNumber, "IndexNumber") With {.IsReadonlyProperty = True}
            pd.InitialiseInteger(12)
            pd.SetValue(Nothing, 40)
            Assert.True(pd.IsReadOnly)
            Assert.Equal(12, pd.GetValue(Nothing))
            Assert.False(pd.IsDirty())
        End Sub

    End Class
End Namespace
