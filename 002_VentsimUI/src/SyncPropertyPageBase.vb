Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects

''' <summary>
''' What the airway and contaminant property pages share under the same names: the open model, the
''' grid's expanded rows, binding a collection to the grid, writing edited rows back to airways,
''' and the preset members.
''' </summary>
Public MustInherit Class SyncPropertyPageBase

    ''' <summary>Set while the preset favourites are rebuilt, so changes made then are ignored.</summary>
    Protected m_suppressEvents As Boolean

    Protected ReadOnly Property m_theModel As VentSimModel
        Get
            Return SharedData.TheModel
        End Get
    End Property

    Private ReadOnly Property Grid As PropertyGridControl
        Get
            Return DirectCast(Me, IVPropertyPage).PropertyGridControl
        End Get
    End Property

    ''' <summary>Shows the collection in the page's grid.</summary>
    Protected Sub LoadProperties(propertyCollection As PropertyGridAirwayPropertyCollection)
        Grid.SelectedObject = propertyCollection
        Grid.RetrieveFields()
    End Sub

    ''' <summary>Expands or collapses the grid's rows named in the dictionary.</summary>
    Protected Sub setExpandedRows(expandedRows As Dictionary(Of String, Boolean))
        If expandedRows Is Nothing Then Return
        For Each row In AllRows(Grid.Rows)
            Dim expanded As Boolean
            If expandedRows.TryGetValue(row.Name, expanded) Then row.Expanded = expanded
        Next
    End Sub

    ''' <summary>Reads the grid's rows' expanded state into the dictionary, making it when Nothing.</summary>
    Protected Sub getExpandedRows(ByRef expandedRows As Dictionary(Of String, Boolean))
        If expandedRows Is Nothing Then expandedRows = New Dictionary(Of String, Boolean)
        For Each row In AllRows(Grid.Rows)
            expandedRows(row.Name) = row.Expanded
        Next
    End Sub

    Private Shared Function AllRows(rows As VGridRows) As IEnumerable(Of BaseRow)
        Return rows.Cast(Of BaseRow)().SelectMany(Function(r) {r}.Concat(AllRows(r.ChildRows)))
    End Function

    ''' <summary>
    ''' Writes each edited row of the grid to every airway, under the key of the shown page, then
    ''' takes the edit as the row's value.
    ''' </summary>
    Protected Sub SaveAirwayProperties(airways As List(Of Airway))
        Dim shown = TryCast(Grid.SelectedObject, PropertyGridAirwayPropertyCollection)
        If shown Is Nothing Then Return
        For Each pd In shown
            If Not pd.IsDirty() Then Continue For
            For Each airway In airways
                airway.SetProperty(MiscFunctions.AirwayPropertyKey(shown.PropertyPageId, pd.PropertyId), pd.CurrentValue.Setting)
            Next
            pd.MarkNotDirty()
        Next
    End Sub

    ' The pages call these; nothing in the code says what they do beyond their names.
    Protected Sub RefreshUnits()
    End Sub

    Protected Sub CheckIndividualPreset(pd As PropertyGridPropertyDescriptor)
    End Sub

    Protected Sub SetFromPresetCombos()
    End Sub

    Protected Sub PresetFavourites_Clear(presetIndex As Integer)
    End Sub

    Protected Sub PresetFavourites_Initialise()
    End Sub

End Class
