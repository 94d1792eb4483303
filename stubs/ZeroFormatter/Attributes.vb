' Stand-in for the ZeroFormatter assembly: the attributes this program puts on its types to mark
' their serialized layout. Nothing in the program serializes through it, so only the marks are here.
Namespace ZeroFormatter

    ''' <summary>Marks a class or structure whose members carry <see cref="IndexAttribute"/>.</summary>
    <AttributeUsage(AttributeTargets.Class Or AttributeTargets.Struct, AllowMultiple:=False, Inherited:=False)>
    Public NotInheritable Class ZeroFormattableAttribute
        Inherits Attribute
    End Class

    ''' <summary>The fixed position of a member in the serialized layout.</summary>
    <AttributeUsage(AttributeTargets.Property Or AttributeTargets.Field, AllowMultiple:=False, Inherited:=True)>
    Public NotInheritable Class IndexAttribute
        Inherits Attribute

        Public ReadOnly Property Index As Integer

        Public Sub New(index As Integer)
            _Index = index
        End Sub
    End Class

    ''' <summary>Leaves a member out of the serialized layout.</summary>
    <AttributeUsage(AttributeTargets.Property Or AttributeTargets.Field, AllowMultiple:=False, Inherited:=True)>
    Public NotInheritable Class IgnoreFormatAttribute
        Inherits Attribute
    End Class

End Namespace
