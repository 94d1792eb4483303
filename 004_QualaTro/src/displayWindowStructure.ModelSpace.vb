''' <summary>
''' What a 3D window holds of the model: the range of airway indices it draws buffers for (read by
''' 002's clsFormGraphics).
''' </summary>
Partial Public Class displayWindowStructure
    Public modelSpace As New DisplayModelSpace
End Class

Public Class DisplayModelSpace
    Public ReadOnly Property Airway As New IndexRange
End Class

''' <summary>A range of indices from 0; UpperBound is -1 while it is empty.</summary>
Public Class IndexRange
    Public Property UpperBound As Integer = -1
End Class
