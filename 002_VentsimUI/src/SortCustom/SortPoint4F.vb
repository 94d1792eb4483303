Imports QualaTro
Imports SharpDX

Namespace SortCustom

    ''' <summary>
    ''' Sorts according to voxx text location
    ''' </summary>
    Public Class SortPoint4F
        Implements Generic.IComparer(Of QualaTro.Point4F)

        ''' <summary>
        ''' sorts according to the height of the level
        ''' </summary>
        ''' <param name="x"></param>
        ''' <param name="y"></param>
        ''' <returns></returns>
        Public Function Compare(x As QualaTro.Point4F, y As QualaTro.Point4F) As Integer Implements Generic.IComparer(Of QualaTro.Point4F).Compare
            ' All ordering rules live in Point4F.CompareTo. This class only adapts them to
            ' IComparer for List.Sort and Array.Sort.
            Return x.CompareTo(y)
        End Function

    End Class

End Namespace
