Imports SlimDX
''' <summary>
''' This sorts a given list from lowest z-height to highest and then by Easting and Northing, from lowest
''' to highest.
''' Used when walking up a shaft with a vector3 air, coord.
''' "As" shafts open with respoect to the previous deeper collar, it will pick-up and move through the lower
''' and usually smaller collars first so the air mesurements are first before the shaft openes more.
''' </summary>
Public Class SortVector3HiLow
    ''' <summary>
    ''' Lowest Z comes first. Equal Z then goes highest Northing (Y) first, then highest Easting
    ''' (X). Each difference passes through CInt, which rounds half to even, so gaps of 0.5 or less
    ''' compare as equal. A gap beyond the Int32 range throws OverflowException.
    ''' </summary>
    Public Function Compare(ByVal x As SlimDX.Vector3, ByVal y As SlimDX.Vector3) As Integer
        ' This is an exact float test. Z of 10.3 and 10.1 skip this branch yet return CInt(-0.2) =
        ' 0, so they tie without the Y and X checks.
        If x.Z = y.Z Then
            'else sort in Z thrn Y then X (Northing, Easting)
            If y.Y = x.Y Then
                Return CInt(y.X - x.X)
            Else
                Return CInt(y.Y - x.Y)
            End If
        Else
            'sort in Z so lower z's come first. This allows pushing the vector upwards along cns paths
            'when it gets to an intersection (High Z inter) it upramps by the difference in the hi z's
            Return CInt(x.Z - y.Z)
        End If
    End Function

End Class
''' <summary>
''' Highest Easting (X) first, with the same CInt rounding.
''' </summary>
Public Class SortVector3EW
    Public Function Compare(ByVal x As SlimDX.Vector3, ByVal y As SlimDX.Vector3) As Integer
        Return CInt(y.X - x.X)
    End Function
End Class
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
''' Highest X first; Y, Z and W play no part.
''' </summary>
Public Class SortVector4HiLo
    Public Function Compare(ByVal x As Vector4, ByVal y As Vector4) As Integer
        Return CInt(y.X - x.X)
    End Function
End Class
''' <summary>
''' Higher FixedHeight comes first. On a tie, a non-shaft undercreek diagonal sorts after an item
''' that is not one, and between two of them the higher MinimumAzimuth comes first. For shafts,
''' disjoint elevation ranges put the higher range first and overlapping ranges tie.
''' </summary>
Public Class SortLevels : Implements IComparer(Of levelType)
    Public Function Compare(ByVal x As levelType, ByVal y As levelType) As Integer Implements IComparer(Of levelType).Compare

        If Not x.FixedHeight = y.FixedHeight Then
            Return CInt(y.FixedHeight - x.FixedHeight)
        Else

            ' Any pair matching neither branch reaches End Function without a Return and yields 0,
            ' the Integer default, so it ties.
            If x.IsShaft = False And x.IsUnderCreekDiag = True Then

                If y.IsUndercreekDiag = False Then
                    Return 1
                ElseIf x.MinimumAzimuth > y.MinimumAzimuth Then
                    Return CInt(y.MinimumAzimuth - x.MinimumAzimuth)
                ElseIf x.MinimumAzimuth < y.MinimumAzimuth Then
                    Return CInt(y.MinimumAzimuth - x.MinimumAzimuth)
                Else
                    Return 0
                End If

            ElseIf x.isShaft = True Then
                ' x lies wholly below y, so the positive gap puts x after y.
                If x.MaximumElevation < y.MinimumElevation Then
                    Return CInt(y.MinimumElevation - x.MaximumElevation)
                ElseIf y.maximumElevation < x.MinimumElevation Then
                    Return CInt(y.MaximumElevation - x.minimumElevation)
                Else
                    Return 0
                End If
            End If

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
''' String.CompareTo uses the current culture, so the order can change with the user's locale. A
''' Nothing Text in x throws NullReferenceException.
''' </summary>
Public Class SortComboPairByText : Implements IComparer(Of TypeComboPair)
    Public Function Compare(ByVal x As TypeComboPair, ByVal y As TypeComboPair) As Integer Implements IComparer(Of TypeComboPair).Compare
        Return CInt(x.Text.CompareTo(y.Text))
    End Function
End Class
Public Class SortComboPairByValue : Implements IComparer(Of TypeComboPair)
    Public Function Compare(ByVal x As TypeComboPair, ByVal y As TypeComboPair) As Integer Implements IComparer(Of TypeComboPair).Compare
        Return CInt(x.Value - y.Value)
    End Function
End Class
Public Class SortComboPairByData : Implements IComparer(Of TypeComboPair)
    Public Function Compare(ByVal x As TypeComboPair, ByVal y As TypeComboPair) As Integer Implements IComparer(Of TypeComboPair).Compare
        Return CInt(x.Data - y.Data)
    End Function
End Class
''' <summary>
''' Higher assignedRes comes first. Within one assignedRes, end bulkheads come first and two end
''' bulkheads tie. The rest go higher fixedHeight first, then higher index.
''' </summary>
Public Class ResSort : Implements IComparer(Of meshStructure)


    Public Function Compare(ByVal x As meshStructure, ByVal y As meshStructure) As Integer Implements IComparer(Of meshStructure).Compare
        If (y.assignedRes = x.assignedRes) Then
            'sort by bulkhead: isEnd first then RL
            If y.IsEndBulkhead = True Then
                If x.IsEndBulkhead = False Then
                    Return 1
                End If
            ElseIf x.IsEndBulkhead = True Then
                Return -1
            Else
                If y.fixedHeight = x.fixedHeight Then
                    Return y.index - x.index
                Else
                    Return CInt(y.fixedHeight - x.fixedHeight)
                End If
            End If
        Else
            Return CInt(y.assignedRes - x.assignedRes)
        End If
    End Function
End Class
''' <summary>
''' Farthest from the camera first.
''' </summary>
Public Class TextSortHiLow : Implements IComparer(Of indexTextStructure)
    Public Function Compare(ByVal x As indexTextStructure, ByVal y As indexTextStructure) As Integer Implements IComparer(Of indexTextStructure).Compare
        Return CInt(y.distFromCamera - x.distFromCamera)
    End Function
End Class
Public Class TextSortLowHi : Implements IComparer(Of indexTextStructure)
    Public Function Compare(ByVal x As indexTextStructure, ByVal y As indexTextStructure) As Integer Implements IComparer(Of indexTextStructure).Compare
        Return CInt(x.distFromCamera - y.distFromCamera)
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
