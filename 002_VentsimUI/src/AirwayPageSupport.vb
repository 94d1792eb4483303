Imports DevExpress.XtraVerticalGrid.Rows
Imports VentsimObjects

''' <summary>
''' The id of a row of an airway property grid: a SyncAirwayPropertyPage.AirwayPropertyPage value.
''' </summary>
Public Enum PropertyGridAirwayPropertyID As Integer
    Name = SyncAirwayPropertyPage.AirwayPropertyPage.Name
End Enum

''' <summary>The undo points the property pages store before they write to airways.</summary>
Public Enum UndoType
    AirwayChanges
End Enum

''' <summary>The kinds of airway a training favourite stands for.</summary>
Public Enum AirwayType
    Intake
    [Return]
    Transport
    Water
    Duct
End Enum

''' <summary>A favourite (preset) airway: its name, kind and the favourite airway it came from.</summary>
Public Class AirwayFavourite
    Public m_defaultName As String
    Public trAirwayType As AirwayType
    Public m_vistaFavouriteAirwayID As Integer
End Class

''' <summary>The model's training favourites, by id.</summary>
Public Class AirwayFavourites
    Inherits Dictionary(Of Integer, AirwayFavourite)
End Class

''' <summary>The airways being edited.</summary>
Public Class EditAirways
    Public ReadOnly Property SelectedAirways As New List(Of Airway)
End Class

''' <summary>What the airway property pages read of the open model.</summary>
Partial Public Class VentSimModel

    Public Property TrainingFavourites As AirwayFavourites
    Public ReadOnly Property PropertyPresets As New List(Of AirwayFavourite)
    Public ReadOnly Property EditAirways As New EditAirways
    ''' <summary>The airway the pages show.</summary>
    Public Property DisplayAirway As Airway

    ''' <summary>Nothing in the model marks additional airways as fluid.</summary>
    Public Function AllAdditionalAirwaysFluid() As Boolean
        Return False
    End Function

    ''' <summary>No undo store for airway changes is in the build: the undo point is not kept.</summary>
    Public Sub StoreUndoInf(undoType As UndoType, eliminateDuplicates As Boolean)
    End Sub

End Class

''' <summary>The open model the property pages work on: the application's current model.</summary>
Public Module SharedData
    Public Property TheModel As VentSimModel
        Get
            Return SpreadsheetApp.TheApp.CurrentModel
        End Get
        Set(value As VentSimModel)
            SpreadsheetApp.TheApp.CurrentModel = value
        End Set
    End Property
End Module

Public Module PGCTransformations
    Public Function getSelectedAirways(model As VentSimModel) As List(Of Airway)
        Return model.EditAirways.SelectedAirways
    End Function
End Module

''' <summary>The localized airway name table; nothing loads it yet.</summary>
Public Module ResourcesLanguage
    Public Property Names_AirwayNames As String() = New String(11) {}
End Module

Public Module MiscFunctions

    ''' <summary>
    ''' The rows of a page (the airway page unless another is named): one for each property the
    ''' page names, then one for each stage. No property is known to be an array, so includeArrays
    ''' adds nothing.
    ''' </summary>
    Public Function CreateAndInitialiseAirwayPropertyGridDataSource(maxStages As Integer, includeArrays As Boolean, Optional pageId As PropertyPageId = PropertyPageId.Airway) As PropertyGridAirwayPropertyCollection
        Dim collection As New PropertyGridAirwayPropertyCollection(pageId)
        Dim pageProperties As Type = If(pageId = PropertyPageId.Contamination, GetType(SyncContaminantPropertyPage.ContaminantPropertyPage), GetType(SyncAirwayPropertyPage.AirwayPropertyPage))
        For Each id As Integer In [Enum].GetValues(pageProperties)
            If id < SyncAirwayPropertyPage.AirwayPropertyPage.Stage1 Then collection.Properties.Add(New PropertyGridPropertyDescriptor(id, [Enum].GetName(pageProperties, id)))
        Next
        For i As Integer = 1 To maxStages
            collection.Properties.Add(New PropertyGridPropertyDescriptor(SyncAirwayPropertyPage.AirwayPropertyPage.Stage1 + i - 1, "Stage" & i))
        Next
        Return collection
    End Function

    ''' <summary>
    ''' An airway holding the properties of the given airway that every airway of the selection
    ''' holds with the same value; Nothing for an empty selection.
    ''' </summary>
    Public Function getIdenticalAirwaysInSelection(airway As Airway, selectedAirways As List(Of Airway)) As Airway
        If airway Is Nothing OrElse selectedAirways Is Nothing OrElse selectedAirways.Count = 0 Then Return Nothing
        Dim identical As New Airway
        For Each id In airway.PropertyIds
            Dim value = airway.GetProperty(Of Object)(id, Nothing)
            If selectedAirways.All(Function(a) a.HasProperty(id) AndAlso Object.Equals(a.GetProperty(Of Object)(id, Nothing), value)) Then identical.SetProperty(id, value)
        Next
        Return identical
    End Function

    ''' <summary>
    ''' The key an airway holds a page's property under. The airway page's ids are the keys; the
    ''' other pages' ids also start at 0, so they are offset by 1000 times the page's id.
    ''' </summary>
    Public Function AirwayPropertyKey(pageId As PropertyPageId, propertyId As Integer) As Integer
        If pageId = PropertyPageId.Airway Then Return propertyId
        Return pageId * 1000 + propertyId
    End Function

    Public Function For_Append(Of T)(ParamArray parts As IEnumerable(Of T)()) As IEnumerable(Of T)
        Return parts.SelectMany(Function(p) p).ToList()
    End Function

    Public Function arrayCombine(lines As String(), line As String) As String()
        If lines Is Nothing Then Return {line}
        Return lines.Concat({line}).ToArray()
    End Function

    ''' <summary>The ids of the stages whose animate button is on.</summary>
    Public Function getStageIDsFromAnimateOnButtons(model As VentSimModel) As Integer()
        Return model.AnimateOnStageIDs.ToArray()
    End Function

    ''' <summary>The stage numbers of the stage ids: a stage's id is its number.</summary>
    Public Function getStagesFromStageID(model As VentSimModel, stageIDs As Integer()) As Integer()
        Return stageIDs
    End Function

End Module

Partial Public Class VentSimModel
    ''' <summary>The stages switched on for animation.</summary>
    Public ReadOnly Property AnimateOnStageIDs As New List(Of Integer)
