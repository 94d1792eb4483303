' Stand-in for the Transformation assembly: a camera viewpoint, where the eye stands and the point
' it looks at. A plain stand-in: it holds the two points and computes no view.
Namespace Transformation

    Public Structure Point3D
        Public Property X As Double
        Public Property Y As Double
        Public Property Z As Double

        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub
    End Structure

    Public Class Viewpoint
        Public Property PositionVector As Point3D
        Public Property TargetVector As Point3D
    End Class

End Namespace
