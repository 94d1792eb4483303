''' <summary>
''' Explicit values keep stored numbers fixed; nonAuto is 0, separator is -99.
''' </summary>
<Serializable()>
Public Enum AutoRegulatorType
    nonAuto = 0
    regulatorBased = 1
    orificeBased = -1
    separator = -99
End Enum
