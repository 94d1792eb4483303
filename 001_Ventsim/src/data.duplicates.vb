''' <summary>
''' Plain value holders: dataValue pairs a number with a text, colorArray holds one red, green and
''' blue integer colour, and colorConstructor groups colour arrays with point ranges, bounds and
''' display flags.
''' </summary>
Public Structure dataValue
    Public vNum As Single
    Public vStr As String
    Public Sub New(ByVal vS As String, ByVal vN As Single)
    End Sub
End Structure
Public Structure colorArray
    Dim red As Integer
    Dim green As Integer
    Dim blue As Integer
    Public Sub New(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
    End Sub
End Structure
Public Structure colorConstructor
    Dim ranges As PointF()
    Dim colors() As colorArray
    Dim low As Integer
    Dim high As Integer
    Dim lowHide As Boolean
    Dim highHide As Boolean
    Dim makeStaticFlag As Boolean
    Dim spreadMethod As Integer
End Structure
