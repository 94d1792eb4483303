' Stand-in for the Patch assembly: its point in the plane, here a fan curve point (x the flow,
' y the pressure).
Namespace Patch

    Public Class Point
        Public Property x As Double
        Public Property y As Double

        Public Sub New(x As Double, y As Double)
            Me.x = x
            Me.y = y
        End Sub
    End Class

End Namespace
