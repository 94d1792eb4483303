' Holds an immutable 2D point with single-precision coordinates and measures it against other
' shapes. It gives straight-line distance to another point, and distance to a line and mirror
' image across a line through the foot point the line computes. It tests whether it lies inside a
' rectangle using that rectangle's crossing count.
Namespace clip2Dtriangles
    Public Class myPoint

        Public ReadOnly Property X As Single
        Public ReadOnly Property Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub

        Public Sub New(P As myPoint)
            Me.X = P.X
            Me.Y = P.Y
        End Sub
        Public Function getDistance(P As myPoint) As Single
            Dim d = Math.Sqrt(Math.Pow(Me.X - P.X, 2) + Math.Pow(Me.Y - P.Y, 2))
            Return d
        End Function
        ''' <summary>
        ''' Distance to a line is the distance from this point to the foot point that l.getFoot
        ''' returns for it.
        ''' </summary>
        Public Function getDistance(l As LineofTwoPoints) As Single
            Dim P = l.getFoot(Me)
            Return getDistance(P)
        End Function
        Public Function getReflection(l As LineofTwoPoints) As myPoint
            Dim P1 = l.getFoot(Me)

            ' The foot is the midpoint between the point and its mirror image, so doubling the
            ' offset to it lands on the far side; e.g. (1,3) with foot (1,0) gives (1,-3).
            Dim X1 = Me.X + 2 * (P1.X - Me.X)

            Dim Y1 = Me.Y + 2 * (P1.Y - Me.Y)

            Dim P2 = New myPoint(X1, Y1)
            Return P2
        End Function
        Public Function ifContainedIn(rect As myRectangle) As Boolean
            ' An odd crossing count means inside; an even one (0, or 2 left of the box) outside.
            Return If(rect.getCrossingNumber(Me) Mod 2 = 1, True, False)
        End Function
    End Class
End Namespace
