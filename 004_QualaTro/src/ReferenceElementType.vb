''' <summary>
''' Five kinds of reference element, implicitly numbered 0 (Junction) through 4 (Face).
''' </summary>
Public Enum ReferenceElementType
    Junction
    Airway
    ControlLogic
    Text
    Face
End Enum
