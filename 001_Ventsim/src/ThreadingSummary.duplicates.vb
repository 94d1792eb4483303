Imports SlimDX
''' <summary>
''' A differing Z puts the highest Z first here. Ties then go lowest Northing, then lowest Easting,
''' with the same CInt rounding.
''' </summary>
Public Class SortVector3LoHi
    Public Function Compare(ByVal x As SlimDX.Vector3, ByVal y As SlimDX.Vector3) As Integer
        If x.Z = y.Z Then
            'else sort in Z then Y then X (Northing, Easting)
            If x.Y = y.Y Then
                Return CInt(x.X - y.X)
            Else
                Return CInt(x.Y - y.Y)
            End If
        Else
            'sort in Z so lower z's come first. This allows pushing the vector upwards along cns paths
            'when it gets to an intersection (High Z inter) it upramps by the difference in the hi z's
            Return CInt(y.Z - x.Z)
        End If
    End Function
End Class
''' <summary>
''' Highest X first, by plain Integer subtraction with no rounding step.
''' </summary>
Public Class SortPoints : Implements IComparer(Of Point)

    Public Function Compare(ByVal x As System.Drawing.Point, ByVal y As System.Drawing.Point) As Integer Implements IComparer(Of System.Drawing.Point).Compare
        Return y.X - x.X
    End Function
End Class
Public Class SortPointFDesc : Implements IComparer(Of PointF)


    Public Function Compare(ByVal x As System.Drawing.PointF, ByVal y As System.Drawing.PointF) As Integer Implements IComparer(Of System.Drawing.PointF).Compare
        Return CInt(y.Y - x.Y)
    End Function
End Class
''' <summary>
''' CompareTo yields only -1, 0 or 1, so a gap under 0.5 still orders here, unlike the subtracting
''' comparers. Lowest Y comes first.
''' </summary>
Public Class SortPointFAsc : Implements IComparer(Of PointF)
    Public Function Compare(ByVal x As System.Drawing.PointF, ByVal y As System.Drawing.PointF) As Integer Implements IComparer(Of System.Drawing.PointF).Compare
        Return CInt(x.Y.CompareTo(y.Y))
    End Function
End Class
''' <summary>
''' Same order as SortPointFDesc: highest Y first.
''' </summary>
Public Class PointSortFbyY : Implements IComparer(Of PointF)
    Public Function Compare(ByVal x As System.Drawing.PointF, ByVal y As System.Drawing.PointF) As Integer Implements IComparer(Of System.Drawing.PointF).Compare
        Return CInt(y.Y - x.Y)
    End Function
End Class
Public Class PointSortbyY : Implements IComparer(Of Point)
    Public Function Compare(ByVal x As System.Drawing.Point, ByVal y As System.Drawing.Point) As Integer Implements IComparer(Of System.Drawing.Point).Compare
        Return y.Y - x.Y
    End Function
End Class
