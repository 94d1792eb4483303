' Wraps a Guid in a serializable structure that compares by value and can be built straight from a
' string.
Option Explicit On
<Serializable()> _
Public Structure TypeGUID

    Private guidVal As Guid

    Public Sub New(ByVal gu As Guid)
        Me.guidVal = gu
    End Sub

    ''' <summary>
    ''' Parsing uses the Guid(String) constructor, so a null or badly formed string throws an
    ''' exception instead of producing a value.
    ''' </summary>
    Public Sub New(ByVal value As String)
        Me.guidVal = New Guid(value)
    End Sub

    Public Property guidID() As Guid
        Get
            Return guidVal
        End Get
        Set(ByVal value As Guid)
            guidVal = value
        End Set
    End Property


    Public Shared Operator =(ByVal a1 As TypeGUID, ByVal a2 As TypeGUID) As Boolean
        Return CBool(a1.guidVal = a2.guidVal)
    End Operator
    Public Shared Operator <>(ByVal a1 As TypeGUID, ByVal a2 As TypeGUID) As Boolean
        Return CBool(a1.guidVal <> a2.guidVal)
    End Operator

    Public Overrides Function ToString() As String
        Return guidVal.ToString
    End Function

    ''' <summary>
    ''' Because the conversion is widening, a String can be assigned wherever a TypeGUID is
    ''' expected, with the same parse failures as the string constructor.
    ''' </summary>
    Public Shared Widening Operator CType(ByVal value As String) As TypeGUID
        Return New TypeGUID(New Guid(value))
    End Operator
End Structure
