''' <summary>
''' takes a string and performs the check
''' </summary>
''' <remarks></remarks>
<Serializable>
Public Structure TypeStringFileSafe
    ''' <summary>
    ''' Stays Nothing in a default structure value, such as a new array element; every reader below
    ''' turns that into an empty string.
    ''' </summary>
    Private safeValue As String
    Private Sub New(ByVal value As String)
        ' The pattern matches one character outside letters, digits, space, plus, underscore and
        ' hyphen, and each character is tested alone, so "a/b.c d" keeps "abc d".
        Dim r As New Text.RegularExpressions.Regex("[^a-zA-Z0-9 +_-]")
        Dim q = From item In value Where Not r.IsMatch(item)
        safeValue = New String(q.ToArray())
    End Sub

    Public Shared Widening Operator CType(ByVal value As String) As TypeStringFileSafe
        Return New TypeStringFileSafe(value)
    End Operator
    Public Shared Widening Operator CType(ByVal value As TypeStringFileSafe) As String
        If value.safeValue Is Nothing Then
            Return ""
        Else
            Return value.safeValue
        End If
    End Operator

    ''' <summary>
    ''' Both operands are already filtered, so joining them and converting back removes nothing
    ''' more; the result is the two texts end to end.
    ''' </summary>
    Public Shared Operator +(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As TypeStringFileSafe
        Return CType(CType(a1, String) & CType(a2, String), TypeStringFileSafe)

    End Operator
    ''' <summary>
    ''' Equality compares the filtered texts, so a Nothing value equals an empty one.
    ''' </summary>
    Public Shared Operator =(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As Boolean
        Return CType(a1, String) = CType(a2, String)
    End Operator
    Public Shared Operator =(ByVal a1 As TypeStringFileSafe, ByVal a2 As String) As Boolean
        Return CType(a1, String) = a2
    End Operator
    Public Shared Operator <>(ByVal a1 As TypeStringFileSafe, ByVal a2 As TypeStringFileSafe) As Boolean
        Return Not CType(a1, String) = CType(a2, String)
    End Operator

    Public Shared Operator <>(ByVal a1 As TypeStringFileSafe, ByVal a2 As String) As Boolean
        Return CType(a1, String) <> a2
    End Operator

    ''' <summary>
    ''' The String result widens back through the converting operator, so it is filtered again;
    ''' Substring does the same and throws as String.Substring does for out-of-range arguments.
    ''' </summary>
    Public Function Trim() As TypeStringFileSafe
        Return CType(Me, String).Trim
    End Function
    Public Function ToUpperInvariant() As TypeStringFileSafe
        Return CType(Me, String).ToUpperInvariant
    End Function

    Public Function Substring(ByVal from As Integer, ByVal length As Integer) As TypeStringFileSafe
        Return CType(Me, String).Substring(from, length)
    End Function
    ''' <summary>
    ''' Split, Replace and ToStringFileSafe return plain strings, which are not filtered.
    ''' </summary>
    Public Function Split(ByVal char1 As Char) As String()
        Return CType(Me, String).Split(char1)
    End Function
    Public Function Length() As Integer
        Return CType(Me, String).Length
    End Function
    ''' <summary>
    ''' A copy of the value.
    ''' </summary>
    Public Function Clone() As TypeStringFileSafe
        Return Me
    End Function
    Public Overrides Function ToString() As String
        Return CStr(Me)
    End Function

    Public Function Contains(ByVal containString As String) As Boolean
        Return ToStringFileSafe.Contains(containString)
    End Function

    Public Function ToStringFileSafe() As String
        If safeValue Is Nothing Then Return ""
        Return safeValue
    End Function

    ''' <summary>
    ''' Underscores become spaces: "deep_shaft" gives "deep shaft".
    ''' </summary>
    Public Function ToStringSpace() As String
        If safeValue Is Nothing Then Return ""
        Dim str As String = safeValue
        Return str.Replace("_", " ")
    End Function

    Public Function Replace(a As String, b As String) As String
        Return ToStringFileSafe.Replace(a, b)
    End Function
End Structure
