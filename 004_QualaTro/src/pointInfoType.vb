''' <summary>
''' A found point: where it lies and how far it is from the query.
''' </summary>
Partial Public Structure pointInfoType
    Public location As SharpDX.Vector3
    Public distance As Single

End Structure
