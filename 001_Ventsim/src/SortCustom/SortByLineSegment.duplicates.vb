Namespace SortCustom
''' <summary>
''' Compare is a plain method here, not an IComparer implementation, so pass it to Sort as a
''' Comparison delegate.
''' </summary>
Public Class SortByLineSegment
    Private _descending As Boolean

    Function Compare(x As linesegment3d_Sorted, y As linesegment3d_Sorted) As Integer
        Return 0
    End Function
End Class
End Namespace
