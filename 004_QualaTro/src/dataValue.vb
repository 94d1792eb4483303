''' <summary>
''' Pairs a string with a number; the constructor sets both.
''' </summary>
Public Structure dataValue

    Public vNum As Double
    Public vStr As String

    Public Sub New(vS As String, vN As Double)
        vStr = vS
        vNum = vN
    End Sub

End Structure
