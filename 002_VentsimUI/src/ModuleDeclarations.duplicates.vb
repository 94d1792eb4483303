''' <summary>
''' A generic type safe string structure
''' </summary>
<Serializable()>
Public Structure TypeStringFileSafe

    ''' <summary>
    ''' The default value of this structure holds Nothing, so Trim, Substring, Split, Length and
    ''' Contains throw NullReferenceException until a string has been assigned.
    ''' </summary>
    Private value_ As String

    Private Sub New(value As String)
        Me.value_ = value
    End Sub

    ''' <summary>
    ''' Allows the implicit cast of basic string to TypeStringFileSafe
    ''' </summary>
    Public Shared Widening Operator CType(value As String) As TypeStringFileSafe
        Return New TypeStringFileSafe(value)
    End Operator

    ''' <summary>
    '''  Allows the implicit string conversion of the TypeStringFileSafe class.
    ''' </summary>
    Public Shared Widening Operator CType(value As TypeStringFileSafe) As String
        Return value.value_
    End Operator

    ''' <summary>
    '''  Allows for two TypeStringFileSafe ojects to be additioned together.
    ''' </summary>
    Public Shared Operator +(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As TypeStringFileSafe
    Return new TypeStringFileSafe(a1.value_ & a2.value_)
    End Operator

    ''' <summary>
    '''  Allows TypeStringFileSafe ojects to be compared.
    ''' </summary>
    Public Shared Operator =(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As Boolean
    ' Visual Basic string comparison treats Nothing and "" as equal.
    Return a1.value_ = a2.value_
    End Operator

    ''' <summary>
    '''  Allows TypeStringFileSafe ojects to be compared.
    ''' </summary>
    Public Shared Operator =(a1 As TypeStringFileSafe, a2 As String) As Boolean
    Return a1.value_ = a2
    End Operator

    ''' <summary>
    '''  Allows TypeStringFileSafe ojects to be compared.
    ''' </summary>
    Public Shared Operator <>(a1 As TypeStringFileSafe, a2 As TypeStringFileSafe) As Boolean
        Return a1.value_ <> a2.value_
    End Operator

    ''' <summary>
    '''  Allows TypeStringFileSafe ojects to be compared.
    ''' </summary>
    Public Shared Operator <>(a1 As TypeStringFileSafe, a2 As String) As Boolean
        Return a1.value_ <> a2
    End Operator

    Public Function Trim() As TypeStringFileSafe
        ' The String result converts back through the widening operator.
        Return value_.Trim
    End Function

    Public Function ToUpperInvariant() As TypeStringFileSafe
        Return value_.ToUpperInvariant
    End Function

    Public Function Substring(from As Integer, length As Integer) As TypeStringFileSafe
        Return value_.Substring(from, length)
    End Function

    Public Function Split(char1 As Char) As String()
        Return value_.Split(char1)
    End Function

    Public Function Length() As Integer
        Return value_.Length
    End Function

    Public Overrides Function ToString() As String
        Return value_
    End Function

    Public Function Contains(containString As String) As Boolean
        Return value_.Contains(containString)
    End Function

    Public Function ToStringFileSafe() As String
        ' Spaces, CR, LF and tabs are removed. The vbCrLf entry finds nothing, because vbCr and
        ' vbLf are removed before it.
        Dim replaceChars As String() = {" ", vbCr, vbLf, vbCrLf, vbTab}
        Dim corrected As String = value_
        For Each item In replaceChars
            corrected = corrected.Replace(item, "")
        Next
        Return corrected
    End Function

    Public Function ToStringSpace() As String
        ' vbCr and vbLf are each replaced before vbCrLf, so a CR LF pair becomes two spaces: "a" &
        ' vbCrLf & "b" gives "a  b".
        Dim replaceChars As String() = {vbCr, vbLf, vbCrLf, vbTab}
        Dim corrected As String = value_
        For Each item In replaceChars
            corrected = corrected.Replace(item, " ")
        Next
        Return corrected
    End Function

End Structure

''' <summary>
''' double precision (2D) XY data
''' </summary>
Public Structure vectordbl2

    Public x As Double
    Public y As Double

    Sub New(x As Double, y As Double)
        Me.x = x
        Me.y = y
    End Sub

End Structure

Public Structure TypeFuseIndex

    Public distance As Double
    Public index As Int32
    Public nodePosition As TypeFuseEnd

    Sub New(dist As Double, ind As Int32, enter As TypeFuseEnd)
        distance = dist
        index = ind
        nodePosition = enter
    End Sub
End Structure
