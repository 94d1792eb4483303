''' <summary>
''' Tracks one path being explored: the node list, the running distance, a bit set of visited nodes
''' and a stop flag.
''' </summary>
Public Class typePathProgress
    Public distance As Double
    Public nodeExists As BitArray
    Public killPath As Boolean
    Public path As List(Of Integer)

    Public Sub AddDistance(distanceValue As Double)
    End Sub

    ''' <summary>
    ''' This form leaves nodeExists and path as Nothing, and distance as 0.
    ''' </summary>
    Public Sub New()
        killPath = False
    End Sub

    Public Sub New(myPath As List(Of Integer), initialDistance As Double, Optional oldBits As BitArray = Nothing)
        killPath = False
        distance = initialDistance
        ' Gives room for node indices 0 to 4999, all False at first.
        nodeExists = New BitArray(5000, False)
        If oldBits IsNot Nothing Then
            ' Copying oldBits into a new BitArray means marking nodes on this path leaves the
            ' source bits unchanged; the 5000-bit array made above is then replaced.
            nodeExists = New BitArray(oldBits)
        End If
        ' The list is stored, not copied, so adding to it also changes the caller's list.
        path = myPath
    End Sub

    Public Function GetLastMember() As Integer
        Return 0
    End Function

    Public Function GetLastIndex() As Integer
        Return 0
    End Function

End Class
