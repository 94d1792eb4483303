Imports DevExpress.XtraVerticalGrid
Imports VentsimObjects
Imports VentsimObjects.Annotations.Fans
Imports System.ComponentModel
Imports VentsimObjects.Presets

Imports VentsimObjects.Presets.PresetType
Imports VentsimObjects.Presets.IPreset


''' <summary>
''' One page of the shared property grid, holding the fan settings of the selected airways. Callers
''' drive it through IVPropertyPage.
''' </summary>
Public Class SyncFanPropertyPage
    Implements IVPropertyPage

    ''' <summary>
    ''' Values run from 0 in declaration order: FanModel is 5, FanCurve 6, Help 13 and
    ''' RecommendRestrict 20. Inserting a member renumbers all later ones.
    ''' </summary>
    Public Enum FanPropertyPage
        FanStatus
        FlowType
        Flow
        Pressure
        Power
        FanModel

        FanCurve
        FanCurveCustomValue
        FanIdentifier


        RestrictOnly
        SpeedOfFan
        NumberOfFans
        FanPrimarySecondary
        Help
        Configuration

        AutoClose
        FreeHangingJetFan
        JetFanInstallationFactor
        ReverseBlade
        FanPressureCurve

        RecommendRestrict
    End Enum

    'Fan properties
    Dim abstractProperties As AirwayProperties
    Dim gridProperties As PropertyGridControl
    Dim isLoading As Boolean

    Public Event FanModelOrTypeChanged(ByVal sender As Object, ByVal args As FanModelOrTypeChangedEventArgs)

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
    ''' A compile-time constant shared by all instances; changing it needs a rebuild of every
    ''' assembly that reads it.
    ''' </summary>
    Public Const fanIndex As Integer = 4


    ''' <summary>
    ''' Returns Nothing on every call, so callers must not dereference the result.
    ''' </summary>
    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection _
        Implements IVPropertyPage.GetPropertiesDefinition
        Return Nothing
    End Function

    ''' <summary>
    ''' Create the fan properties
    ''' </summary>
    ''' <param name="allProperties"></param>
    Private Sub LoadProperties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties

    End Sub

    Public Sub RewriteCustomFanCurveValueCaptionAndCorrectForRange(Optional resetBadValue As Boolean = False)


    End Sub

    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties


    End Sub

    ''' <summary>
    ''' The fanIndex parameter hides the class constant of the same name, so inside this method
    ''' fanIndex is the argument passed, not 4. Returns Nothing on every call.
    ''' </summary>
    Public Function LoadFans(properties As PropertyGridAirwayPropertyCollection, fanIndex As Integer,
                             fanID As Integer) As FanInfo

        Return Nothing
    End Function

    ''' <summary>
    ''' Always returns 0.
    ''' </summary>
    Public Function GetFanType() As Integer

        Return 0
    End Function

    Dim listExpandedPropertiesForFan As Dictionary(Of String, Boolean)

    ''' <summary>
    ''' Stores and returns the very dictionary passed in, so changes made through either reference
    ''' are seen by both.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) _
        Implements IVPropertyPage.ExpandedRows
        Set(value As Dictionary(Of String, Boolean))
            listExpandedPropertiesForFan = value
        End Set
        Get
            Return listExpandedPropertiesForFan
        End Get
    End Property

    ''' <summary>
    ''' Always returns True.
    ''' </summary>
    Public ReadOnly Property MultipleAirwayEditsOnFanTabOK As Boolean
        Get
            Return True
        End Get
    End Property

    'Showing the hidden rows for the fans.
    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows


    End Sub


    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties

    End Sub


    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))

    End Sub

    Private Sub completeFanStageSave(ByRef airways As List(Of Airway))


    End Sub

    ''' <summary>
    ''' Mark the non identical properties blue or red.
    ''' </summary>
    ''' <param name="airway"></param>
    ''' <param name="allProperties"></param>
    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway,
                                          ByRef allProperties As AirwayProperties)

    End Sub

    ''' <summary>
    ''' Runs when certain properties are changed in the fan tab.
    ''' </summary>
    ''' <param name="pgpDescriptor">Old value before change.</param>
    ''' <remarks>Method detects FanType or FanModel changes and reinitializes the default settings
    ''' and available selection of fan models.</remarks>
    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)

    End Sub

    Private Sub FanModelNameHasChanged(sender As Object, e As Object)


    End Sub


    ''' <summary>
    ''' Method for saving the preset collections on the airways. Usually used when multiple preset collections need to be saved onto an airway.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional presetType As PresetType = PresetType.None)

    End Sub

End Class
