''' <summary>
''' Single contaminant, dust and smoke levels, with dust and smoke split in/out, plus an activate
''' flag.
''' </summary>
Public Structure typeDynaContams
    Public contaminants As Single 'Gases
    Public dust As Single
    Public dustIn As Single
    Public dustOut As Single
    Public smokeIn As Single
    Public smokeOut As Single
    Public activate As Boolean

End Structure
