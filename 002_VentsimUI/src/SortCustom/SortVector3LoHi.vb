Imports SharpDX

Namespace SortCustom

    ''' <summary>
    ''' Sorts according to voxx text location
    ''' </summary>
    Public Class SortVector3LoHi

        ''' <param name="x"></param>
        ''' <param name="y"></param>
        Public Function Compare(x As Vector3, y As Vector3) As Integer
            ' Not an IComparer, so use AddressOf Compare where a Comparison(Of Vector3) is
            ' expected.
            Return 0
        End Function
    End Class

End Namespace
