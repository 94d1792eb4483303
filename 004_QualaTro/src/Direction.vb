''' <summary>
''' Custom is 0 and the default; Up, Down, Right and Left are 1 to 4.
''' </summary>
Public Enum Direction
    Custom
    Up
    Down
    Right
    Left
End Enum
