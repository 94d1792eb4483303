' Implements IVPropertyPage for the fire-and-safety page of the airway property editor. It keeps
' the AirwayProperties, the PropertyGridControl and the expanded-row dictionary it is given, and
' returns each one unchanged through the matching property. GetPropertiesDefinition returns
' Nothing. The load, refresh, save, stage-save, marking and change-handling members have empty
' bodies, so calling them in any order leaves the page state and any airways passed in as they
' were.
Imports DevExpress.XtraVerticalGrid
Imports System.ComponentModel

Imports VentsimObjects
Imports VentsimObjects.Presets
Imports VentsimObjects.Presets.IPreset

Public Class SyncFireAndSafetyProperties
    Implements IVPropertyPage


    ''' <summary>
    ''' Members take default values in declaration order starting at zero, so FireStatus is 0,
    ''' ReportSmoke is 7 and Escape_RefugeBayOutOfOrder is 14. Inserting a member shifts the value
    ''' of every member after it.
    ''' </summary>
    Public Enum FireAndSafetyPropertyPage
        FireStatus
        MonitorEvents
        FirePreset
        ContaminantConcentration 'With Fire And Safety Properties
        ContaminantInjection 'With Fire And Safety Properties

        ContaminantDustConcentration 'With Fire And Safety Properties
        ContaminantDustInjection 'With Fire And Safety Properties

        ReportSmoke
        ReportFresh

        Escape_NoThoroughfare
        Escape_PreferredEscapeRoute
        Escape_RefugeBay
        Escape_RefugeBayName
        Escape_RefugeBayWorkerCapacity
        Escape_RefugeBayOutOfOrder

    End Enum

    ''' <summary>
    ''' Backing fields for the two interface properties; both stay Nothing until a caller assigns
    ''' them through the setters below.
    ''' </summary>
    Private abstractProperties As AirwayProperties
    Private gridProperties As PropertyGridControl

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

    ''' <summary>
    ''' Returns Nothing, so a caller that asks this page for its property collection gets no
    ''' collection to work with.
    ''' </summary>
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
    Dim listExpandedPropertiesForFireAndSafety As Dictionary(Of String, Boolean)

    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Set(value As Dictionary(Of String, Boolean))
            listExpandedPropertiesForFireAndSafety = value
        End Set

        Get
            Return listExpandedPropertiesForFireAndSafety
        End Get
    End Property


    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows


    End Sub
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
    End Sub

    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))

    End Sub

    Private Sub completeFireAndSafetyStageSave(ByRef airways As List(Of Airway))

    End Sub

    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)
    End Sub

    ''' <summary>
    ''' Runs when certain properties are changed in the fire page.
    ''' </summary>
    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)

    End Sub



    ''' <summary>
    ''' Method for saving the preset collections on the airways. Usually used when multiple preset collections need to be saved onto an airway.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional presetType As PresetType = PresetType.None)

    End Sub

End Class
