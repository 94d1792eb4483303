' Drives the contamination page of the airway property grid. It builds its collection from the
' shared definition with the Contamination page ID, restricts it to the given properties, binds it
' and restores expanded rows. Changes to dispersion factor or contaminant status recompute
' injection quantities immediately, while other changes go to the generic preset check. Saving
' applies preset combos, stores an undo snapshot, writes the selected airways and then recomputes
' injection quantities. Preset favourites are rebuilt while m_suppressEvents is set.
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects
Imports VentsimGraph
Imports QualaTro
Imports VentsimSimulation

Public Class SyncContaminantPropertyPage
    Implements IVPropertyPage

    ''' <summary>
    ''' Values run from 0 (ContaminantStatus) to 20 (Clogging), with DispersionFactor at 13.
    ''' PropertyHasChanged compares descriptor PropertyIds against them directly, so reordering
    ''' changes which edits recompute injections.
    ''' </summary>
    Public Enum ContaminantPropertyPage As Integer
        ContaminantStatus
        ContaminantConcentration
        ContaminantInjection
        DustMethod
        ContaminantDustConcentration
        ContaminantDustInjection
        DustProfileType
        DustMassInjection
        DynamicContaminantType
        ReleasePeriod
        ReleaseDelay
        ExplosiveType
        ExplosivesAmount
        DispersionFactor
        DispersionRate
        InitialUndilutedConcentration
        ReportSmoke
        ReportFresh
        FilterType
        ParallelFilters
        Clogging
    End Enum

    Public Event ContaminantChangedEvent(ByVal theAirway As Airway, ByVal value As Single)

    Private m_allProperties As AirwayProperties
    Private m_pgcPropertyGridControl As DevExpress.XtraVerticalGrid.PropertyGridControl

    Dim m_expandedRowsDictionary As Dictionary(Of String, Boolean)

    Public Property AirwayProperties As AirwayProperties Implements IVPropertyPage.AirwayProperties
        Get
            Return m_allProperties
        End Get
        Set(ByVal value As AirwayProperties)
            m_allProperties = value
        End Set
    End Property

    Public Property PropertyGridControl As PropertyGridControl Implements IVPropertyPage.PropertyGridControl
        Get
            Return m_pgcPropertyGridControl
        End Get
        Set(ByVal value As PropertyGridControl)
            m_pgcPropertyGridControl = value
        End Set
    End Property

    ''' <summary>
    ''' Returned as built, without the renaming and removal the airway page applies.
    ''' </summary>
    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection Implements IVPropertyPage.GetPropertiesDefinition
        Dim pgpcProperties As PropertyGridAirwayPropertyCollection = MiscFunctions.CreateAndInitialiseAirwayPropertyGridDataSource(maxStages:=32, includeArrays:=True, pageId:=PropertyPageId.Contamination)
        Return pgpcProperties
    End Function

    ''' <summary>
    ''' Same order as the airway page, minus gradient presets and profile-based expansion. It
    ''' restricts, binds, hides rows (none on this page), rebuilds presets and then restores
    ''' expanded rows.
    ''' </summary>
    Private Sub Load_Properties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties
        'It should already be a restricted collection...
        Dim pgpcProperties As PropertyGridAirwayPropertyCollection = GetPropertiesDefinition()
        pgpcProperties.RestrictCollection(allProperties)

        LoadProperties(pgpcProperties)


        SetHiddenRows()
        UpdatePresetCollections()

        m_pgcPropertyGridControl.OptionsBehavior.AlignTextToColumnWidths = DefaultBoolean.False
        m_pgcPropertyGridControl.OptionsBehavior.AlignTextToRowWidths = DefaultBoolean.False

        setExpandedRows(m_expandedRowsDictionary)
    End Sub

    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
        m_pgcPropertyGridControl.Refresh()
        RefreshUnits()
    End Sub

    ''' <summary>
    ''' The contaminant is loaded with defaults and given the requested dynamic type before the
    ''' length is computed. It is then stored in m_updatedObjects under that type, replacing
    ''' whatever was held there.
    ''' </summary>
    Private Function getInitialUndilutedConcentrationLength(ByRef theModel As VentSimModel, ByVal realHydraulicDiameter As Single, ByVal initialUndilutedConcentration As Single, dynamicContaminantType As Integer, deadZoneCoefficient As Single) As Single
        ' Build a temporary contaminant using full library but not LDC data
        Dim calculatedContaminant = New Contaminant(m_contaminantFullLibraryProfiles, m_wfequationTypeToString, m_wfequationStringToType)
        calculatedContaminant.LoadDefault()
        calculatedContaminant.DynamicContaminantType = dynamicContaminantType

        Dim concLength As Single = getInitialKnowndilutedConcentrationLength(calculatedContaminant, realHydraulicDiameter, initialUndilutedConcentration, dynamicContaminantType, deadZoneCoefficient)
        m_updatedObjects.UpdateContaminant(dynamicContaminantType, calculatedContaminant)

        Return concLength
    End Function

    ''' <summary>
    ''' The getter pulls live expansion state from the grid into the stored dictionary. The setter
    ''' applies the states and keeps the same dictionary for the next load.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Get
            GetExpandedRows(m_expandedRowsDictionary)
            Return m_expandedRowsDictionary
        End Get
        Set(value As Dictionary(Of String, Boolean))
            SetExpandedRows(value)
            m_expandedRowsDictionary = value
        End Set
    End Property

    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
    End Sub

    ''' <summary>
    ''' Preset combos are applied once, inside SavePropertiesToStages.
    ''' </summary>
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties

        Dim airwaysSelected As List(Of Airway) = PGCTransformations.getSelectedAirways(SharedData.TheModel)
        SavePropertiesToStages(airwaysSelected)
    End Sub

    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))
        SetFromPresetCombos()

        ' Undo is captured before airways are written. Injection quantities are recomputed only
        ' after the write, so they use the saved values.
        m_theModel.StoreUndoInf(UndoType.AirwayChanges, eliminateDuplicates:=True)

        SaveAirwayProperties(airways)
        ' ... Now we have 
        ' ...(1) the actual dye concentration length, given in metres;
        ' ... (2) the dye injection rate;
        ' ... (3) the ppm volume to be injected per metre of the dye;
        ' ... Therefore, the dye volume required for the injection is easily found as 
        '       Vol = ppm * ConcLength * Length 
        ' ...so the time for injection of one metre length of dye can be computed

        computeInjectionQuantities()
    End Sub

    ''' <summary>
    ''' If no matching airway is found among the model's selected airways, the grid is left as it
    ''' is. Otherwise the properties are restricted to that airway and reloaded.
    ''' </summary>
    Public Sub MarkNonIdenticalProperties(ByRef airway As Airway, ByRef allProperties As AirwayProperties)
        'different way to test if identical... 
        'get all the values, if more than one value for a given property mark as non-editable
        Dim eqAirway As Airway = getIdenticalAirwaysInSelection(airway, m_theModel.EditAirways.SelectedAirways)

        If eqAirway Is Nothing Then Return

        Dim pgpcProperties As PropertyGridAirwayPropertyCollection =
        allProperties.RestrictCollection(eqAirway)

        LoadProperties(pgpcProperties)

    End Sub

    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)
        Dim oCurrentAirwayDisplay As Airway = SharedData.TheModel.DisplayAirway
        Select Case pgpDescriptor.PropertyId
            ' These two inputs change the injection figures, so the figures are recomputed as soon
            ' as either is edited rather than waiting for a save.
            Case ContaminantPropertyPage.DispersionFactor, ContaminantPropertyPage.ContaminantStatus
                computeInjectionQuantities()
            Case Else
                ' General check for properties without embedded code
                CheckIndividualPreset(pgpDescriptor)
        End Select

    End Sub

    ''' <summary>
    ''' Clears and reinitialises the whole favourites set. The clear call receives the airway page's
    ''' IndexNumber minus one, i.e. 3 - 1 = 2. The Finally block resets m_suppressEvents even if
    ''' clearing or initialising throws, so change handlers do not stay muted.
    ''' </summary>
    Public Sub UpdatePresetCollections(Optional ByVal presetType As Presets.PresetType = Nothing)
        Try
            m_suppressEvents = True


            ' First wave the old members
            PresetFavourites_Clear(SyncAirwayPropertyPage.AirwayPropertyPage.IndexNumber - 1)

            PresetFavourites_Initialise()


        Finally
            m_suppressEvents = False
        End Try

    End Sub

End Class
