' Implements IVPropertyPage for the fire page of the airway property editor, storing the
' AirwayProperties, PropertyGridControl and expanded-row dictionary it is given and returning them
' through the matching properties. GetPropertiesDefinition returns Nothing and every other member
' has an empty body. No call order is required, and calling them leaves the page and any airway
' list passed in unchanged.
Imports DevExpress.XtraVerticalGrid
Imports VentsimObjects
Imports VentsimObjects.Presets
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects.Annotations.Fire.GasExp


Public Class SyncFirePropertyPage
    Implements IVPropertyPage

    ''' <summary>
    ''' Values follow declaration order from zero: FireStatus is 0, Help is 3, Escape_NoThoroughfare
    ''' is 6 and Escape_ColourByRefugeBayDistance is 13. These differ from the same-named members of
    ''' the fire-and-safety enum, where Escape_NoThoroughfare is 9, so the two enums cannot be
    ''' converted into each other by number.
    ''' </summary>
    Public Enum FirePropertyPage
        FireStatus
        MonitorEvents
        FirePreset
        Help
        GasExplosion_BlastOverpressure
        CavingBlast_Connection
        Escape_NoThoroughfare
        Escape_PreferredEscapeRoute
        Escape_ColourByPreferredEscapeRouteAndThoroughFare
        Escape_RefugeBay
        Escape_RefugeBayName
        Escape_RefugeBayWorkerCapacity
        Escape_RefugeBayOutOfOrder
        Escape_ColourByRefugeBayDistance
    End Enum

    ''' <summary>
    ''' Both fields start as Nothing and are changed only through the property setters below.
    ''' </summary>
    Dim abstractProperties As AirwayProperties
    Dim gridProperties As PropertyGridControl

    Public Property AirwayProperties() As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Set(value As AirwayProperties)
            abstractProperties = Value
        End Set


        Get
            Return abstractProperties
        End Get
    End Property

    Public Property PropertyGridControl() As PropertyGridControl _
    Implements IVPropertyPage.PropertyGridControl
        Set(value As PropertyGridControl)
            gridProperties = Value
        End Set

        Get
            Return gridProperties
        End Get
    End Property

    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection _
        Implements IVPropertyPage.GetPropertiesDefinition

        Return Nothing
    End Function


    Protected Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties


    End Sub

    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
    End Sub


    ''' <summary>
    ''' Backing store for ExpandedRows; it is Nothing until the property is set.
    ''' </summary>
    Dim listExpandedpropertiesForAirFire As Dictionary(Of String, Boolean)

    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Set(value As Dictionary(Of String, Boolean))
            listExpandedpropertiesForAirFire = value
        End Set

        Get
            Return listExpandedpropertiesForAirFire
        End Get
    End Property

    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
    End Sub

    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub

    Private Sub completeAirFiresSave(ByRef airways As List(Of Airway))

    End Sub

    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))

    End Sub

    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)
    End Sub

    ''' <summary>
    ''' Runs when certain properties are changed in the fire page.
    ''' </summary>
    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)
    End Sub

    ''' <summary>
    ''' Omitting the argument passes PresetType.None.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional presetType As PresetType = PresetType.None)
    End Sub

End Class
