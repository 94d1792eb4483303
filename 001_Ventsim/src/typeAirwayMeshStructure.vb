''' <summary>
''' Links two node ids, with a spanned flag and a Double sort key.
''' </summary>
Public Structure typeAirwayMeshStructure
    Public nodeFrom As Integer
    Public nodeTo As Integer
    Public spanned As Boolean
    Public resSort As Double
End Structure
