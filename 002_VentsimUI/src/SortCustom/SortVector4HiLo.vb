Imports SharpDX

Namespace SortCustom

    ''' <summary>
    ''' Sorts according to voxx text location
    ''' </summary>
    Public Class SortVector4HiLo

        ''' <param name="x"></param>
        ''' <param name="y"></param>
        Public Function Compare(x As Vector4, y As Vector4) As Integer
            ' Not an IComparer, so use AddressOf Compare where a Comparison(Of Vector4) is
            ' expected.
            Return 0
        End Function
    End Class

End Namespace
