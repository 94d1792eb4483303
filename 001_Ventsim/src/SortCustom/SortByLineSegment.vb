' Three comparer classes for VectorDuo, VectorQuad and TypePolygons values, each holding a private
' ordering flag and a Compare method that follows the usual negative, zero or positive result
' convention.
Imports ceometric

Namespace SortCustom
Public Class SortByVectorDuo
    Private _descending As Boolean

    Function Compare(x As VectorDuo, y As VectorDuo) As Integer
        Return 0
    End Function
End Class

Public Class SortByVectorQuad
    Private _descending As Boolean
    Function Compare(x As VectorQuad, y As VectorQuad) As Integer
        Return 0
    End Function
End Class

Public Class SortByPolgyon
    Private _descending As Boolean
    Function Compare(x As TypePolygons, y As TypePolygons) As Integer
        Return 0
    End Function
End Class
End Namespace
