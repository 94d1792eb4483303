Imports SharpDX

Public Class SortByLineSegment

    ''' <summary>
    ''' Returns 0 for every pair, so all segments compare as equal.
    ''' </summary>
    Public Function Compare(x As linesegment3d_Sorted, y As linesegment3d_Sorted) As Integer
        Return 0
    End Function
End Class
