' Backs the rows of a property grid with descriptors that hold their own values instead of reading
' a component. PropertyGridPropertyDescriptor keeps an OriginalValue/CurrentValue pair. The
' Initialise methods seed both sides, SetValue writes edits into CurrentValue, and the Save
' methods bring the two sides back in line after a commit. HighlightValue and
' HighlightDateTimeValue both end in MarkNotDirty, which copies CurrentValue onto OriginalValue,
' so calling them accepts any pending edit. The CheckIdentical overloads are called once per
' selected item to work out whether the items share a value. GlobalizedPropertyDescriptor answers
' every member with a fixed result.
Imports System.ComponentModel
Imports NLog
Imports VentsimObjects
Imports QualaTro

Namespace GlobalizedPropertyGrid
''' <summary>
''' Every member returns a constant: no name, type, category or value, always read-only, and
''' SetValue and ResetValue return at once.
''' </summary>
Public Class GlobalizedPropertyDescriptor
	Inherits PropertyDescriptor

	Public Sub New(name As String, attrs As Attribute())
		MyBase.New(name, attrs)
	End Sub

	Public Overrides Function CanResetValue(component As Object) As Boolean
		Return True
	End Function

	Public Overrides ReadOnly Property ComponentType As Type
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides ReadOnly Property Description As String
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides ReadOnly Property Category As String
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides ReadOnly Property DisplayName As String
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides Function GetValue(component As Object) As Object
		Return Nothing
	End Function

	Public Overrides ReadOnly Property IsReadOnly As Boolean
		Get
			Return True
		End Get
	End Property

	Public Overrides ReadOnly Property Name As String
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides ReadOnly Property PropertyType As Type
		Get
			Return Nothing
		End Get
	End Property

	Public Overrides Sub ResetValue(component As Object)
		Return
	End Sub

	Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
		Return True
	End Function

	Public Overrides Sub SetValue(component As Object, value As Object)
		Return
	End Sub
End Class
End Namespace

