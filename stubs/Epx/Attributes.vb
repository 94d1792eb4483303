' Stand-in for the Epx assembly: the attributes this program puts on its data types to say how an
' editor shows them. They only hold what the program writes in them; nothing reads them here.
Namespace Epx

    ''' <summary>Names the class and its collection for an editor.</summary>
    <AttributeUsage(AttributeTargets.Class Or AttributeTargets.Struct, AllowMultiple:=False, Inherited:=False)>
    Public NotInheritable Class EpxClassAttribute
        Inherits Attribute

        Public ReadOnly Property Name As String
        Public ReadOnly Property CollectionName As String

        Public Sub New(name As String, collectionName As String)
            _Name = name
            _CollectionName = collectionName
        End Sub
    End Class

    ''' <summary>How an editor shows one member: the kind of editor, then optional caption, group and order.</summary>
    <AttributeUsage(AttributeTargets.Property Or AttributeTargets.Field, AllowMultiple:=False, Inherited:=True)>
    Public NotInheritable Class EpxPropertyAttribute
        Inherits Attribute

        Public ReadOnly Property Kind As String
        Public ReadOnly Property Caption As String
        Public ReadOnly Property Group As String
        Public ReadOnly Property Order As Integer

        Public Sub New(kind As String, Optional caption As String = Nothing, Optional group As String = Nothing, Optional order As Integer = -1)
            _Kind = kind
            _Caption = caption
            _Group = group
            _Order = order
        End Sub
    End Class

    ''' <summary>Names the shared string list whose entries an integer member picks from.</summary>
    <AttributeUsage(AttributeTargets.Property Or AttributeTargets.Field, AllowMultiple:=False, Inherited:=True)>
    Public NotInheritable Class ListIntAttribute
        Inherits Attribute

        Public ReadOnly Property ListName As String

        Public Sub New(listName As String)
            _ListName = listName
        End Sub
    End Class

End Namespace
