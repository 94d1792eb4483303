''' <summary>
''' A pair of Double coordinates, set together by the constructor.
''' </summary>
Public Structure vectordbl2
    Public x, y As Double
    Sub New(x As Double, y As Double)
        Me.x = x
        Me.y = y
    End Sub

End Structure
