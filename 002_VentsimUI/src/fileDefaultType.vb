''' <summary>
''' Serializable holder of three AirAttribute arrays, each Nothing until assigned.
''' </summary>
<Serializable>
Public Structure fileDefaultType

    Dim walltype() As VentsimObjects.AirAttribute
    Dim restype() As VentsimObjects.AirAttribute
    Dim shocktype() As VentsimObjects.AirAttribute

End Structure
