''' <summary>
''' Stores a 3D segment as endpoints P0 and P1, and derives its length, midpoint, and a plan slope
''' and bearing from them.
''' </summary>
Public Structure lineSegmentTrue
	Public P0 As vectordbl3
	Public P1 As vectordbl3

	Public Shared Operator *(ByVal c As lineSegmentTrue, ByVal d As Single) As lineSegmentTrue

	End Operator

	Public Function Length() As Double
		Return P1.LengthTo(P0)
	End Function

	Public Function Mid() As vectordbl3
		Return (P1 - P0) / 2 + P0
	End Function

	''' <summary>
	''' Rise in Y over run in X, with Z ignored; for example (0,0,0) to (2,1,5) gives 0.5.
	''' </summary>
	Public Function Gradient() As Single
		Return (P1.Y - P0.Y) / (P1.X - P0.X)
	End Function
	Public Function Bearing() As Single
		' Arctangent of the slope converted to degrees, so results lie between -90 and 90; a slope
		' of 0.5 gives about 26.57.
		Return Math.Atan(Gradient) * 180 / Math.PI
	End Function
	Public Sub New(ByVal x0 As Single, ByVal y0 As Single, ByVal z0 As Single, ByVal x1 As Single, ByVal y1 As Single, ByVal z1 As Single)
		P0 = New vectordbl3(x0, y0, z0)
		P1 = New vectordbl3(x1, y1, z1)

	End Sub
	Public Sub New(ByVal pos0 As vectordbl3, ByVal pos1 As vectordbl3)
		P0 = pos0
		P1 = pos1

	End Sub

	Public Function toStringFile(header As Boolean, comparison As Boolean, hasFan As Boolean) As String

	End Function

End Structure
