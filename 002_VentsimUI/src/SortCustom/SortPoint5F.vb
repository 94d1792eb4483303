Imports SharpDX

Namespace SortCustom

    ''' <summary>
    ''' Sorts according to voxx text location
    ''' </summary>
    Public Class SortPoint5F
        Implements Generic.IComparer(Of Point5F)

        ''' <summary>
        ''' sorts according to the height of the level
        ''' </summary>
        ''' <param name="x"></param>
        ''' <param name="y"></param>
        ''' <returns></returns>
        Public Function Compare(x As Point5F, y As Point5F) As Integer Implements Generic.IComparer(Of Point5F).Compare
            ' Orders by the Point4F comparison first. ident only breaks ties, so points at the
            ' same position still sort consistently.
            Dim intDiff As Integer = CType(x, QualaTro.Point4F).CompareTo(CType(y, QualaTro.Point4F))
            If intDiff <> 0 Then Return intDiff
            Return x.ident.CompareTo(y.ident)
        End Function

    End Class

End Namespace