''' <summary>
''' Each property keeps an OriginalValue/CurrentValue pair: the grid reads CurrentValue's display
''' value and an edit sets CurrentValue. IsDirty compares only the two Setting values.
''' </summary>
Public Class PropertyGridPropertyDescriptor
	Inherits PropertyDescriptor

	Private Shared ReadOnly Logger As Logger = LogManager.GetCurrentClassLogger

	Public Sub New(name As String, attrs As Attribute())
		MyBase.New(name, attrs)
	End Sub

	''' <summary>A row of an airway page: its id, name and values.</summary>
	Public Sub New(propertyId As Integer, name As String)
		MyBase.New(name, New Attribute() {})
		' Writes the backing field of the read-only auto property; this constructor leaves
		' PropertyPageId at its default.
		_PropertyId = propertyId
		' OriginalValue and CurrentValue are separate instances so that edits to CurrentValue
		' leave OriginalValue untouched; MarkNotDirty later copies fields across rather than
		' sharing the objects.
		OriginalValue = New PropertyGridPropertyValue
		CurrentValue = New PropertyGridPropertyValue
	End Sub

	Public ReadOnly Property PropertyPageId As PropertyPageId
	Public ReadOnly Property PropertyId As Integer

	''' <summary>The row's name; the page renames array elements.</summary>
	Public Shadows Property Name As String
		Get
			' Falls back to the name passed to the constructor until a row name is assigned.
			' Because this Shadows rather than overrides, code that holds the object as a
			' PropertyDescriptor still sees MyBase.Name.
			Return If(_rowName, MyBase.Name)
		End Get
		Set(value As String)
			_rowName = value
		End Set
	End Property
	Private _rowName As String
	''' <summary>
	''' Routes through the shadowing Name, so the grid shows the renamed label even though it only
	''' knows the base type.
	''' </summary>
	Public Overrides ReadOnly Property DisplayName As String
		Get
			Return Name
		End Get
	End Property
	Public Property HeaderName As String = ""
	Public Property IsArray As Boolean
	Public Property ArrayLength As Integer
	Public Property GUIIndex As Integer
	''' <summary>The items a list row offers, the values the selection holds, and the one chosen.</summary>
	Public Property EditMask As New List(Of ComboListItem)
	Public Property Values As New List(Of Object)
	Public Property SelectedItem As ComboListItem
	Public Property PresetType As Presets.PresetType

	''' <summary>
	''' Read-only and not assigned in this class, so it reports Nothing.
	''' </summary>
	Public Overrides ReadOnly Property Category As String
	Public Property Identical As Boolean
	Public Property FieldName As String
	Public Property Caption As String
	Public Property Parent As PropertyGridAirwayPropertyCollection
	Public Property Group As String
	Public Property Unit As uT
	Public Property OriginalValue As PropertyGridPropertyValue
	Public Property CurrentValue As PropertyGridPropertyValue
	Public Property ChildProperties As List(Of PropertyGridPropertyDescriptor)
	Public Property IsHidden As Boolean
	Public Property NumberItemsSelected As Integer
	Public Property AllowMultipleEdit As Boolean
	Public Property IsReadonlyProperty As Boolean
	Public Property ToolTip As String

	Public Function GetDisplayName(name As String) As String
		Return name
	End Function

	''' <summary>
	''' HighlightValue runs first, so its MarkNotDirty syncs the old values before the new display
	''' value is written to both sides. Setting is not touched, so IsDirty is unaffected.
	''' </summary>
	Public Sub InitialiseString(displayValue As String)
		HighlightValue(Highlighted.None)

		Me.OriginalValue.DisplayValue = displayValue
		Me.CurrentValue.DisplayValue = displayValue
	End Sub

	''' <summary>
	''' The highlight is applied after the assignments here, so MarkNotDirty copies the new display
	''' value as well.
	''' </summary>
	Public Sub InitialiseSingle(displayValue As Single, Optional highlighted As Highlighted = Highlighted.None, Optional allowHighlightOfZero As Boolean = False)
		Me.OriginalValue.DisplayValue = displayValue
		Me.CurrentValue.DisplayValue = displayValue

		HighlightValue(highlighted)
	End Sub

	Public Sub InitialiseInteger(displayValue As Integer)
		HighlightValue(Highlighted.None)

		Me.OriginalValue.DisplayValue = displayValue
		Me.CurrentValue.DisplayValue = displayValue
	End Sub

	Public Sub InitialiseBool(displayValue As Object)
		HighlightValue(Highlighted.None)

		Me.OriginalValue.DisplayValue = displayValue
		Me.CurrentValue.DisplayValue = displayValue
	End Sub

	''' <summary>
	''' Only DateTimeValue is set; GetValue still returns whatever DisplayValue held before.
	''' </summary>
	Public Sub InitialiseDateTime(displayValue As Date)
		HighlightValue(Highlighted.None)

		Me.OriginalValue.DateTimeValue = displayValue
		Me.CurrentValue.DateTimeValue = displayValue
	End Sub

	Public Sub InitialiseYearMonthDateTime(displayValue As Double, Optional highlighted As Highlighted = Highlighted.None)
		HighlightDateTimeValue(highlighted)

		Me.OriginalValue.YearMonthDateTimeValue = displayValue
		Me.CurrentValue.YearMonthDateTimeValue = displayValue
	End Sub

	''' <summary>
	''' Unlike HighlightValue, this sets the highlight on both sides. For Unknown it then goes
	''' through MarkDirty, which also sets CurrentValue's display highlight to Unknown.
	''' </summary>
	Public Sub HighlightDateTimeValue(highlighted As Highlighted)
		Me.OriginalValue.DateTimeValueHighlighted = highlighted
		Me.CurrentValue.DateTimeValueHighlighted = highlighted

		MarkNotDirty()
		If highlighted = Highlighted.Different Then IsDifferent()
		If highlighted = Highlighted.Unknown Then MarkDirty()
	End Sub

	''' <summary>
	''' Both OriginalValue and CurrentValue receive the list, after HighlightValue above has already
	''' run MarkNotDirty.
	''' </summary>
	Public Sub InitialiseCollection(selectedIndex As Integer, list As List(Of ComboListItem))
		HighlightValue(Highlighted.None)

		' The same list instance goes to both sides, so clearing or refilling it through one side
		' is seen through the other.
		Me.OriginalValue.CollectionBackingList = list
		Me.CurrentValue.CollectionBackingList = list

		Me.OriginalValue.CollectionSelectedIndex = selectedIndex
		Me.CurrentValue.CollectionSelectedIndex = selectedIndex
	End Sub

	Public Sub UpdatePresetCollection(ByRef airway As Airway, presetType As Presets.PresetType)
		' The index is read before the list is rebuilt, and it is assigned again after the refill.
		Dim selectedIndex As Integer = GetPresetIndex(airway, presetType)

		HighlightValue(Highlighted.None)

		Me.CurrentValue.CollectionSelectedIndex = selectedIndex

		MarkNotDirty()

		' Clears and refills the existing list in place, so it must not be Nothing; call
		' InitialiseCollection or LoadPresetCollection first. Any OriginalValue sharing this
		' instance changes with it.
		Me.CurrentValue.CollectionBackingList.Clear()
		Me.CurrentValue.CollectionBackingList.AddRange(GenerateCustomPropertiesPresets(airway, presetType))

		Me.CurrentValue.CollectionSelectedIndex = selectedIndex
	End Sub

	''' <summary>
	''' Only CurrentValue gets the new list reference, and HighlightValue has already run, so
	''' OriginalValue keeps the old list until the next MarkNotDirty. The default of -1 means no
	''' selection.
	''' </summary>
	Public Sub UpdateCollection(newValues As List(Of ComboListItem), Optional selectedIndex As Integer = -1)
		HighlightValue(Highlighted.None)

		Me.CurrentValue.CollectionBackingList = newValues

		Me.CurrentValue.CollectionSelectedIndex = selectedIndex
	End Sub

	Public Function GetSelectedItem() As String
		' -1 and Integer.MaxValue both mean nothing selected. Any other index outside the list
		' makes List.Item throw. For example, index 2 on a three-item list returns the third
		' item's Key.
		If Me.CurrentValue.CollectionSelectedIndex = -1 OrElse Me.CurrentValue.CollectionSelectedIndex = Integer.MaxValue OrElse Me.CurrentValue.CollectionBackingList Is Nothing Then
			Return Nothing
		End If

		Return Me.CurrentValue.CollectionBackingList.Item(Me.CurrentValue.CollectionSelectedIndex).Key
	End Function

	Public Sub LoadPresetCollection(ByRef airway As Airway, loadPresetType As Presets.PresetType, selectedPreset As Integer)
		' Builds a fresh preset list and seeds both sides with it and with the given index.
		InitialiseCollection(selectedPreset, GenerateCustomPropertiesPresets(airway, loadPresetType))
	End Sub

	''' <summary>
	''' This and the helpers below pass their arguments straight through to CustomProperties.
	''' </summary>
	Private Function GenerateCustomPropertiesPresets(ByRef airway As Airway, presetType As Presets.PresetType) As List(Of ComboListItem)
		Return CustomProperties.GenerateCustomPropertiesPresets(airway, presetType)

	End Function

	Public Function GetCollectionItem(list As List(Of ComboListItem), name As String) As ComboListItem
		Return CustomProperties.GetCollectionItem(list, name)
	End Function

	Public Function GetCollectionIndex(list As List(Of ComboListItem), index As Integer) As ComboListItem
		Return CustomProperties.GetCollectionIndex(list, index)
	End Function

	Public Function GetPresetIndex(ByRef airway As Airway, presetType As Presets.PresetType) As Integer
		Return CustomProperties.GetPresetIndex(airway, presetType)
	End Function

	Public Sub SavePreset(ByRef airway As Airway, presetType As Presets.PresetType, ByRef setting As Integer)
		CustomProperties.SavePreset(airway, presetType, setting)
	End Sub

	''' <summary>
	''' Unlike SaveSingle, this leaves MarkNotDirty uncalled and sets the original Setting directly,
	''' so IsDirty compares the new value on both sides.
	''' </summary>
	Public Sub SaveBool(ByRef setting As Boolean)
		Me.OriginalValue.DisplayValue = setting
		Me.OriginalValue.Setting = setting
		Me.CurrentValue.Setting = setting
	End Sub

	''' <summary>
	''' Setting is not written here. MarkNotDirty copies CurrentValue.Setting to the original, so
	''' after an edit of 3.5 followed by SaveSingle(4), both displays show 4, both Settings hold
	''' 3.5, and IsDirty is False.
	''' </summary>
	Public Sub SaveSingle(ByRef setting As Single)
		Me.OriginalValue.DisplayValue = setting
		Me.CurrentValue.DisplayValue = setting

		MarkNotDirty()
	End Sub

	Public Sub SaveInteger(ByRef setting As Integer)
		Me.OriginalValue.DisplayValue = setting
		Me.CurrentValue.DisplayValue = setting

		MarkNotDirty()
	End Sub

	''' <summary>
	''' HighlightValue runs last, and its MarkNotDirty copies CurrentValue.Setting and DisplayValue
	''' over the original values assigned just above. The original therefore ends up equal to the
	''' current side.
	''' </summary>
	Public Sub SaveString(ByRef setting As String)
		Me.OriginalValue.DisplayValue = setting
		Me.OriginalValue.Setting = setting

		Me.CurrentValue.DisplayValue = setting
		HighlightValue(Highlighted.None)
	End Sub

	''' <summary>
	''' The closing HighlightValue also copies CurrentValue.DisplayValue over the original
	''' DisplayValue set on the first line. CollectionSelectedIndex, which MarkNotDirty does not
	''' copy, keeps the value given here.
	''' </summary>
	Public Sub SaveSelectedIndex(ByRef setting As Integer)
		Me.OriginalValue.DisplayValue = setting
		Me.OriginalValue.Setting = setting
		Me.OriginalValue.CollectionSelectedIndex = setting

		Me.CurrentValue.Setting = setting
		Me.CurrentValue.CollectionSelectedIndex = setting
		HighlightValue(Highlighted.None)
	End Sub

	''' <summary>
	''' setting is used as a list index: each side's Setting becomes the ValueOrDefault of the item
	''' GetCollectionIndex returns from that side's own list. CurrentValue.CollectionSelectedIndex
	''' is left unchanged.
	''' </summary>
	Public Sub SaveSelectedValue(ByRef setting As Integer)
		Me.OriginalValue.DisplayValue = setting
		Me.OriginalValue.Setting = GetCollectionIndex(Me.OriginalValue.CollectionBackingList, setting).ValueOrDefault
		Me.OriginalValue.CollectionSelectedIndex = setting

		Me.CurrentValue.Setting = GetCollectionIndex(Me.CurrentValue.CollectionBackingList, setting).ValueOrDefault
		HighlightValue(Highlighted.None)
	End Sub

	Public Sub SaveDateTimeAsSingle(ByRef setting As Single)
		Me.OriginalValue.DisplayValue = setting
		Me.OriginalValue.DateTimeValue = setting

		Me.CurrentValue.DisplayValue = setting
		Me.CurrentValue.DateTimeValue = setting

		' Writes the same value to both sides, then syncs and clears the date-time highlight.
		HighlightDateTimeValue(Highlighted.None)
	End Sub

	Public Property MyValue() As Object

	Public Overrides Function CanResetValue(component As Object) As Boolean
		Return True
	End Function

	Public Overrides ReadOnly Property ComponentType As Type
		Get
			' Reports the row collection type as the owner, which is also the type of Parent.
			Return GetType(PropertyGridAirwayPropertyCollection)
		End Get
	End Property

	Public Overrides ReadOnly Property PropertyType As Type
		Get
			' Follows the runtime type of the current display value and falls back to String when
			' there is none. For example, a Single of 2.5 gives System.Single, and SetValue with a
			' different type changes the answer.
			If Me.CurrentValue?.DisplayValue Is Nothing Then Return GetType(String)
			Return Me.CurrentValue.DisplayValue.GetType()
		End Get
	End Property

	''' <summary>
	''' The component argument is ignored because the value lives in the descriptor itself, so each
	''' descriptor represents one row and not one object.
	''' </summary>
	Public Overrides Function GetValue(component As Object) As Object
		Return Me.CurrentValue?.DisplayValue
	End Function

	Public Overrides ReadOnly Property IsReadOnly As Boolean
		Get
			Return IsReadonlyProperty
		End Get
	End Property

	Public Overrides Sub ResetValue(component As Object)
		Return
	End Sub

	Public Function IsDirty() As Boolean
		' Only the two Setting values are compared; display values and highlights do not count.
		Return Not AreEquivalent(Me.OriginalValue.Setting, Me.CurrentValue.Setting)
	End Function

	Public ReadOnly Property Highlighted As Highlighted

	Public Property OverrridenForeColor As Color

	Public Property OverrideForeColor As Boolean
	Public Function IsDifferent() As Boolean
		' Reads only CurrentValue's display highlight.
		Return Me.CurrentValue.DisplayValueHighlighted = Highlighted.Different
	End Function

	''' <summary>
	''' Copies field values, so afterwards both sides share the same CollectionBackingList and
	''' column setting objects. CollectionSelectedIndex, YearMonthDateTimeValue and the highlights
	''' are not copied.
	''' </summary>
	Public Sub MarkNotDirty()
		Me.OriginalValue.Setting = Me.CurrentValue.Setting
		Me.OriginalValue.SetColumnSettings = Me.CurrentValue.SetColumnSettings
		Me.OriginalValue.SetColumnDisplayValues = Me.CurrentValue.SetColumnDisplayValues

		Me.OriginalValue.DisplayValue = Me.CurrentValue.DisplayValue
		Me.OriginalValue.DateTimeValue = Me.CurrentValue.DateTimeValue
		Me.OriginalValue.CollectionBackingList = Me.CurrentValue.CollectionBackingList

	End Sub

	Public Sub MarkDirty()
		' Goes through HighlightValue, which ends in MarkNotDirty, so IsDirty returns False
		' afterwards; the visible effect is the Unknown highlight.
		HighlightValue(Highlighted.Unknown)
	End Sub

	''' <summary>An edit: the value becomes the current setting; a read-only row keeps its value.</summary>
	Public Overrides Sub SetValue(component As Object, value As Object)
		If IsReadOnly Then Return
		' Setting receives the value too, so IsDirty reports the edit until the sides are synced
		' again.
		Me.CurrentValue.DisplayValue = value
		Me.CurrentValue.Setting = value
	End Sub

	Public Sub SetHighlightedValue(component As Object, value As Object, highlighted As Highlighted, Optional allowHighlightOfZero As Boolean = Nothing, Optional doUnitConversion As Boolean = Nothing)
		' Forwards to SetValue, so the read-only check still applies.
		SetValue(component, value)
	End Sub

	Public Sub HighlightValue(highlighted As Highlighted)
		' Only CurrentValue's highlight changes; the MarkNotDirty that follows accepts any pending
		' edit.
		Me.CurrentValue.DisplayValueHighlighted = highlighted

		MarkNotDirty()
		If highlighted = Highlighted.Different Then IsDifferent()
	End Sub

	Private Sub QueryRefresh(sender As Object)
	End Sub
	Private Sub FirePropertiesChangedEvents(propertyGridPropertyDescriptor As PropertyGridPropertyDescriptor)
	End Sub
	Private Sub ActuallySetProperties()
	End Sub

	Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
		Return True
	End Function

	Public Overrides Function GetChildProperties(instance As Object, filter() As Attribute) As PropertyDescriptorCollection
		Return MyBase.GetChildProperties(instance, filter)
	End Function


	''' <summary>
	''' On the first call, while the original display value is Nothing, the value is adopted and
	''' Identical is True. Later calls compare against it, for example "A" then "B" gives False.
	''' Each call overwrites Identical, so it reflects only the latest comparison.
	''' </summary>
	Public Sub CheckIdentical(other As String)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.Identical = True
		Else
			Me.Identical = (Me.OriginalValue.DisplayValue = toBeChecked)
		End If
	End Sub
	''' <summary>
	''' The first call stores the value only in DisplayValue, while later calls compare it with
	''' Setting. Setting therefore has to come from elsewhere for the comparison to be meaningful.
	''' </summary>
	Public Sub CheckIdentical(other As Boolean)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.Identical = True
		Else
			Me.Identical = (Me.OriginalValue.Setting = toBeChecked)
		End If
	End Sub

	Public Sub CheckIdentical(other As Single)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.Identical = True
		Else
			Me.Identical = (Me.OriginalValue.Setting = toBeChecked)
		End If
	End Sub

	Public Sub CheckIdentical(other As Double)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.Identical = True
		Else
			Me.Identical = (Me.OriginalValue.Setting = toBeChecked)
		End If
	End Sub

	Public Sub CheckIdenticalPreset(other As Integer)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.Identical = True
		Else
			Me.Identical = Me.OriginalValue.Setting = toBeChecked
		End If
	End Sub

	''' <summary>
	''' The first call stores the value in both DisplayValue and Setting. With airwayZero 0: an
	''' original of 0 matches only another 0; an original of 5 matches 5 but not 0. The Integer,
	''' Long and Boolean overloads below take the same branches.
	''' </summary>
	Public Sub CheckIdentical(other As UInt16, airwayZero As UInt16)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.OriginalValue.Setting = toBeChecked
			Me.Identical = True
		ElseIf Me.OriginalValue.Setting = airwayZero Then
			If Me.OriginalValue.Setting = toBeChecked Then
				Me.Identical = True
			Else
				Me.Identical = False
			End If
		Else
			' When the stored value is not airwayZero, an incoming airwayZero always counts as
			' different.
			If toBeChecked <> airwayZero Then
				If Me.OriginalValue.DisplayValue = toBeChecked Then
					Me.Identical = True
				Else
					Me.Identical = False
				End If
			Else
				Me.Identical = False
			End If
		End If
	End Sub
	Public Sub CheckIdentical(other As Integer, airwayZero As Integer)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.OriginalValue.Setting = toBeChecked
			Me.Identical = True
		ElseIf Me.OriginalValue.Setting = airwayZero Then
			If Me.OriginalValue.Setting = toBeChecked Then
				Me.Identical = True
			Else
				Me.Identical = False
			End If
		Else
			If toBeChecked <> airwayZero Then
				If Me.OriginalValue.DisplayValue = toBeChecked Then
					Me.Identical = True
				Else
					Me.Identical = False
				End If
			Else
				Me.Identical = False
			End If
		End If
	End Sub
	Public Sub CheckIdentical(other As Long, airwayZero As Long)
		Dim toBeChecked = (other)

		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.OriginalValue.Setting = toBeChecked
			Me.Identical = True
		ElseIf Me.OriginalValue.Setting = airwayZero Then
			If Me.OriginalValue.Setting = toBeChecked Then
				Me.Identical = True
			Else
				Me.Identical = False
			End If
		Else
			If toBeChecked <> airwayZero Then
				If Me.OriginalValue.DisplayValue = toBeChecked Then
					Me.Identical = True
				Else
					Me.Identical = False
				End If
			Else
				Me.Identical = False
			End If
		End If
	End Sub
	Public Sub CheckIdentical(other As Boolean, airwayZero As Boolean)
		Dim toBeChecked = (other)
		If IsNothing(Me.OriginalValue.DisplayValue) Then
			Me.OriginalValue.DisplayValue = toBeChecked
			Me.OriginalValue.Setting = toBeChecked
			Me.Identical = True
		ElseIf Me.OriginalValue.Setting = airwayZero Then
			If Me.OriginalValue.Setting = toBeChecked Then
				Me.Identical = True
			Else
				Me.Identical = False
			End If
		Else
			If toBeChecked <> airwayZero Then
				If Me.OriginalValue.DisplayValue = toBeChecked Then
					Me.Identical = True
				Else
					Me.Identical = False
				End If
			Else
				Me.Identical = False
			End If
		End If
	End Sub
End Class
