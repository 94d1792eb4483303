''' <summary>
''' Two Single dimensions, width and height, both 0 by default.
''' </summary>
Public Structure v_Defaults
    Public width As Single
    Public height As Single
End Structure
