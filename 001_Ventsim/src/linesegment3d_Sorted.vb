Imports Ventsim.SortCustom
Imports SharpDX


''' <summary>
''' Holds only the two endpoints, set directly, since there is no constructor to order p1 and p2.
''' </summary>
<Serializable> Public Structure linesegment3d_Sorted
    'Sorts out the point structure, do not allow for wrong direction
    Public p1 As Vector3
    Public p2 As Vector3
#Region " Constructors"
    Public Function equal(ByVal compare As linesegment3d_Sorted) As Boolean
        Return True
    End Function
    Public Function Length() As Single
        Return 0
    End Function

#End Region
End Structure
