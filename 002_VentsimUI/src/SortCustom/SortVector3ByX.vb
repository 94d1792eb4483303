Imports SharpDX

Namespace SortCustom

    ''' <summary>
    ''' Sorts according to voxx text location
    ''' </summary>
    Public Class SortVector3ByX

        ''' <summary>
        ''' sorts according to the X value
        ''' </summary>
        ''' <param name="x"></param>
        ''' <param name="y"></param>
        ''' <returns></returns>
        Public Function Compare(x As Vector3, y As Vector3) As Integer
            ' The X values are compared directly, so fractional differences keep their order
            ' and large differences cannot overflow. This is not an
            ' IComparer, so pass AddressOf Compare as a Comparison(Of Vector3).
            Return x.X.CompareTo(y.X)
        End Function

    End Class

End Namespace
