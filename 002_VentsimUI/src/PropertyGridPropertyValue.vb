Imports System.ComponentModel
Imports VentsimObjects
Imports QualaTro
Public Class PropertyGridPropertyValue
  Private _customCollection As List(Of ComboListItem)
  Private _collectionSelectedIndexes As List(Of Integer)

  ''' <summary>
  ''' The typed value properties below are independent auto-properties. Setting one leaves the
  ''' others unchanged.
  ''' </summary>
  Public Property PropertyType As PropertyDisplayType

  Public Property StringValue As String
  Public Property SingleValue As Single
  Public Property IntegerValue As Integer
  ''' <summary>
  ''' Declared as Object, so it can hold Nothing as well as a Boolean.
  ''' </summary>
  Public Property BooleanValue As Object
  ''' <summary>
  ''' A date, or a time held as a Single (SaveDateTimeAsSingle).
  ''' </summary>
  Public Property DateTimeValue As Object
  Public Property YearMonthDateTimeValue As Double

  ''' <summary>
  ''' The value as the grid shows it, and the setting it stands for (which differ for a list,
  ''' whose display is an item's value and whose setting is its index).
  ''' </summary>
  Public Property DisplayValue As Object
  Public Property Setting As Object
  Public Property DisplayValueHighlighted As Highlighted
  Public Property DateTimeValueHighlighted As Highlighted
  Public Property SetColumnSettings As Object
  Public Property SetColumnDisplayValues As Object

  ''' <summary>
  ''' The items of a list value and the index of the one chosen.
  ''' </summary>
  Public Property CollectionBackingList As List(Of ComboListItem)
  Public Property CollectionSelectedIndex As Integer = -1

  Private Property SelectedIndex As Integer

  Public ReadOnly Property CustomCollection As List(Of ComboListItem)
    Get
      Return Nothing
    End Get
  End Property

  Public Property CollectionSelectedIndexes As List(Of Integer)
    Get
      Return Nothing
    End Get
    Set(value As List(Of Integer))
    End Set
  End Property

  Public ReadOnly Property CurrentlySelectedIndex As Integer
    Get
      Return 0
    End Get
  End Property

  Public ReadOnly Property IsChecked As Boolean
    Get
      Return True
    End Get
  End Property

  Public Function CollectionIndex(name As String) As Integer
    Return 0
  End Function
  Public Function CurrentComboListItem() As ComboListItem
    Return Nothing
  End Function

  Public Function CurrentComboListItemIndex() As Integer
    Return 0
  End Function

  Public Sub SetCollectionIndex(index As Integer)
  End Sub

  Public Function CollectionValues() As List(Of String)
    Return Nothing
  End Function

  Public ReadOnly Property StringValueToSinglePositiveOnly As Single?
    Get
      Return Nothing
    End Get
  End Property

  Public ReadOnly Property StringValueToSingle As Single?
    Get
      Return Nothing
    End Get
  End Property

End Class
