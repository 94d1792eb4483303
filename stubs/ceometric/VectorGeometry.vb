' Stand-in for the ceometric assembly (computational geometry): the vector types of its
' VectorGeometry namespace that this program names. The program only declares values of these
' types, so each is a plain holder of its coordinates.
Namespace ceometric.VectorGeometry

    Public Structure Vector2
        Public X As Double
        Public Y As Double

        Public Sub New(x As Double, y As Double)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure Vector3
        Public X As Double
        Public Y As Double
        Public Z As Double

        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub
    End Structure

    Public Structure Point3
        Public X As Double
        Public Y As Double
        Public Z As Double

        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub
    End Structure

    ''' <summary>A straight edge between two points.</summary>
    Public Class Edge
        Public ReadOnly Property StartPoint As Point3
        Public ReadOnly Property EndPoint As Point3

        Public Sub New(startPoint As Point3, endPoint As Point3)
            _StartPoint = startPoint
            _EndPoint = endPoint
        End Sub
    End Class

End Namespace
