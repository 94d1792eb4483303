Imports ZeroFormatter
Imports O2S.Components.PDFRender4NET
Public Class Maths

	Public maxIt As Integer

#Region "Methods"

	Public Function vectorToCartesianDegrees(Vect As vectordbl3) As SharpDX.Vector3

	End Function
	''' <summary>
	''' [(x1-x2)²+(y1-y2)²]½
	''' </summary>
	Public Function distance2dPoints(p1 As System.Drawing.PointF, p2 As System.Drawing.PointF) As Single
		' Raising to 1/2 is the square root, e.g. (0,0) to (3,4) gives 5.
		Return ((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2) ^ (1 / 2)
	End Function
	''' <summary>
	''' [(x1-x2)²+(y1-y2)²]½
	''' </summary>
	Public Function distance2dPoints(p1 As vectordbl2, p2 As vectordbl2) As Single
		Return p1.LengthTo(p2)
	End Function

	''' <summary>
	''' Volume of a rectangular dam with uniform weight ratio (Pa)
	''' </summary>
	Public Function VolumeRectangularDam(height As Single, width As Single, leftHeight As Single, leftWidth As Single, rightHeight As Single, rightWidth As Single, width2 As Single) As Single
		' Sum of four rectangles: main, left, right, and width2 at the main height. For example
		' 2×3 + 1×1 + 1×1 + 0.5×2 = 9.
		Return height * width + leftHeight * leftWidth + rightHeight * rightWidth + width2 * height
	End Function


	''' <summary>
	''' Find height of truncated cone where radius at top = radius2 and radius at bottom = radius1
	''' </summary>
	Public Function HeightTruncatedCone(radiusBottom As Single, ratio As Single, Volume As Single) As Single
		' Frustum volume V = π·h·r²·(k²+k+1)/3 solved for h, with k the top-to-bottom radius
		' ratio. For r 1, k 1 and V 3π, h is 3, as for a cylinder.
		Return 3 * Volume / (Math.PI * radiusBottom ^ 2 * (ratio ^ 2 + ratio + 1))
	End Function

	''' <summary>
	''' Volume of cylindar
	''' </summary>
	Public Function VolumeCylindar(height As Single, radius As Single) As Single
		Return Math.PI * radius ^ 2 * height
	End Function

	''' <summary>
	''' Height of cylindar
	''' </summary>
	Public Function HeightCylindar(Volume As Single, radius As Single) As Single
		' A zero radius gives infinity.
		Return Volume / (Math.PI * radius ^ 2)
	End Function
	''' <summary>
	''' Volume of truncated cone
	''' </summary>
	Public Function VolumeTruncatedCone(radius1 As Single, radius2 As Single, height As Single) As Single
		' With r1 = r2 = 1 and height 3 this gives 3π, the same as VolumeCylindar.
		Return (CSng(1) / 3) * Math.PI * height * (radius1 ^ 2 + radius1 * radius2 + radius2 ^ 2)
	End Function
	''' <summary>
	''' Return free air volume in m3 at pressure "Pressure" (mmHg)
	''' </summary>
	Public Function GetFreeAirVolume(compressedPressure As Single, compressedVolume As Single, pressure As Single) As Single
		' Boyle's law with both pressures as gauge mmHg, made absolute by adding 760. Compressed
		' 760, volume 1 and pressure 0 give 2.
		Return (compressedPressure + 760) / (pressure + 760) * compressedVolume
	End Function
	Public Function distanceHoriz3dPoints(p1 As vectordbl3, p2 As vectordbl3) As Single
		' Y is treated as vertical, so only X and Z count, e.g. (0,5,0) to (3,9,4) gives 5.
		Return Math.Sqrt(((p1.X - p2.X) ^ 2 + (p1.Z - p2.Z) ^ 2))
	End Function

	''' <summary>
	''' Fits y=ax²+bx+c through three points and returns y(x) and the gradient at x
	''' </summary>

	Public Sub use2ndOrderInterpolation(x1 As Double, x2 As Double, x3 As Double, y1 As Double, y2 As Double, y3 As Double, x As Double, ByRef y As Double, ByRef grad As Double)
		'y=ax²+bx+c
		' Substituting three points into y=ax²+bx+c gives 3 equations.
		Dim Ex As Double = x2 - x1, Fx As Double = x3 - x1, Gx As Double = x2 - x3
		' x1, x2 and x3 must be distinct. Equal values make Ex, Fx or Gx zero and the divisions
		' give infinity or NaN.
		Dim Ey As Double = y2 - y1, Fy As Double = y3 - y1
		' Eliminating c and dividing by the x differences gives 2 equations in a and b
		Dim exy As Double = Ey / Ex, fxy As Double = Fy / Fx
		' Eliminating b gives equation for a
		Dim a As Double = (exy - fxy) / Gx, b As Double = exy - a * (x2 + x1)

		' Substituting back in gives c
		Dim c As Double = y1 - a * x1 * x1 - b * x1

		' Substituting x at the end gives y
		y = a * x * x + b * x + c
		' Derivative of ax²+bx+c. Points (0,0), (1,1), (2,4) give a=1, b=0, c=0, so at x=3 y is 9
		' and grad is 6.
		grad = 2 * a * x + b

	End Sub

	''' <summary>
	''' Returns {a, b, c}, highest power first. The least squares functions return the opposite
	''' order.
	''' </summary>
	Public Shared Function Return2ndOrderPolynomialFitForThreePoints(x1 As Double, x2 As Double, x3 As Double, y1 As Double, y2 As Double, y3 As Double) As List(Of Double)
		'y=ax²+bx+c, deals with only 3 points so is an alternative to least squares
		' Substituting three points into y=ax²+bx+c gives 3 equations.
		Dim Ex As Double = x2 - x1, Fx As Double = x3 - x1, Gx As Double = x2 - x3
		Dim Ey As Double = y2 - y1, Fy As Double = y3 - y1
		' Eliminating c and dividing by the x differences gives 2 equations in a and b
		Dim exy As Double = Ey / Ex, fxy As Double = Fy / Fx
		' Eliminating b gives equation for a
		Dim a As Double = (exy - fxy) / Gx, b As Double = exy - a * (x2 + x1)

		' Substituting back in gives c
		Dim c As Double = y1 - a * x1 * x1 - b * x1

		Return {a, b, c}.ToList

	End Function
	''' <summary>
	''' Solves the normal equations for degree+1 coefficients, returned lowest power first. Three
	''' points on y=x² with degree 2 give {0, 0, 1}. At least degree+1 distinct x values are needed,
	''' or the system has a zero pivot.
	''' </summary>
	Public Shared Function FindPolynomialLeastSquaresFit(points As List(Of (x As Double, y As Double)), degree As Integer) As List(Of Double)
		' Gets the least squares fit.
		Dim dX = points.Select(Function(p) p.x).ToList()
		Dim dY = points.Select(Function(p) p.y).ToList()

		' Build the equations.
		Dim num_points = points.Count
		' The extra column degree+1 holds the right-hand sides, as GaussianElimination expects.
		Dim coeffs(0 To degree, 0 To degree + 1) As Double
		Dim rhs(0 To degree) As Double
		' Entry (row, col) needs the sum of x to the power row+col, so powers run up to 2·degree.
		Dim x_powers(0 To 2 * degree) As Double
		For i = 0 To num_points - 1
			' Add x_i^power to the equations.
			Dim x_power = 1.0
			For power = 0 To 2 * degree
				x_powers(power) += x_power
				x_power *= dX(i)
			Next

			' Add y_i * x_i^power to the right hand sides.
			x_power = 1.0
			For power = 0 To degree
				rhs(power) += dY(i) * x_power
				x_power *= dX(i)
			Next
		Next

		' Build and solve the normal equations.
		For row = 0 To degree
			For col = 0 To degree
				coeffs(row, col) = x_powers(row + col)
			Next
			coeffs(row, degree + 1) = rhs(row)
		Next

		Return GaussianElimination(coeffs)
	End Function

	''' <summary>
	''' Same as the tuple overload, with the PointF values widened to Double first.
	''' </summary>
	Public Shared Function FindPolynomialLeastSquaresFit(points As List(Of PointF), degree As Integer) As List(Of Double)
		' Gets the least squares fit.
		Dim dX = points.Select(Function(p) CDbl(p.X)).ToList()
		Dim dY = points.Select(Function(p) CDbl(p.Y)).ToList()

		' Build the equations.
		Dim num_points = points.Count
		Dim coeffs(0 To degree, 0 To degree + 1) As Double
		Dim rhs(0 To degree) As Double
		Dim x_powers(0 To 2 * degree) As Double
		For i = 0 To num_points - 1
			' Add x_i^power to the equations.
			Dim x_power = 1.0
			For power = 0 To 2 * degree
				x_powers(power) += x_power
				x_power *= dX(i)
			Next

			' Add y_i * x_i^power to the right hand sides.
			x_power = 1.0
			For power = 0 To degree
				rhs(power) += dY(i) * x_power
				x_power *= dX(i)
			Next
		Next

		' Build and solve the normal equations.
		For row = 0 To degree
			For col = 0 To degree
				coeffs(row, col) = x_powers(row + col)
			Next
			coeffs(row, degree + 1) = rhs(row)
		Next

		Return GaussianElimination(coeffs)
	End Function

	' Use Gaussian elimination to solve A * X = B.
	' The last column of coeffs holds B.
	Public Shared Function GaussianElimination(coeffs(,) As Double) As List(Of Double)
		' The coeffs array is overwritten in place, so the caller's matrix is left reduced. Rows
		' stay in their given order. A zero in coeffs(r, r) gives infinity or NaN, because Double
		' division does not throw.
		Dim num_equations As Integer = coeffs.GetUpperBound(0) + 1

		' For each row.
		For r = 0 To num_equations - 1
			' For rows below this one.
			For r2 = r + 1 To num_equations - 1
				' Zero out the entry in column r.
				Dim factor = coeffs(r2, r) / coeffs(r, r)
				' Runs to num_equations inclusive so that the B column is reduced with the row.
				For c = 0 To num_equations
					coeffs(r2, c) -= factor * coeffs(r, c)
				Next
			Next
		Next

		' Solve.
		Dim x(0 To num_equations - 1) As Double
		' Back substitution from the last row up, using the x values already solved for higher
		' columns.
		For r = num_equations - 1 To 0 Step -1
			Dim tot As Double = coeffs(r, num_equations)
			For c = r + 1 To num_equations - 1
				tot -= coeffs(r, c) * x(c)
			Next
			x(r) = tot / coeffs(r, r)
		Next

		' Return the result.
		Return x.ToList()
	End Function

	Public Function singleArray2Vector(singleArray() As Single) As PointF()
		' Reads interleaved x,y pairs, so the length must be even. {1,2,3,4} gives (1,2) and
		' (3,4).
		Dim returnArray(singleArray.Length / 2 - 1) As PointF
		For i As Integer = 0 To returnArray.Length - 1
			Dim pointLeft As New PointF(singleArray(i * 2), singleArray(i * 2 + 1))
			returnArray(i) = pointLeft
		Next
		Return returnArray
	End Function

	Public Function PsychroGetWBForConstantMoisture(dryBulb As Double, bPressure As Double, xmoist As Double, accuracy As Double) As TypeAirPyschro
		' Returns the wet bulb temperature at which the humidity ratio is
		' xmoist. xmoist in °C, Xmoist in Kg/Kg.

		Dim atmHumidityRatio As Double = 1000
		Dim wetBulbGuess As Double
		Dim cnt As Double = 0

		wetBulbGuess = dryBulb

		' The guess only falls, so the moisture only falls. Stop once it is no longer above the
		' target by more than accuracy: one 0.05 °C step can jump over the whole band.
		While (atmHumidityRatio - xmoist > accuracy)
			wetBulbGuess = wetBulbGuess - 0.05
			atmHumidityRatio = PsycroGetTemps(wetBulbGuess, dryBulb, bPressure, 0, 0).Xmoist
			cnt += 1
			' The iteration cap means the loop ends after at most about 1000 passes.
			If cnt > 1000 Then
				Exit While
			End If
		End While

		Return PsycroGetTemps(wetBulbGuess, dryBulb, bPressure, 0, 0)
	End Function


	Public Function PsycroGetTemps(wetBulbGuess As Double, dryBulbGuess As Double, p As Double, Sadded As Double, Xadded As Double, Optional absoluteSX As Boolean = False, Optional TemperatureMinimumLimit As Single = -273.15F) As TypeAirPyschro
		' NOTES
		' Iteration using will not interate when dryBulb temp is very low. so it is set to 0 for that case.
		' Input and output is all in dim values of Celsius temperature
		' and specific humidity (kg water per kg air)
		' Air in the system is assumed to be saturated.
		'
		' Pressure (p) is total atmospheric pressure at generalStartingFlags.
		' 
		' Sadded and Xadded are values of S (spec humid kg/kg) and x (kg
		' water per kg air) that are present in addition to those for air
		' at saturation conditions as specified by wetbulb and dry bulb
		' temperatures - commonly zero as in the usual case of
		' an additive mixture of air with other gases at saturated
		' mixture conditions.
		'
		' absoluteSX = True indicates working in actuals, not deltas.
		'  Therefore sets air mass fraction to 1 for wet and dry bulb conditions.

		Dim dryBulbTemp, d, wetBulbTemp, S, x, air, waterLiquid, waterVapor, totalAir As Double

		wetBulbTemp = wetBulbGuess
		dryBulbTemp = dryBulbGuess


		If (dryBulbTemp <= 0 AndAlso wetBulbTemp <= 0) Then
			wetBulbTemp = 0
			dryBulbTemp = 0
		End If

		'    Guard against absolute zero.
		If (dryBulbTemp < TemperatureMinimumLimit) Then
			' Only the dry bulb is raised to the limit. The default -273.15 °C is absolute zero.
			dryBulbTemp = TemperatureMinimumLimit
		End If

		waterVapor = CalcWS(wetBulbTemp, p)

		air = (9 / 2) * ((If(wetBulbTemp = dryBulbTemp, 0, (1 / wetBulbTemp) - (1 / dryBulbTemp))) / 1.8 - CalcEnthalpy2(wetBulbTemp) / 2501000)
		waterLiquid = 0

		If (absoluteSX = True) Then
			air = 1
		End If

		'  ' Add additional dry constituents
		waterVapor = waterVapor + Sadded * (1 - waterVapor)
		' Uses waterVapor after Sadded was added on the line above, so reordering these lines
		' changes waterLiquid and air.
		waterLiquid = waterLiquid + Xadded * (1 - waterVapor)
		air = air + (Sadded + Xadded) * (1 - waterVapor)

		'  "Idealised" totalAir specific density minimum value for numerical stability, can be this low since it is negative at the low temperatures anyway
		totalAir = air + 0.000000000000000000000000000000000001

		' With Xadded 0, waterLiquid stays 0 and x is 0.
		x = waterLiquid / totalAir
		S = (1 - x) * waterVapor / (totalAir + waterVapor * (1 - totalAir))
		d = ((1 - S) * totalAir + S * (1 - x))

		Dim grad As Double = CalcEnthalpy2(dryBulbTemp)
		' The result carries the clamped temperatures, not necessarily the guesses passed in.
		Return New TypeAirPyschro(dryBulbTemp, wetBulbTemp, grad, 0, CalcRH(wetBulbTemp, dryBulbTemp, p), x, d, S, p, waterVapor)
	End Function

	Private Function Evaluate(ByRef a As Double, ByRef b As Double) As Double

	End Function
	''' <summary>
	'''   The Erf function calculates the error function at "z", where z is a Double.
	''' </summary>
	Public Function Erf(ByVal z As Double) As Double
		' Abramowitz and Stegun 7.1.28, odd in z, absolute error below 3E-7.
		Dim a As Double = Math.Abs(z)
		Dim t As Double = 1 + a * (0.0705230784 + a * (0.0422820123 + a * (0.0092705272 + a * (0.0001520143 + a * (0.0002765672 + a * 0.0000430638)))))
		Return Math.Sign(z) * (1 - Math.Pow(t, -16))
	End Function

	''' <summary>
	''' Probability that a normal variable of standard deviation y lies within ±z of its mean.
	''' </summary>
	Public Function Erf(ByVal y As Double, ByVal z As Double) As Double
		Return Erf(z / (y * Math.Sqrt(2)))
	End Function

	''' <summary>
	''' Pythagoras=> [X²+Y²+Z²]½
	''' </summary>
	Public Function distance3dPoints(p1 As SharpDX.Vector3, p2 As SharpDX.Vector3) As Single
		' The distance is computed in Single precision.
		Return SharpDX.Vector3.Distance(p1, p2)
	End Function

	Public Function GetSlope3DPoints(pointcoordStart As PointThreeD, pointcoordEnd As PointThreeD, fixedLengthFactor As Single) As Single
		' Divides by fixedLengthFactor, not the real segment length. Y from 10 to 15 with factor
		' 100 gives 0.05, and a zero factor gives infinity.
		Return (pointcoordEnd.Y - pointcoordStart.Y) / (fixedLengthFactor)
	End Function
	''' <summary>
	''' Returns shortest distance of point to line
	''' </summary>
	Public Function DistancePointLine3D(pointCoord As SharpDX.Vector3, lineSeg As linesegment3d) As pointInfoType
		' The nearest point of the segment: the foot of the perpendicular, or the nearer end when
		' the foot falls outside it.
		Dim p1 As SharpDX.Vector3 = CType(lineSeg.start.TruePos, SharpDX.Vector3)
		Dim p2 As SharpDX.Vector3 = CType(lineSeg.endp.TruePos, SharpDX.Vector3)
		Dim d As SharpDX.Vector3 = p2 - p1
		Dim t As Single = If(d.LengthSquared = 0, 0, SharpDX.Vector3.Dot(pointCoord - p1, d) / d.LengthSquared)
		Dim retPointInfo As New pointInfoType
		retPointInfo.location = p1 + Math.Max(0, Math.Min(1, t)) * d
		retPointInfo.distance = distance3dPoints(pointCoord, retPointInfo.location)
		Return retPointInfo
	End Function

	Public Function distanceSegmentToSegment(S1 As linesegment3d, S2 As linesegment3d) As pointInfoType

	End Function
	Public Shared Function TimeString(seconds As Single, showExt As Boolean) As String
		' Whole hours, minutes and seconds, larger units only when not zero: 3725 gives
		' "1 h 2 m 5 s", or "1 hour 2 minutes 5 seconds" with showExt.
		Dim total As Integer = CInt(Math.Truncate(seconds))
		Dim hr As Integer = total \ 3600, min As Integer = (total Mod 3600) \ 60, sec As Integer = total Mod 60
		TimeString = sec & If(showExt, If(sec = 1, " second", " seconds"), " s")
		If min > 0 OrElse hr > 0 Then TimeString = min & If(showExt, If(min = 1, " minute", " minutes"), " m") & " " & TimeString
		If hr > 0 Then TimeString = hr & If(showExt, If(hr = 1, " hour", " hours"), " h") & " " & TimeString
	End Function


	''' <summary>
	''' Pressure drop (Pa) per 100m air duct length. Based on 60% flow collected into branch duct. Based on L/Area² * Vinlet² * 1/(2*Cd²) * 1/DuctRadius
	''' </summary>
	''' <param name="Leakage_Area_mm_per_m">mm²/m length flex duct. Source: http://www.engineeringtoolbox.com/duct-leakage-d_1338.html</param>
	''' <param name="DuctDia">m</param>
	Public Function fAirLeakageResistPer100mFromLeakageArea(Leakage_Area_mm_per_m As Single, DuctDia As Single, airDensity As Single, Optional Cd As Single = 0.6) As Single
		' With 100 mm²/m, a 0.5 m duct, density 1.2 and Cd 0.6: 1 × 1.389 × 2 × 1.2 ≈ 3.33. A zero
		' diameter gives infinity.
		Return (100 * (Leakage_Area_mm_per_m / 1000) ^ 2) * (1 / (2 * Cd ^ 2)) * (1 / (DuctDia)) * airDensity
	End Function

	''' <summary>
	''' Return List(Of PointF) of equally spaced perimeter points based around (0,0) (assumes spacing on perimeter = circleCircumference/NumberOfPointsRequired, not spacing on the chord(line)
	''' </summary>
	Public Function GetCirclePoints(numPoints As Integer) As List(Of PointF)
		Dim points As New List(Of PointF)
		' Unit circle starting at (1,0) with rising angle. Zero or negative numPoints gives an
		' empty list. Four points give about (1,0), (0,1), (-1,0), (0,-1).
		Dim angleToAdd As Double = 2 * Math.PI / numPoints

		For i As Integer = 0 To numPoints - 1
			points.Add(New PointF(Math.Cos(angleToAdd * i), Math.Sin(angleToAdd * i)))
		Next

		Return points
	End Function

	''' <summary>
	''' Return k-factor as used in friction loss formulae, Circular. Assumes that friction factor >> 0.02 & is known e.g. from friction chart, assumes fully turbulent
	''' From http://www.sprinklersystembasics.com/about_k.php
	''' </summary>
	Public Function GetFullyTurbulentKFactorFromRoughness(roughness As Single, hydraulicDiameter As Single, standardAirDensity As Single) As Single
		' Inverse of GetFullyTurbulentRoughnessFromKFactor. Roughness 0.01, density 1.2 and
		' diameter 1 give k ≈ 0.237.
		Return (roughness * 2 * standardAirDensity * hydraulicDiameter ^ 3 * Math.PI ^ 2)
	End Function

	''' <summary>
	''' Return roughness from the k-factor as used in friction loss formulae, Circular. Assumes that friction factor >> 0.02 & is known e.g. from friction chart, assumes fully turbulent
	''' From http://www.sprinklersystembasics.com/about_k.php
	''' </summary>
	Public Function GetFullyTurbulentRoughnessFromKFactor(kFactor As Single, ByVal hydraulicDiameter As Single, standardAirDensity As Single) As Single
		' A zero density or diameter gives infinity.
		Return (kFactor / (2 * standardAirDensity * hydraulicDiameter ^ 3 * Math.PI ^ 2))
	End Function
#End Region
End Class
