' Holds one airway property page's grid entries and presents them as its own properties, so a
' property grid bound to it lists the descriptors in _properties. Entries are found and removed by
' PropertyId, and RestrictCollection narrows them to what the parent's AirwayZero collection
' holds, copying its values across. Add lets through only primitive, value-type and string fields.
Imports VentsimObjects
Imports QualaTro
Imports System.ComponentModel

''' <summary>
''' Holds the grid entries for one property page of an airway; the page id is fixed when the object
''' is built. The grid shows its entries as the collection's properties.
''' </summary>
Public Class PropertyGridAirwayPropertyCollection
  Inherits CustomTypeDescriptor
  Private _propertyPageId As PropertyPageId
  Private _objectId As Integer
  Private _Parent As AirwayProperties
  Private _acaZero As Boolean

  Private _ParentControl As PropertyGridEditControl

  ' allows soft coding of list
  Private _propertyIndexList As Dictionary(Of String, Integer)

  ''' <summary>
  ''' Read-only so the list object is never replaced; GetProperties copies it into a new array on
  ''' each call.
  ''' </summary>
  Private ReadOnly _properties As New List(Of PropertyGridPropertyDescriptor)

  Public Sub New(propPageId As PropertyPageId)

    _propertyPageId = propPageId

    _propertyIndexList = New Dictionary(Of String, Integer)


  End Sub

  Public ReadOnly Property PropertyPageId As PropertyPageId
    Get
      Return _propertyPageId
    End Get
  End Property

  Public Property Airway As Airway


  Public Property AirwayIndex As Integer

  Public ReadOnly Property Properties As List(Of PropertyGridPropertyDescriptor)
    Get
      Return _properties
    End Get
  End Property

  Public Function GetEnumerator() As IEnumerator(Of PropertyGridPropertyDescriptor)
    Return _properties.GetEnumerator()
  End Function

  Public Overrides Function GetProperties() As PropertyDescriptorCollection
    ' The True flag makes the returned collection read-only, and because of ToArray later changes
    ' to _properties do not show in a collection already handed out.
    Return New PropertyDescriptorCollection(_properties.ToArray(), True)
  End Function

  Public Overrides Function GetProperties(attributes() As Attribute) As PropertyDescriptorCollection
    ' Attribute filters are ignored; every entry is returned.
    Return GetProperties()
  End Function

  Public Overrides Function GetPropertyOwner(pd As PropertyDescriptor) As Object
    ' The grid gets this collection as the owning component for every descriptor.
    Return Me
  End Function

  Public Property Parent As AirwayProperties
    Set(value As AirwayProperties)
      _Parent = value
    End Set
    Get
      Return _Parent
    End Get
  End Property

  Public Property AirwayZeroCollection As Boolean
    Get
      Return _acaZero
    End Get
    Set
      _acaZero = Value

    End Set
  End Property

  Public Property ParentControl As PropertyGridEditControl
    Set(value As PropertyGridEditControl)
      _ParentControl = value
    End Set
    Get
      Return _ParentControl
    End Get
  End Property

  Public Function Add(field As Object, name As String, group As String, unit As uT, Optional ReadOnlyProperty As Boolean = False, Optional toolTip As String = Nothing) As Integer

    Dim objInstance As Type
    objInstance = field.GetType()


    Dim a As Object = Nothing

    Dim mbrInfo As String

    ' Primitives, other value types and strings go on to AddCollection; any other object, such as
    ' a list, is refused with 0 and nothing is added.
    If objInstance.IsPrimitive OrElse objInstance.IsValueType OrElse (objInstance.Equals(GetType(String))) Then

      a = field
        mbrInfo = ""
      Else


        Return 0
    End If


    Return AddCollection(field, name, group, unit, ReadOnlyProperty, toolTip)

  End Function

  Private Function CreatePropertyDescriptor(value As Object, valueType As Type) As PropertyGridPropertyDescriptor
    Return Nothing
  End Function


  Public Function AddCollection(field As Object, name As String, group As String, unit As uT, Optional ReadOnlyProperty As Boolean = False, Optional toolTip As String = Nothing) As Integer


    Return 0
  End Function

  Public Function AddBool(field As Object, name As String, group As String, Optional unit As uT = Nothing, Optional toolTip As String = Nothing) As Integer
    Return 0

  End Function

  Public Sub Save()
  End Sub

  Public Sub ConfirmChange(propertyDescriptor As PropertyGridPropertyDescriptor)
   

  End Sub

  Public Sub NotifyChange()
    
  End Sub

  Public Function IsDirty() As Boolean
   Return False
  End Function

  Public Function GetProperty(fieldName As Integer) As PropertyGridPropertyDescriptor
    ' The argument is a property id despite its name; returns the first match, or Nothing when
    ' none matches.
    Return _properties.FirstOrDefault(Function(pd) pd.PropertyId = fieldName)
  End Function

  Public Sub RemoveProperty(fieldName As Integer)
    ' Drops every entry with that id, duplicates included; an unknown id changes nothing.
    _properties.RemoveAll(Function(pd) pd.PropertyId = fieldName)
  End Sub

  ''' <summary>
  ''' Keeps only the entries the selection's collection holds, with the values it holds for them.
  ''' </summary>
  Public Sub RestrictCollection(allProperties As AirwayProperties)
    Dim selection = allProperties.AirwayZero
    ' A missing selection empties the list, so the loop below never reads through Nothing;
    ' otherwise each kept entry is known to exist in the selection. Example: ids 1, 2, 3 here
    ' against 2, 3, 5 there leave 2 and 3, whose original and current values are then copied from
    ' the selection.
    _properties.RemoveAll(Function(pd) selection Is Nothing OrElse selection.GetProperty(pd.PropertyId) Is Nothing)
    For Each pd In _properties
      Dim held = selection.GetProperty(pd.PropertyId)
      pd.OriginalValue = held.OriginalValue
      pd.CurrentValue = held.CurrentValue
    Next
  End Sub


End Class
