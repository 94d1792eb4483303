' Stand-in for the ceometric assembly (computational geometry): the vector types of its
' VectorGeometry namespace that this program names. The program only declares values of these
' types, so each is a plain holder of its coordinates.
Namespace ceometric.VectorGeometry

    Public Structure Vector2
        Public X As Double
        Public Y As Double
    End Structure

    Public Structure Vector3
        Public X As Double
        Public Y As Double
        Public Z As Double
    End Structure

    Public Structure Point3
        Public X As Double
        Public Y As Double
        Public Z As Double
    End Structure

    ''' <summary>A straight edge between two points.</summary>
    Public Class Edge
        Public StartPoint As Point3
        Public EndPoint As Point3
    End Class

End Namespace
