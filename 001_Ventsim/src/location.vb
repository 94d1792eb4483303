''' <summary>
''' Value types for gas mixtures and an older heat record: TypeGasStructure pairs TypeGasElement
''' entries with a total mass and declares + and - between mixtures.
''' </summary>
Public Structure TypeGasStructure

    Public Gases As TypeGasElement()
    Public TotalMass As Double

    Public Shared Operator +(ByVal c As TypeGasStructure, ByVal d As TypeGasStructure) As TypeGasStructure
        Return Nothing
    End Operator
    Public Shared Operator -(ByVal c As TypeGasStructure, ByVal d As TypeGasStructure) As TypeGasStructure
        Return Nothing
    End Operator

End Structure
Public Structure TypeHeatOld
    Public Age As Single
    Public WF As Single
    Public RS As Single
    Public BD As Single
    Public HeatSource As TypeHeatSource
    Public P As Single
    Public WB As Single
    Public DB As Single
    Public FIXED As Boolean
End Structure
