' A list entry pairs a display name and an integer index with a Single value. CompareTo and
' Compare both order entries by that value, so a list of them sorts by value.
Imports QualaTro
Public Class ComboListItem
  Implements IComparable, IComparer
#Region "Private fields"
  Private _name As String
  Private _index As Integer
  Private _value As Single

#End Region
#Region "Construction"
  Public Sub New()
  End Sub

  Public Sub New(name As String, index As Integer)
    _name = name
    _index = index
    ' When no separate value is given, the index doubles as the value, so items built this way
    ' sort by index.
    _value = index
  End Sub

  Public Sub New(value As Single, name As String, index As Integer)
    _name = name
    _index = index
    _value = value
  End Sub

  Public Sub New(value As Single, name As String, index As Integer, displayName As String)
    ' The name argument is not stored; the item shows displayName instead.
    _name = displayName
    _index = index
    _value = value
  End Sub

#End Region
#Region "Public properties"
  Public Property Name As String
    Get
      Return _name
    End Get
    Set
      _name = Value
    End Set
  End Property

  Public Property Index As Integer
    Get
      Return _index
    End Get
    Set
      _index = Value
    End Set
  End Property


  Public Property Value As Single
    Get
      Return _value
    End Get
    Set
      _value = Value
    End Set
  End Property
#End Region


#Region "New: comparison"


  Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
    Dim item As ComboListItem = CType(obj, ComboListItem)
    ' Values are compared as Single, so fractional differences such as 1.2 and 0.8 keep their order.
    Dim temp As Integer = _value.CompareTo(item.Value)
    Return temp
  End Function

  Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
    ' Orders the same way as CompareTo; a null or non-ComboListItem argument fails at the cast or
    ' at the Value read instead of sorting first or last.
    Dim item1 As ComboListItem = CType(x, ComboListItem)
    Dim item2 As ComboListItem = CType(y, ComboListItem)
    Dim temp As Integer = item1.Value.CompareTo(item2.Value)
    Return temp
  End Function
#End Region

End Class
