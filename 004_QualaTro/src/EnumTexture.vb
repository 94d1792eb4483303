''' <summary>
''' Integer-backed values 0 to 3; Nil is 0 and therefore the default.
''' </summary>
Public Enum EnumTexture As Integer
    Nil
    Custom
    Clouds
    Ground
End Enum
