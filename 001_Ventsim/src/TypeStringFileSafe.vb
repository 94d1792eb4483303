' Wraps a String so that a missing value can be handled without a null check at every call. When
' the value is Nothing, Length, ToString, Contains, ToStringFileSafe and ToStringSpace return 0,
' "<null>", False, "_" and "" respectively. A default instance holds Nothing. The two widening
' conversions let plain strings and this type be assigned to each other.
Option Explicit On
''' <summary>
'''A small wrapper for a string. 
''' It ensures (1) that once changed it cannot be changed back to null. 
''' (2) there is a canlength command to easily supply the length of the string. 
''' </summary>
<Serializable()> Public Structure TypeStringFileSafe
    Private value As String

    Private Sub New(ByVal value As String)
        If value IsNot Nothing Then
            Me.value = value
        End If

    End Sub

    Public Shared Widening Operator CType(ByVal value As String) As TypeStringFileSafe
        Dim reVal As TypeStringFileSafe = New TypeStringFileSafe
        ' Copies the string as given, so converting Nothing yields a wrapper that holds Nothing.
        reVal.value = value
        Return reVal
    End Operator

    Public Shared Widening Operator CType(ByVal value As TypeStringFileSafe) As String
        Return value.value
    End Operator

    Public Shared Operator +(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As TypeStringFileSafe
        ' VB's & operator treats Nothing as an empty string, so joining with a null wrapper keeps
        ' the other side's text.
        Return a1.value & a2.value
    End Operator

    Public Shared Operator =(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As Boolean
        ' A null on either side makes the result False, so two wrappers that both hold Nothing are
        ' not equal and <> between them is True. Otherwise the match ignores case; for example,
        ' "Abc" equals "aBC".
        If a1.value Is Nothing Or a2.value Is Nothing Then
            Return False
        Else
            Return CBool(StrComp(a1.value, a2.value, CompareMethod.Text) = 0) 'equal condition is 0 (text)
        End If
    End Operator

    Public Shared Operator =(ByVal a1 As TypeStringFileSafe, ByVal a2 As String) As Boolean
        If a1.value Is Nothing Or a2 Is Nothing Then
            Return False
        Else
            Return CBool(StrComp(a1.value, a2, CompareMethod.Text) = 0) 'equal condition is 0 (text)
        End If
    End Operator

    Public Shared Operator <>(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As Boolean
        Return Not (a1 = a2)
    End Operator
    Public Shared Operator <>(ByVal a1 As TypeStringFileSafe, ByVal a2 As String) As Boolean
        Return Not (a1 = a2)
    End Operator
    Public Function Trim() As TypeStringFileSafe
        ' Trim, ToUpperInvariant, Substring and Split call the String method directly, so they
        ' need a value that is not Nothing.
        Return value.Trim
    End Function
    Public Function ToUpperInvariant() As TypeStringFileSafe
        Return value.ToUpperInvariant()
    End Function

    Public Function Substring(ByVal from As Integer, ByVal length As Integer) As TypeStringFileSafe
        Return value.Substring(from, length)
    End Function

    Public Function Split(ByVal char1 As Char) As String()
        Return value.Split(char1)
    End Function
    Public Function Length() As Integer
        If value Is Nothing Then Return 0
        Return value.Length
    End Function
    Public Overrides Function ToString() As String
        If value Is Nothing Then
            Return "<null>"
        Else
            Return value
        End If
    End Function

    Public Function Contains(ByVal containString As String) As Boolean
        If value Is Nothing Then
            Return False
        Else
            Return value.Contains(containString)
        End If
    End Function

    Public Function ToStringFileSafe() As String
        If value Is Nothing Then
            Return "_"
        Else
            Return value.ToString
        End If
    End Function

    Public Function ToStringSpace() As String
        If value Is Nothing Then
            Return ""
        Else
            Return value.ToString
        End If
    End Function


End Structure
