''' <summary>
''' Defines two small value types: point2D holds Double coordinates and point3F holds Single
''' coordinates, both as public fields set by their constructors. ToString writes one labelled line
''' per axis, with the lines separated by CRLF. Each type's shared Distance method returns the
''' straight-line Euclidean distance between two points.
''' </summary>
<Serializable()> Public Structure point2D
	Public x As Double
	Public y As Double

	Public Sub New(x As Double, y As Double)
		Me.x = x
		Me.y = y
	End Sub

	Public Overrides Function ToString() As String
		Return "X " + vbTab + vbTab + " = " + x.ToString + vbCrLf + "Y " + vbTab + vbTab + " = " + y.ToString
	End Function

	Public Shared Operator +(ByVal c As point2D, ByVal d As point2D) As point2D

	End Operator

	Public Shared Operator -(ByVal c As point2D, ByVal d As point2D) As point2D

	End Operator

	Public Shared Operator /(ByVal c As point2D, ByVal d As Integer) As point2D

	End Operator

	Public Shared Function Distance(P0 As point2D, P1 As point2D) As Double
		' The sum of squares is never negative, so Math.Abs leaves it unchanged; for example (0,0)
		' to (3,4) gives 5.
		Return Math.Sqrt(Math.Abs(Math.Pow(P0.X - P1.X, 2) + Math.Pow(P0.Y - P1.Y, 2)))
	End Function
End Structure

Public Structure point3F
	Public x As Single
	Public y As Single
	Public z As Single

	Public Sub New(x As Single, y As Single, z As Single)
		Me.x = x
		Me.y = y
		Me.z = z
	End Sub

	Public Overrides Function ToString() As String
		Return "X " + vbTab + vbTab + " = " + x.ToString + vbCrLf + "Y " + vbTab + vbTab + " = " + y.ToString + vbCrLf + "Z " + vbTab + vbTab + " = " + z.ToString
	End Function

	Public Shared Operator +(ByVal c As point3F, ByVal d As point3F) As point3F

	End Operator

	Public Shared Operator -(ByVal c As point3F, ByVal d As point3F) As point3F

	End Operator

	Public Shared Operator /(ByVal c As point3F, ByVal d As Integer) As point3F

	End Operator

	Public Shared Function Distance(P0 As point3F, P1 As point3F) As Single
		' Math.Sqrt returns a Double, which is narrowed to Single on return; for example (0,0,0)
		' to (1,2,2) gives 3.
		Return Math.Sqrt(Math.Abs(Math.Pow(P0.X - P1.X, 2) + Math.Pow(P0.Y - P1.Y, 2) + Math.Pow(P0.Z - P1.Z, 2)))
	End Function
End Structure
