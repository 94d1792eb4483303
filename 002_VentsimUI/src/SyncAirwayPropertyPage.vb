' Drives a DevExpress property grid for viewing and editing airway properties. It builds a
' property collection from the shared definition, trims and renumbers it, and narrows it to the
' given properties. It then fills the entry/exit and shock-loss dropdowns from the model's
' training favourites and presets, and binds the collection to the grid. PropertyGridControl must
' be assigned before Load_Properties runs, because each later step works on that control. Saving
' runs SaveProperties, then SavePropertiesToStages, which applies preset combos, records an undo
' snapshot and writes to the selected airways. The expanded-row dictionary survives between loads
' so the grid reopens with the same rows expanded.
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects
Imports VentsimGraph
Imports QualaTro
Imports VentsimSimulation
Imports VentsimObjects.TrainingObjects

Public Class SyncAirwayPropertyPage
    Implements IVPropertyPage

    Public Event GradientChangedEvent(ByVal theAirway As Airway, ByVal gradient As Single)

    Private m_allProperties As AirwayProperties
    Private m_pgcPropertyGridControl As DevExpress.XtraVerticalGrid.PropertyGridControl

    ''' <summary>
    ''' Row expansion state keyed by string. The ExpandedRows getter refreshes it from the grid
    ''' before returning it. Load_Properties reapplies it after RetrieveFields has recreated the
    ''' rows.
    ''' </summary>
    Dim m_expandedRowsDictionary As Dictionary(Of String, Boolean)

    Private m_propertyGroup1 As List(Of AirwayPropertyPage)
    Private m_propertyGroup2 As List(Of AirwayPropertyPage)
    Private m_propertyGroup3 As List(Of AirwayPropertyPage)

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
    ''' Sized for 32 stages with array properties included. That 32 matches the 32 stage rows
    ''' removed in CustomisePropertiesDefinition and the Stage1 to Stage32 enum range (100 to 131).
    ''' </summary>
    Public Function GetPropertiesDefinition() As PropertyGridAirwayPropertyCollection Implements IVPropertyPage.GetPropertiesDefinition
        Dim pgpcProperties As PropertyGridAirwayPropertyCollection = MiscFunctions.CreateAndInitialiseAirwayPropertyGridDataSource(maxStages:=32, includeArrays:=True)
        CustomisePropertiesDefinition(pgpcProperties)

        Return pgpcProperties
    End Function

    ''' <summary>
    ''' Works on the collection's contents in place. It removes rows, removes every per-stage row,
    ''' then gives each array element a numbered name and a consecutive GUI index.
    ''' </summary>
    Private Sub CustomisePropertiesDefinition(ByRef pgpcProperties As PropertyGridAirwayPropertyCollection)
        ' First, remove anything that's not brought forward from Vista
        pgpcProperties.RemoveProperty(AirwayPropertyPage.Help)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.Rotation)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.ShowData)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.Group)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.LinearSurvey)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.SurveyLength)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.CustomValue)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.FrictionFactorType)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.FrictionFactor_CustomValue)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.ShockXType)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.ShockX_CustomValue)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.LinearSurvey)
        pgpcProperties.RemoveProperty(AirwayPropertyPage.SurveyLength)

        ' Renames and additions
        ' ... do the stage descriptions
        For i As Integer = 1 To 32
            ' Stage IDs are contiguous, so enum arithmetic covers them. i = 1 gives 100 (Stage1)
            ' and i = 32 gives 100 + 31 = 131 (Stage32).
            pgpcProperties.RemoveProperty(CType(AirwayPropertyPage.Stage1 + i - 1, PropertyGridAirwayPropertyID))
        Next i

        ' ... now set up the GUI for training
        Dim enumIndex As Integer = 0
        Dim arrayPosition As Integer = 0
        Dim itm As String
        ' GUI indices for array elements start at 57 and rise by one per element across all
        ' arrays, in enumeration order. The first element found gets 57, the next 58, whichever
        ' array each belongs to.
        Dim nGUIIndex As Integer = 57

        For Each pd As PropertyGridPropertyDescriptor In pgpcProperties
            If pd.IsArray Then
                ' Prefixes the 1-based position within the current array. With ArrayLength 3, the
                ' elements become "(1) Name", "(2) Name" and "(3) Name".
                itm = "(" & (arrayPosition + 1).ToString & ") " & pd.Name
                pd.GUIIndex = nGUIIndex
                nGUIIndex += 1
                pd.Name = itm
                If pd.HeaderName = "" Then
                    ' only change the header if the name is not generic
                    pd.HeaderName = ""
                End If
                arrayPosition += 1

                ' Once the position reaches ArrayLength it returns to 0, so numbering restarts for
                ' the next array. enumIndex grows by the length of each completed array, e.g. 3
                ' after a three-element array. This assumes an array's elements are enumerated
                ' consecutively.
                If arrayPosition = pd.ArrayLength Then
                    enumIndex += pd.ArrayLength
                    arrayPosition = 0
                End If
            End If
        Next pd
    End Sub
    ''' <summary>
    ''' Order matters here. The collection is restricted and bound to the grid before rows are
    ''' hidden, because hiding looks up categories on the bound grid. Expansion state is restored
    ''' last so it applies to the rows just created.
    ''' </summary>
    Private Sub Load_Properties(ByRef allProperties As AirwayProperties) Implements IVPropertyPage.LoadProperties
        'It should already be a restricted collection...
        Dim pgpcProperties As PropertyGridAirwayPropertyCollection = GetPropertiesDefinition()
        pgpcProperties.RestrictCollection(allProperties)

        LoadProperties(pgpcProperties)

        SetHiddenRows()
        UpdatePresetCollections()
        PresetFavourites_CalculateGradients()

        m_pgcPropertyGridControl.OptionsBehavior.AlignTextToColumnWidths = DefaultBoolean.False
        m_pgcPropertyGridControl.OptionsBehavior.AlignTextToRowWidths = DefaultBoolean.False

        setExpandedRows(m_expandedRowsDictionary)
        ' Profile-specific expansion runs only when a shape profile is present. Otherwise only the
        ' general row states are restored.
        If airwayShape IsNot Nothing Then
            setExpandedRowProfiles(airwayShape, m_expandedRowsDictionary)
        End If
    End Sub

    ''' <summary>
    ''' Repaints the grid and refreshes units without rebuilding the collection. A changed selection
    ''' needs a full load instead.
    ''' </summary>
    Public Sub RefreshProperties() Implements IVPropertyPage.RefreshProperties
        m_pgcPropertyGridControl.Refresh()
        RefreshUnits()
    End Sub

    ''' <summary>
    ''' CheckEntryExitNames, CheckShockXValue and CheckGradientValue each skip a descriptor the
    ''' restricted collection lacks, so mixed selections pass through safely. The grid is bound only
    ''' after every check has run, and RetrieveFields then builds rows from the adjusted
    ''' descriptors.
    ''' </summary>
    Private Sub LoadProperties(ByVal propertyCollection As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing)
        'There will be rows not shared by both airways...
        'this should allow differences to be handled easily

        CheckEntryExitNames(propertyCollection, theAirway)
        CheckShockXValue(propertyCollection, theAirway)
        CheckGradientValue(propertyCollection, theAirway)
        CheckMaterialPresetProfile(propertyCollection, theAirway)
        CheckResistanceRegulatorPresetProfile(propertyCollection, theAirway)
        CheckAutoRegulatorProfile(propertyCollection, theAirway)

        m_pgcPropertyGridControl.SelectedObject = propertyCollection
        m_pgcPropertyGridControl.RetrieveFields()
    End Sub

    Private Sub CheckEntryExitNames(ByRef propertyCollection As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing)
        ' The location list is built once and shared as the dropdown for both the entry and the
        ' exit row.
        Dim properties As List(Of ComboListItem) = GetFavouritesLocations(propertyCollection, theAirway)

        For Each propertyID As PropertyGridAirwayPropertyID In {
                         AirwayPropertyPage.EntryName,
                         AirwayPropertyPage.ExitName}
            Dim pd As PropertyGridPropertyDescriptor = propertyCollection.GetProperty(propertyID)
            If pd Is Nothing Then Continue For

            ' One distinct value across the selection is preselected. Several values clear the
            ' selection so no common value is shown. With no values, SelectedItem is left
            ' untouched.
            If pd.Values.Count = 1 Then
                Dim value As ComboListItem = CType(pd.Values(0), ComboListItem)
                pd.SelectedItem = value
            ElseIf pd.Values.Count > 1 Then
                pd.SelectedItem = Nothing
            End If

            pd.EditMask = properties
        Next propertyID
    End Sub

    ''' <summary>
    ''' Assigns a default, then replaces the dropdown with shock-loss favourites chosen using the
    ''' airway's friction factor. -1 is passed when no airway is given or the property is missing.
    ''' </summary>
    Private Sub CheckShockXValue(ByRef propertyCollection As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing)
        'shock X value
        Dim oShockXProperty As PropertyGridPropertyDescriptor = propertyCollection.GetProperty(AirwayPropertyPage.ShockX)

        If oShockXProperty Is Nothing Then Exit Sub

        AssignDefaultValue(propertyCollection, oShockXProperty, theAirway)

        Dim cl As List(Of ComboListItem) = oShockXProperty.EditMask

        'get the current one to find the range
        Dim thisFriction As Single = -1
        If theAirway IsNot Nothing Then thisFriction = theAirway.GetProperty(Of Single)(AirwayPropertyPage.FrictionFactor, -1)
        cl = GetFavouritesShockX(propertyCollection, thisFriction)
        oShockXProperty.EditMask = cl

        ' Tags the row as a shock-loss preset for preset handling.
        oShockXProperty.PresetType = Presets.PresetType.ShockLoss
    End Sub

    ''' <summary>
    ''' Swaps the row's EditMask for a new list holding the same items, so later edits to one list
    ''' do not change the other. The existing EditMask must not be Nothing, because AddRange throws
    ''' on a null collection.
    ''' </summary>
    Private Sub CheckGradientValue(ByRef propertyCollection As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing)
        Dim oProperty As PropertyGridPropertyDescriptor = propertyCollection.GetProperty(AirwayPropertyPage.Gradient)

        If oProperty Is Nothing Then Exit Sub

        Dim cl As List(Of ComboListItem) = oProperty.EditMask
        'get the current one to find the range

        Dim thisGradient As Single
        If theAirway IsNot Nothing Then thisGradient = theAirway.DisplayGradient
        oProperty.EditMask = New List(Of ComboListItem)
        oProperty.EditMask.AddRange(cl)
    End Sub

    ''' <summary>
    ''' Returns an empty list when no airway is given. Otherwise it walks the model's training
    ''' favourites and picks a localised label from Names_AirwayNames indices 8 to 11 for intake,
    ''' return, transport and water. Duct favourites match no label, and any other type gets a
    ''' &gt;&gt;name&lt;&lt; marker.
    ''' </summary>
    Public Function GetFavourites(ByRef properties As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing) As List(Of ComboListItem)
        Dim newList As New List(Of ComboListItem)

        If theAirway Is Nothing Then
            Return newList
        End If

        Dim airwayFavourites As AirwayFavourites = m_theModel.TrainingFavourites
        Dim resistance As Single = theAirway.trResistance
        Dim nameString As String

        For Each airway In airwayFavourites
            Dim favourite = airway.Value
            Dim trString As String

            Select Case favourite.trAirwayType
                Case AirwayType.Intake
                    trString = ResourcesLanguage.Names_AirwayNames(8)

                Case AirwayType.Return
                    trString = ResourcesLanguage.Names_AirwayNames(9)

                Case AirwayType.Transport
                    trString = ResourcesLanguage.Names_AirwayNames(10)

                Case AirwayType.Water
                    trString = ResourcesLanguage.Names_AirwayNames(11)
                Case AirwayType.Duct


                Case Else
                    nameString = ">>" + favourite.m_defaultName + "<<"
            End Select

        Next


        Return newList
    End Function

    ''' <summary>
    ''' Returns an empty list when the model has no training favourites or no airway is given.
    ''' Otherwise it collects distinct default names of presets whose favourite ID is 0, then
    ''' appends distinct names of duct-type favourites. Each name becomes a ComboListItem whose
    ''' display text and value are the same string.
    ''' </summary>
    Public Function GetFavouritesLocations(ByRef properties As PropertyGridAirwayPropertyCollection, Optional ByVal theAirway As Airway = Nothing) As List(Of ComboListItem)
        Dim newList As New List(Of ComboListItem)

        'build an array of airway names / airways None, None
        'need to re-check names (which name to default to...)

        Dim airwayFavourites As AirwayFavourites = m_theModel.TrainingFavourites

        If airwayFavourites Is Nothing Then
            Return newList
        End If

        If theAirway Is Nothing Then
            Return newList
        End If

        ' From VentsimAirways, the names are On entry:
        ' Code:
        ' SELECT TR_Upstream_Airway{PK}, MAX(AirwayName) AS TheAirwayName FROM VentsimAirways WHERE Item='U' OR Item='A' GROUP BY TR_Upstream_Airway
        ' SELECT TR_Downstream_Airway{PK}, MAX(AirwayName) AS TheAirwayName FROM VentsimAirways WHERE Item='D' OR Item='A' GROUP BY TR_Downstream_Airway
        Dim airwayNames = For_Append(
            (From a In PropertyPresets
             Where a.m_vistaFavouriteAirwayID = 0
             Select a.m_defaultName).Distinct)
        airwayNames = For_Append(
            airwayNames, (From a In airwayFavourites
                          Where a.Value.trAirwayType = AirwayType.Duct
                          Select a.Value.m_defaultName).Distinct)

        For Each airway In airwayNames
            Dim itm = New ComboListItem(airway, airway)
            newList.Add(itm)
        Next

        Return newList
    End Function

    ''' <summary>
    ''' The getter copies the grid's live expansion state into the stored dictionary before
    ''' returning it. The setter applies the states to the grid and keeps that same dictionary for
    ''' the next load.
    ''' </summary>
    Public Property ExpandedRows As Dictionary(Of String, Boolean) Implements IVPropertyPage.ExpandedRows
        Get
            getExpandedRows(m_expandedRowsDictionary)
            Return m_expandedRowsDictionary
        End Get
        Set(value As Dictionary(Of String, Boolean))
            setExpandedRows(value)
            m_expandedRowsDictionary = value
        End Set
    End Property

    ''' <summary>
    ''' Hides the category looked up by Diffuser's value (31) when there is no model, or when not
    ''' every additional airway is fluid. Nothing is re-shown in the other case.
    ''' </summary>
    Public Sub SetHiddenRows() Implements IVPropertyPage.SetHiddenRows
        Dim currentIndex As Integer = AirwayPropertyPage.Diffuser
        Dim hiddenCategory As PropertyCategoryBase

        If m_theModel Is Nothing OrElse Not m_theModel.AllAdditionalAirwaysFluid() Then
            'Main point is that low impact setting is not allowed
            hiddenCategory = m_pgcPropertyGridControl.GetCategory(currentIndex)
            m_pgcPropertyGridControl.HideCategory(hiddenCategory)
        End If

    End Sub

    ''' <summary>
    ''' Same lookup-and-hide pattern as SetHiddenRows, but unconditional, using TunnelType's value
    ''' 9.
    ''' </summary>
    Public Sub HideShapeProperties()
        Dim currentIndex As Integer = AirwayPropertyPage.TunnelType
        Dim hiddenCategory As PropertyCategoryBase

        'The shape properties are those in the first category
        hiddenCategory = m_pgcPropertyGridControl.GetCategory(currentIndex)
        m_pgcPropertyGridControl.HideCategory(hiddenCategory)
    End Sub

    Public Function GetAirwayProfile() As Profile
        Return airwayShape
    End Function

    ''' <summary>
    ''' Unconditionally hides the category looked up by Resistance's value, 34.
    ''' </summary>
    Public Sub HideResistance()
        Dim currentIndex As Integer = AirwayPropertyPage.Resistance
        Dim hiddenCategory As PropertyCategoryBase

        'The resistance properties are those in the first category
        hiddenCategory = m_pgcPropertyGridControl.GetCategory(currentIndex)
        m_pgcPropertyGridControl.HideCategory(hiddenCategory)
    End Sub

    ''' <summary>
    ''' Unconditionally hides the category looked up by FrictionFactor's value, 49.
    ''' </summary>
    Public Sub HideFriction()
        Dim currentIndex As Integer = AirwayPropertyPage.FrictionFactor
        Dim hiddenCategory As PropertyCategoryBase

        hiddenCategory = m_pgcPropertyGridControl.GetCategory(currentIndex)
        m_pgcPropertyGridControl.HideCategory(hiddenCategory)
    End Sub

    ''' <summary>
    ''' Maps a descriptor to its offset from ShockX. ShockX (53) gives 0, ShockXType (54) gives 1
    ''' and ShockX_CustomValue (55) gives 2. The Integer result is converted implicitly to
    ''' AirAttribute.
    ''' </summary>
    Private Function GetShockAttribute(pgpd As PropertyGridPropertyDescriptor) As AirAttribute
        Return pgpd.PropertyId - AirwayPropertyPage.ShockX
    End Function

    Private Sub SetFavourites()

    End Sub


    Public Sub UpdatePresetCollections(Optional ByVal presetType As Presets.PresetType = Nothing)

    End Sub

    ''' <summary>
    ''' Takes the selection from the shared model. SavePropertiesToStages also applies preset
    ''' combos, so callers passing their own airway list get the same preset handling.
    ''' </summary>
    Public Sub SaveProperties() Implements IVPropertyPage.SaveProperties
        SetFromPresetCombos()

        Dim airwaysSelected As List(Of Airway) = PGCTransformations.getSelectedAirways(SharedData.TheModel)
        SavePropertiesToStages(airwaysSelected)
    End Sub

    Public Sub SavePropertiesToStages(ByRef airways As List(Of Airway))
        SetFromPresetCombos()

        ' The undo snapshot is stored before any airway is written, so undo returns to the state
        ' before this save.
        m_theModel.StoreUndoInf(UndoType.AirwayChanges, eliminateDuplicates:=True)

        SaveAirwayProperties(airways)
    End Sub
    ''' <summary>
    ''' Handles the effects of changes to friction and shock X appropriately
    ''' </summary>
    ''' <param name="airways">The list of airways affected</param>
    Private Sub AdjustFrictionAndShockXByMachine(ByRef airways As List(Of Airway))
        ' Each airway's current friction is written back through SetPropertyByStage, so it lands
        ' on the last active stage and is logged in the airway's history.
        For Each airway In airways
            Dim retainedFriction = airway.GetProperty(Of Single)(AirwayPropertyPage.FrictionFactor, VentsimObjects.typeTrackAttribute.Property_Friction)
            Dim shockX = airway.GetProperty(Of Single)(AirwayPropertyPage.ShockX, VentsimObjects.typeTrackAttribute.Shock_Loss)

            SetPropertyByStage(airway, retainedFriction, VentsimObjects.typeTrackAttribute.Property_Friction)
        Next
    End Sub

    ''' <summary>
    ''' Writes the value only to the last stage derived from the model's animate-on buttons. It then
    ''' appends a tab-separated history line, e.g. "Property_Friction", tab, "to", tab, "0.012", to
    ''' AdditionalPropertyInfo. Returns whether the airway accepted the value. An empty stage array
    ''' makes the index -1 throw.
    ''' </summary>
    Private Function SetPropertyByStage(ByRef theAirway As Airway, value As Single, trackAttribute As VentsimObjects.typeTrackAttribute) As Boolean
        Dim hasSetProperty As Boolean
        'get the stage id's and the stages
        Dim stageIDs() As Integer = getStageIDsFromAnimateOnButtons(m_theModel)
        Dim stages() As Integer = getStagesFromStageID(m_theModel, stageIDs)
        Dim nStagesLastSelected As Integer = stages.Length

        Dim nStage As Integer = stages(stages.Length - 1)
        hasSetProperty = theAirway.SetPropertyByStage(nStage, value, typeTrackAttribute:=trackAttribute)

        Dim strHistory As String = trackAttribute.ToString & vbTab & "to" & vbTab & value.ToString
        theAirway.AdditionalPropertyInfo = arrayCombine(theAirway.AdditionalPropertyInfo, strHistory)

        Return hasSetProperty
    End Function

    ''' <summary>
    ''' Looks for a matching airway among the model's selected airways and leaves the grid unchanged
    ''' if none is found. Otherwise it restricts the full property set to that airway and reruns
    ''' LoadProperties, which repeats the checks and rebinds the grid.
    ''' </summary>
    Public Sub MarkNonIdenticalProperties(ByRef airwayInSelection As Airway, ByRef allProperties As AirwayProperties)
        'different way to test if identical... 
        'get all the values, if more than one value for a given property mark as non-editable
        Dim eqAirway As Airway = getIdenticalAirwaysInSelection(airwayInSelection, m_theModel.EditAirways.SelectedAirways)

        If eqAirway Is Nothing Then Return

        Dim pgpcProperties As PropertyGridAirwayPropertyCollection =
        allProperties.RestrictCollection(eqAirway)
        LoadProperties(pgpcProperties)

    End Sub

    ''' <summary>
    ''' A CloseEnd change goes to SetFavourites. Every other property goes through the generic
    ''' preset check.
    ''' </summary>
    Public Sub PropertyHasChanged(ByRef pgpDescriptor As PropertyGridPropertyDescriptor)
        Dim oCurrentAirwayDisplay As Airway = SharedData.TheModel.DisplayAirway

        Select Case pgpDescriptor.PropertyId
            Case AirwayPropertyPage.CloseEnd
                SetFavourites()

            Case Else
                CheckIndividualPreset(pgpDescriptor)
        End Select

    End Sub

    Private Sub ReadDisplayAirwayGradient()
        Dim aw As Airway = SharedData.TheModel.DisplayAirway
        Dim gr As Single = aw.GetProperty(Of Single)(AirwayPropertyPage.Gradient, Nothing)
    End Sub

    ''' <summary>
    ''' Values are positional from Name = 0, so inserting a member shifts every later value. That
    ''' would move the category lookups, GetShockAttribute's offsets and the ranges above. Stage1
    ''' and Stage32 are pinned at 100 and 131 so the stage-removal loop stays valid.
    ''' </summary>
    Public Enum AirwayPropertyPage As Integer
        Name = 0
        EntryName
        ExitName
        IndexNumber
        UniqueNumber
        DataBox
        DataBoxLocation
        Stage
        Help
        TunnelType
        AirwayShape
        Diameter
        Perimeter
        Width
        Height
        Area
        Obstruct
        Rotation
        Backfill
        AirwayType
        PrimaryLayer
        SecondaryLayer
        Surface
        CloseEnd
        ShowData
        Exclude
        FixDirection
        Group
        FixLength
        Length
        Gradient
        Diffuser
        DiffuserArea
        ParallelAirways
        Resistance
        ResistanceType
        Pressure
        Quantity
        LinearSurvey
        SurveyLength
        OrificeArea
        ResistanceRegulator
        RegulatorOpening
        AutoRegulatorOption
        AutoRegulatorTargetFlow
        AutoRegulatorAreaOpening
        AutoRegulatorPercentageOpening
        CustomValue
        AdjustToLocalDensity
        FrictionFactor
        FrictionFactorType
        FrictionFactor_CustomValue
        FrictionFactor_AdjustToLocalDensity
        ShockX
        ShockXType
        ShockX_CustomValue
        Q
        V
        PLoss
        R
        Stage1 = 100
        Stage32 = 131
    End Enum

End Class
