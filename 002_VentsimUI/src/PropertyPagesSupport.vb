Imports VentsimObjects
''' <summary>
''' The control that shows an airway's property collections in a property grid.
''' </summary>
Public Class PropertyGridEditControl
    Inherits UserControl
End Class

''' <summary>
''' The list items and presets the property pages offer.
''' </summary>
Public Module CustomProperties

    ''' <summary>The presets of the kind chosen for each airway, by the airway.</summary>
    Private ReadOnly _presetIndexes As New Dictionary(Of Tuple(Of Airway, Presets.PresetType), Integer)

    ''' <summary>The preset items of the kind: the presets airways have taken, in order.</summary>
    Public Function GenerateCustomPropertiesPresets(airway As Airway, presetType As Presets.PresetType) As List(Of ComboListItem)
        Return _presetIndexes.Where(Function(kv) kv.Key.Item2 = presetType).Select(Function(kv) kv.Value).Distinct().OrderBy(Function(i) i).Select(Function(i) New ComboListItem(i.ToString(), i)).ToList()
    End Function

    ''' <summary>The item of the name, or Nothing.</summary>
    Public Function GetCollectionItem(list As List(Of ComboListItem), name As String) As ComboListItem
        If list Is Nothing Then Return Nothing
        Return list.FirstOrDefault(Function(item) item.Name = name)
    End Function

    ''' <summary>The item of the index, or Nothing.</summary>
    Public Function GetCollectionIndex(list As List(Of ComboListItem), index As Integer) As ComboListItem
        If list Is Nothing Then Return Nothing
        Return list.FirstOrDefault(Function(item) item.Index = index)
    End Function

    ''' <summary>The preset of the kind the airway has, or -1 for none.</summary>
    Public Function GetPresetIndex(airway As Airway, presetType As Presets.PresetType) As Integer
        Dim index As Integer
        If _presetIndexes.TryGetValue(Tuple.Create(airway, presetType), index) Then Return index
        Return -1
    End Function

    Public Sub SavePreset(airway As Airway, presetType As Presets.PresetType, setting As Integer)
        _presetIndexes(Tuple.Create(airway, presetType)) = setting
    End Sub

    ''' <summary>The item's name, the key a list value is chosen by.</summary>
    <Runtime.CompilerServices.Extension>
    Public Function Key(item As ComboListItem) As String
        Return item.Name
    End Function

    ''' <summary>The item's value, or 0 when there is no item.</summary>
    <Runtime.CompilerServices.Extension>
    Public Function ValueOrDefault(item As ComboListItem) As Single
        If item Is Nothing Then Return 0
        Return item.Value
    End Function

    ''' <summary>Whether two settings are the same: both Nothing, or equal as values.</summary>
    Public Function AreEquivalent(a As Object, b As Object) As Boolean
        If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
        Return Object.Equals(a, b) OrElse a.ToString() = b.ToString()
    End Function

End Module

''' <summary>
''' How an airway's age is given on the heat page: as an age, or as the date it was mined.
''' </summary>
Public Enum AgeOptionType
    Age
    MinedDate
End Enum

''' <summary>
''' The fan page's model or fan type changed (SyncFanPropertyPage.FanModelOrTypeChanged).
''' </summary>
Public Class FanModelOrTypeChangedEventArgs
    Inherits EventArgs
End Class

''' <summary>
''' The view model an airway property grid edits (PropertyGridEditBase.SetViewModelHelper).
''' </summary>
Public Class BaseAirwayEditVM
End Class
