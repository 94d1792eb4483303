Imports System.ComponentModel
Imports Xunit
Imports VentsimUI
Imports VentsimObjects
Imports DevExpress.XtraVerticalGrid
Imports Id = VentsimUI.SyncContaminantPropertyPage.ContaminantPropertyPage
Imports AirwayId = VentsimUI.SyncAirwayPropertyPage.AirwayPropertyPage

Namespace UI.DevExpressDialogs
    ''' <summary>An airway's contaminant release shown on the contaminant page, edited and saved back.</summary>
    Public Class ContaminantPageTests

        Private ReadOnly _grid As New PropertyGridControl

        ''' <summary>
        ''' Contaminant ids are mapped into the airway's property keys under the Contamination page,
        ''' so they cannot meet the airway page's ids.
        ''' </summary>
        Private Shared Function Key(id As Id) As Integer
            Return MiscFunctions.AirwayPropertyKey(PropertyPageId.Contamination, id)
        End Function

        ''' <summary>A 2 m hydraulic diameter airway 100 m long releasing 20 ppm.</summary>
        Private Shared Function MakeAirway() As Airway
            Dim airway As New Airway
            airway.SetProperty(AirwayId.Name, "Decline")
            airway.SetProperty(AirwayId.Length, 100.0F)
            ' An area of 4 and a perimeter of 8 give a hydraulic diameter of 4 × 4 / 8 = 2 m,
            ' which the injection uses.
            airway.SetProperty(AirwayId.Area, 4.0F)
            airway.SetProperty(AirwayId.Perimeter, 8.0F)
            airway.SetProperty(Key(Id.ContaminantStatus), True)
            airway.SetProperty(Key(Id.ContaminantConcentration), 20.0F)
            airway.SetProperty(Key(Id.ContaminantInjection), 0.0F)
            airway.SetProperty(Key(Id.DispersionFactor), 1.0F)
            ' The airway is selected in a fresh model, as the pages save to the selection.
            SharedData.TheModel = New VentSimModel
            SharedData.TheModel.EditAirways.SelectedAirways.Add(airway)
            Return airway
        End Function

        ''' <summary>Loads the page for the airway, as its host does, and gives the rows shown.</summary>
        Private Function Shown(page As IVPropertyPage, pageId As PropertyPageId, airway As Airway) As PropertyDescriptorCollection
            ' Every page in a test uses the same grid, so the rows read are those of the page
            ' loaded last.
            page.PropertyGridControl = _grid
            ' PageId tells the collection which page's properties it holds.
            Dim properties As New AirwayProperties With {.PageId = pageId}
            properties.AirwayZero = properties.RestrictCollection(airway)
            page.LoadProperties(properties)
            Return TypeDescriptor.GetProperties(_grid.SelectedObject)
        End Function

        <Fact>
        Public Sub ContaminantShownEditedSavedAndInjectionComputed()
            Dim airway = MakeAirway()
            Dim page As New SyncContaminantPropertyPage
            Dim rows = Shown(page, PropertyPageId.Contamination, airway)
            ' The four contaminant rows must appear in this order.
            Assert.Equal({"ContaminantStatus", "ContaminantConcentration", "ContaminantInjection", "DispersionFactor"}, rows.Cast(Of PropertyDescriptor).Select(Function(r) r.Name))
            Assert.Equal(20.0F, rows("ContaminantConcentration").GetValue(_grid.SelectedObject))

            ' Only the concentration is edited, and SaveProperties recomputes the injection from
            ' it.
            rows("ContaminantConcentration").SetValue(_grid.SelectedObject, 50.0F)
            page.SaveProperties()
            Assert.Equal(50.0F, airway.GetProperty(Of Single)(Key(Id.ContaminantConcentration), 0))
            ' 50 ppm × 2 m × 100 m
            Assert.Equal(10000.0F, airway.GetProperty(Of Single)(Key(Id.ContaminantInjection), 0))
        End Sub

        ''' <summary>Both pages' ids start at 0: each page shows and saves its own property 0.</summary>
        <Fact>
        Public Sub AirwayAndContaminantPagesKeepTheirOwnValues()
            Dim airway = MakeAirway()
            Dim rows = Shown(New SyncAirwayPropertyPage, PropertyPageId.Airway, airway)
            ' The airway page reads Name from the unmapped AirwayId.Name key.
            Assert.Equal("Decline", rows("Name").GetValue(_grid.SelectedObject))

            Dim page As New SyncContaminantPropertyPage
            rows = Shown(page, PropertyPageId.Contamination, airway)
            ' ContaminantStatus is saved through its mapped key, so Name must be unchanged
            ' afterwards.
            rows("ContaminantStatus").SetValue(_grid.SelectedObject, False)
            page.SaveProperties()
            Assert.Equal("Decline", airway.GetProperty(Of String)(AirwayId.Name, Nothing))
            ' The −1 default would show a missing value. With the release off, the injection must
            ' be a stored 0.
            Assert.Equal(0.0F, airway.GetProperty(Of Single)(Key(Id.ContaminantInjection), -1))
        End Sub

    End Class
End Namespace
