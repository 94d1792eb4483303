Imports VentsimObjects

Partial Public Class SyncContaminantPropertyPage
    Inherits SyncPropertyPageBase

    ''' <summary>The contaminant library's profiles, and the release equation types with their names.</summary>
    Private ReadOnly m_contaminantFullLibraryProfiles As New List(Of String)
    Private ReadOnly m_wfequationTypeToString As New Dictionary(Of Integer, String)
    Private ReadOnly m_wfequationStringToType As New Dictionary(Of String, Integer)

    ''' <summary>The contaminants the page has worked out, by dynamic contaminant type.</summary>
    Private ReadOnly m_updatedObjects As New UpdatedObjects

    Private Class UpdatedObjects
        Private ReadOnly m_contaminants As New Dictionary(Of Integer, Contaminant)

        Public Sub UpdateContaminant(dynamicContaminantType As Integer, contaminant As Contaminant)
            m_contaminants(dynamicContaminantType) = contaminant
        End Sub
    End Class

    ''' <summary>
    ''' The length of airway the release fills at its initial undiluted concentration: the dead
    ''' zone coefficient times the airway's hydraulic diameter.
    ''' </summary>
    Private Function getInitialKnowndilutedConcentrationLength(contaminant As Contaminant, realHydraulicDiameter As Single, initialUndilutedConcentration As Single, dynamicContaminantType As Integer, deadZoneCoefficient As Single) As Single
        Return deadZoneCoefficient * realHydraulicDiameter
    End Function

    ''' <summary>
    ''' Gives each selected airway its contaminant injection volume, ppm × concentration length ×
    ''' airway length, or 0 while its contaminant is off. The concentration length is worked out
    ''' from the airway's hydraulic diameter (4 × area / perimeter) with its dispersion factor as
    ''' the dead zone coefficient.
    ''' </summary>
    Private Sub computeInjectionQuantities()
        For Each airway In PGCTransformations.getSelectedAirways(m_theModel)
            Dim volume As Single = 0
            If ContaminantValue(Of Boolean)(airway, ContaminantPropertyPage.ContaminantStatus) Then
                Dim area = airway.GetProperty(Of Single)(SyncAirwayPropertyPage.AirwayPropertyPage.Area, 0)
                Dim perimeter = airway.GetProperty(Of Single)(SyncAirwayPropertyPage.AirwayPropertyPage.Perimeter, 0)
                Dim hydraulicDiameter As Single = If(perimeter > 0, 4 * area / perimeter, 0)
                Dim concLength = getInitialUndilutedConcentrationLength(m_theModel, hydraulicDiameter,
                                                                        ContaminantValue(Of Single)(airway, ContaminantPropertyPage.InitialUndilutedConcentration),
                                                                        ContaminantValue(Of Integer)(airway, ContaminantPropertyPage.DynamicContaminantType),
                                                                        ContaminantValue(Of Single)(airway, ContaminantPropertyPage.DispersionFactor))
                volume = ContaminantValue(Of Single)(airway, ContaminantPropertyPage.ContaminantConcentration) * concLength * airway.GetProperty(Of Single)(SyncAirwayPropertyPage.AirwayPropertyPage.Length, 0)
            End If
            airway.SetProperty(MiscFunctions.AirwayPropertyKey(PropertyPageId.Contamination, ContaminantPropertyPage.ContaminantInjection), volume)
        Next
    End Sub

    Private Shared Function ContaminantValue(Of T)(airway As Airway, propertyId As ContaminantPropertyPage) As T
        Return airway.GetProperty(Of T)(MiscFunctions.AirwayPropertyKey(PropertyPageId.Contamination, propertyId), Nothing)
    End Function

End Class

Namespace Global.VentsimObjects

    ''' <summary>
    ''' A contaminant built on the contaminant library: its profiles and its dynamic contaminant
    ''' type. The release equation maps are passed in, but nothing here reads them.
    ''' </summary>
    Public Class Contaminant
        Private ReadOnly m_libraryProfiles As List(Of String)
        Private ReadOnly m_profiles As New List(Of String)

        Public Property DynamicContaminantType As Integer

        Public Sub New(libraryProfiles As List(Of String), equationTypeToString As Dictionary(Of Integer, String), equationStringToType As Dictionary(Of String, Integer))
            m_libraryProfiles = libraryProfiles
        End Sub

        ''' <summary>Takes the library's profiles as the contaminant's own, with no dynamic type set.</summary>
        Public Sub LoadDefault()
            m_profiles.Clear()
            m_profiles.AddRange(m_libraryProfiles)
            DynamicContaminantType = 0
        End Sub
    End Class

End Namespace
