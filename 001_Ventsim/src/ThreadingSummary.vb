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
    ''' (X).
    ''' </summary>
    Public Function Compare(ByVal x As SlimDX.Vector3, ByVal y As SlimDX.Vector3) As Integer
        ' This is an exact float test. Z of 10.3 and 10.1 skip this branch and are ordered by
        ' CompareTo, so any Z gap orders the points.
        If x.Z = y.Z Then
            'else sort in Z thrn Y then X (Northing, Easting)
            If y.Y = x.Y Then
                Return y.X.CompareTo(x.X)
            Else
                Return y.Y.CompareTo(x.Y)
            End If
        Else
            'sort in Z so lower z's come first. This allows pushing the vector upwards along cns paths
            'when it gets to an intersection (High Z inter) it upramps by the difference in the hi z's
            Return x.Z.CompareTo(y.Z)
        End If
    End Function

End Class
''' <summary>
''' Highest Easting (X) first.
''' </summary>
Public Class SortVector3EW
    Public Function Compare(ByVal x As SlimDX.Vector3, ByVal y As SlimDX.Vector3) As Integer
        Return y.X.CompareTo(x.X)
    End Function
End Class
''' <summary>
''' Highest X first; Y, Z and W play no part.
''' </summary>
Public Class SortVector4HiLo
    Public Function Compare(ByVal x As Vector4, ByVal y As Vector4) As Integer
        Return y.X.CompareTo(x.X)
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
            Return y.FixedHeight.CompareTo(x.FixedHeight)
        Else

            ' Any pair matching none of the branches reaches End Function without a Return and yields 0,
            ' the Integer default, so it ties.
            If x.IsShaft = False And x.IsUnderCreekDiag = True Then

                If y.IsUndercreekDiag = False Then
                    Return 1
                ElseIf x.MinimumAzimuth > y.MinimumAzimuth Then
                    Return y.MinimumAzimuth.CompareTo(x.MinimumAzimuth)
                ElseIf x.MinimumAzimuth < y.MinimumAzimuth Then
                    Return y.MinimumAzimuth.CompareTo(x.MinimumAzimuth)
                Else
                    Return 0
                End If

            ElseIf y.IsShaft = False And y.IsUnderCreekDiag = True And x.IsUnderCreekDiag = False Then
                Return -1
            ElseIf x.isShaft = True Then
                ' x lies wholly below y, so the positive gap puts x after y.
                If x.maxRL < y.minRL Then
                    Return y.minRL.CompareTo(x.maxRL)
                ElseIf y.maxRL < x.minRL Then
                    Return y.maxRL.CompareTo(x.minRL)
                Else
                    Return 0
                End If
            End If

        End If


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
        Return x.Data.CompareTo(y.Data)
    End Function
End Class
