''' <summary>
''' Orders mesh entries and text entries for sorting. ResSort puts the highest assignedRes first. It
''' breaks ties by end-bulkhead status, then by fixedHeight, then by index, each from high to low.
''' The two text comparers order by distFromCamera: TextSortHiLow puts the farthest first and
''' TextSortLowHi the nearest first.
''' </summary>
Public Class ResSort : Implements IComparer(Of meshStructure)


    Public Function Compare(ByVal x As meshStructure, ByVal y As meshStructure) As Integer Implements IComparer(Of meshStructure).Compare
        ' At equal resistance, an end bulkhead sorts before one that is not. When both are end
        ' bulkheads, no Return runs and the function yields 0.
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
                    ' Puts the higher index first. For example, x.index 3 and y.index 5 give 2, so
                    ' x sorts after y.
                    Return y.index - x.index
                Else
                    Return y.fixedHeight.CompareTo(x.fixedHeight)
                End If
            End If
        Else
            Return y.assignedRes.CompareTo(x.assignedRes)
        End If
    End Function
End Class
Public Class TextSortHiLow : Implements IComparer(Of indexTextStructure)
    Public Function Compare(ByVal x As indexTextStructure, ByVal y As indexTextStructure) As Integer Implements IComparer(Of indexTextStructure).Compare
        Return y.distFromCamera.CompareTo(x.distFromCamera)
    End Function
End Class
Public Class TextSortLowHi : Implements IComparer(Of indexTextStructure)
    Public Function Compare(ByVal x As indexTextStructure, ByVal y As indexTextStructure) As Integer Implements IComparer(Of indexTextStructure).Compare
        Return x.distFromCamera.CompareTo(y.distFromCamera)
    End Function
End Class
