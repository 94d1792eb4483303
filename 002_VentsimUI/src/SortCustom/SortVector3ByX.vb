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
            ' The X difference is rounded to Integer with banker's rounding. X values of 3.4 and
            ' 3.0 give CInt(0.4) = 0, so they compare equal, and a difference of 0.5 also gives 0.
            ' A difference outside the Integer range throws OverflowException. This is not an
            ' IComparer, so pass AddressOf Compare as a Comparison(Of Vector3).
            Return CInt(x.X - y.X)
        End Function

    End Class

End Namespace
