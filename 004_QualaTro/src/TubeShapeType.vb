''' <summary>
''' The shape of a fan's tube.
''' </summary>
Public Enum TubeShapeType
    Circular
    Rectangular
End Enum
