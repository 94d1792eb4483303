''' <summary>
''' A place in the model, in metres.
''' </summary>
Public Structure VectorType
    Public x As Double
    Public y As Double
    Public z As Double

    Public Sub New(x As Double, y As Double, z As Double)
        Me.x = x
        Me.y = y
        Me.z = z
    End Sub
End Structure
