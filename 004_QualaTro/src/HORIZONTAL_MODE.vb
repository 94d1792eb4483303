''' <summary>
''' Left is 0 and the default, Center is 1, Right is 2.
''' </summary>
Public Enum HORIZONTAL_MODE
    Left
    Center
    Right
End Enum