End Class

Partial Public Class AirwayProperties

    ''' <summary>The page whose rows RestrictCollection gives.</summary>
    Public Property PageId As PropertyPageId = PropertyPageId.Airway

    ''' <summary>
    ''' The rows of the page that the airway holds (and, once AirwayZero is set, that it holds
    ''' too), with the airway's values.
    ''' </summary>
    Public Function RestrictCollection(airway As Airway) As PropertyGridAirwayPropertyCollection
        Dim restricted = MiscFunctions.CreateAndInitialiseAirwayPropertyGridDataSource(maxStages:=32, includeArrays:=True, pageId:=PageId)
        restricted.Airway = airway
        restricted.Properties.RemoveAll(Function(pd) Not airway.HasProperty(AirwayPropertyKey(PageId, pd.PropertyId)) OrElse (AirwayZero IsNot Nothing AndAlso AirwayZero.GetProperty(pd.PropertyId) Is Nothing))
        For Each pd In restricted
            Dim value = airway.GetProperty(Of Object)(AirwayPropertyKey(PageId, pd.PropertyId), Nothing)
            If TypeOf value Is Single Then
                pd.InitialiseSingle(value)
            ElseIf TypeOf value Is Integer Then
                pd.InitialiseInteger(value)
            ElseIf TypeOf value Is Boolean Then
                pd.InitialiseBool(value)
            Else
                pd.InitialiseString(value)
            End If
        Next
        Return restricted
    End Function

End Class

Partial Public Class SyncAirwayPropertyPage
    Inherits SyncPropertyPageBase

    ''' <summary>A shape of an airway's cross-section; nothing sets one for the page yet.</summary>
    Public Class Profile
    End Class

    Private airwayShape As Profile

    ''' <summary>A shock X row's attribute, by its offset from the ShockX row (GetShockAttribute).</summary>
    Public Enum AirAttribute
        ShockX
        ShockXType
        ShockX_CustomValue
    End Enum

    Private ReadOnly Property PropertyPresets As List(Of AirwayFavourite)
        Get
            Return m_theModel.PropertyPresets
        End Get
    End Property

    ' The page calls these; nothing in the code says what they do beyond their names.
    Private Sub setExpandedRowProfiles(shape As Profile, expandedRows As Dictionary(Of String, Boolean))
    End Sub

    Private Sub AssignDefaultValue(collection As PropertyGridAirwayPropertyCollection, pd As PropertyGridPropertyDescriptor, theAirway As Airway)
    End Sub

    Private Function GetFavouritesShockX(collection As PropertyGridAirwayPropertyCollection, friction As Single) As List(Of ComboListItem)
        Return New List(Of ComboListItem)
    End Function

    Private Sub PresetFavourites_CalculateGradients()
    End Sub

    Private Sub CheckMaterialPresetProfile(collection As PropertyGridAirwayPropertyCollection, theAirway As Airway)
    End Sub

    Private Sub CheckResistanceRegulatorPresetProfile(collection As PropertyGridAirwayPropertyCollection, theAirway As Airway)
    End Sub

    Private Sub CheckAutoRegulatorProfile(collection As PropertyGridAirwayPropertyCollection, theAirway As Airway)
    End Sub

End Class

''' <summary>The HVAC page of the airway editor (EditControl's HVAC tab).</summary>
Public Class HVACEditPage
    Inherits UserControl
End Class
