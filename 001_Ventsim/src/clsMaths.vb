Imports System.Math
Imports QualaTro
Imports VentsimObjects
Imports System.Drawing.Color
Imports Ventsim.clsVentilation
Imports VentsimGraph
Imports SharpDX
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text.RegularExpressions
Imports vb = Microsoft.VisualBasic
Imports cv = System.Convert
Imports System.Reflection          ' required for PSYCHRONOMETRIC PROPERTIES ROUTINE
Imports System.Runtime.CompilerServices
Imports VentsimData

Partial Public Class clsMaths
    ''' <summary>
    ''' Public field; no method in this class reads or writes it, so any meaning it has comes from
    ''' code that uses the class.
    ''' </summary>
    Public maxIt As Integer

    ' I N T E R P O L A T E   D A T A

    Public Function FindPolynomialLeastSquaresFit(points As List(Of PointF), degree As Integer) As List(Of Double)


        ' For easier notation.
#Region "Creating matrix"
        ' m is the last point index, so the sums below run over every point; an empty list gives m
        ' = -1, the sums stay 0 and the solver returns Nothing on the zero pivot.
        Dim m As Integer = points.Count - 1
        Dim n As Integer = degree

        ' Build the system of equations.
        Dim A(,) As Double
        ' Augmented normal-equation matrix: rows and columns 0..n hold the power sums, and the
        ' extra column n+1 holds the right-hand side copied from B.
        ReDim A(n, n + 1)
        Dim B() As Double
        ReDim B(n)

        For i As Integer = 0 To n
            For j As Integer = 0 To n
                A(i, j) = 0
                For k As Integer = 0 To m
                    ' A(i,j) = sum of x^(i+j), so the matrix is symmetric; for degree 1 and points
                    ' (0,1),(1,3) it becomes [[2,1],[1,1]].
                    A(i, j) += points(k).X ^ (i + j)
                Next k
            Next j

            B(i) = 0
            For k As Integer = 0 To m
                ' B(i) = sum of y*x^i; for the same two points B = [4,3], and solving gives c0 = 1
                ' and c1 = 2, that is y = 1 + 2x.
                B(i) += points(k).Y * points(k).X ^ i
            Next k
            A(i, n + 1) = B(i)

        Next i

#End Region

        ' Solve the system of equations.
        Dim coeffs As List(Of Double) = GaussianElimination(A)
        ' The solver builds its list from the last unknown upward, so the coefficients come back
        ' highest power first: the example above returns [2, 1], not [1, 2].
        Return coeffs

    End Function
    ''' <summary>
    ''' Solves an augmented square system in place by partial-pivot elimination and back
    ''' substitution. The caller's array is changed. It returns Nothing when a pivot column is all
    ''' zero.
    ''' </summary>
    Private Function GaussianElimination(ByVal a As Double(,)) As List(Of Double)
        ' The upper bound of the second dimension is the index of the right-hand-side column, so n
        ' is also the number of unknowns and the number of rows used (0..n-1).
        Dim n As Integer = a.GetUpperBound(1)
        For i As Integer = 0 To n - 1
            ' Partial pivoting: the row with the largest absolute value in column i, at or below
            ' row i, becomes the pivot, which keeps the division factors at magnitude 1 or less.
            Dim big_j As Integer = i
            For j As Integer = i + 1 To n - 1
                If Abs(a(j, i)) > Abs(a(big_j, i)) Then
                    big_j = j
                End If
            Next
            ' If the pivot is 0, the system is singular.
            If a(big_j, i) = 0 Then Return Nothing

            ' Swap rows if necessary.
            If big_j <> i Then
                ' The swap runs over every column, 0..n, so the right-hand side moves with its
                ' row.
                For k As Integer = 0 To n
                    Dim temp As Double = a(big_j, k)
                    a(big_j, k) = a(i, k)
                    a(i, k) = temp
                Next k
            End If

            ' Zero the entries below row i.
            For j As Integer = i + 1 To n - 1
                ' The inner loop starts at column i because the columns left of i are already zero
                ' in both rows.
                Dim factor As Double = a(j, i) / a(i, i)
                For k As Integer = i To n
                    a(j, k) -= factor * a(i, k)
                Next k
            Next j
        Next i

        ' Extract results.
        Dim results As List(Of Double) = New List(Of Double)()
        ' Start with the bottom row and work up.
        For i As Integer = n - 1 To 0 Step -1
            ' Find this row's result.
            Dim result As Double = a(i, n)
            For j As Integer = i + 1 To n - 1
                ' results holds solved unknowns in reverse order, so unknown j sits at index
                ' n-1-j. With n = 2, unknown 1 is results(0) while row 0 is being solved.
                result -= a(i, j) * results(n - 1 - j)
            Next j
            result /= a(i, i)
            ' Appending after each row is what makes the list run from the highest-index unknown
            ' down to unknown 0.
            results.Add(result)
        Next i
        Return results
    End Function
    ''' <summary>
    ''' The argument is a size in gigabytes as text; it is converted to Double and then to bytes. A
    ''' non-numeric string raises a conversion exception to the caller because there is no Try here.
    ''' </summary>
    Public Function BytesToSize(ByVal [file] As String) As String
        ' 1 KB = 1024
        Dim fileSize As Double = file
        ' 1.9 Gigabytes
        Dim byteSize As Long = 1024 * 1024 * 1024 * fileSize
        ' The unit is the largest binary unit not above the byte count. For example, "1.9" gives
        ' about 2,040,109,466 bytes, which is at or above 1024^3, so the result is about "1.9
        ' Gigabytes".
        If byteSize < 1024 Then
            Return String.Format("{0} Bytes", byteSize)
        ElseIf byteSize < 1024 * 1024 Then
            Return String.Format("{0} Kilobytes", byteSize / 1024)
        ElseIf byteSize < 1024 * 1024 * 1024 Then
            Return String.Format("{0} Megabytes", byteSize / (1024 * 1024))
        Else
            Return String.Format("{0} Gigabytes", byteSize / (1024 * 1024 * 1024))
        End If
    End Function
    ''' <summary>
    ''' Each character is parsed on its own as a single hex digit, so every output character has
    ''' code 0..15. "A1" gives the characters with codes 10 and 1. Any non-hex character makes the
    ''' whole result "".
    ''' </summary>
    Public Function ConvertFromHex(ByVal inx As String) As String
        Try
            Dim total As String = ""
            For i As Integer = 0 To inx.Length - 1
                Dim x As Byte = Byte.Parse(inx.Chars(i), Globalization.NumberStyles.HexNumber)
                total += Convert.ToChar(x)
            Next
            Return total
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function ConvertToHex(ByVal inx As String) As String

        Return StringToHex(inx)
    End Function
    ''' <summary>
    ''' BitConverter.GetBytes on a Char gives its two UTF-16 bytes, low byte first, and the hex text
    ''' of each byte is reversed before it is appended. 'A' (0x41) gives bytes 41 and 00, which
    ''' become "14" then "0", so "140". Zero bytes add only one digit.
    ''' </summary>
    Private Function StringToHex(ByVal a As String) As String
        Try

            Dim b As New System.Text.StringBuilder

            For Each c As Char In a

                'make a byte array from the current character

                For Each d As Byte In BitConverter.GetBytes(c)

                    'create a new string based as the hex value then reverse it as 

                    'BitConverter's format will give us ? -> TI

                    'reversing this string will give us our original

                    b.Append(Strings.StrReverse(Hex(d)))

                Next

            Next

            'return the ascii value in HEX and uppercase for readability

            Return b.ToString.ToUpper

        Catch ex As Exception

            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Encodes the string's UTF-8 bytes as standard Base64. A Nothing argument or an encoding
    ''' failure returns "".
    ''' </summary>
    Public Function ToBase64String(ByVal value As String) As String
        Try
            'Declare variables
            Dim encoding As System.Text.Encoding
            Dim bytes() As Byte
            Dim base64String As String

            'Get an encoding method
            encoding = System.Text.Encoding.UTF8
            'Convert the text to Base64
            bytes = encoding.GetBytes(value)
            base64String = Convert.ToBase64String(bytes)

            'Return the result
            Return base64String

        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Base64-encodes the 36-character text form of the GUID. 36 bytes is a multiple of 3, so the
    ''' result is 48 characters. "/" and "=" are then swapped for "-" and "+".
    ''' </summary>
    Public Function ToGUIDCompressedString(ByVal value As Guid) As String
        Try
            Dim out As String = ToBase64String(value.ToString)
            Return out.Replace("/", "-").Replace("=", "+")

        Catch ex As Exception

            Return ""
        End Try
    End Function
    Public Function FromGUIDCompressedString(ByVal value As String) As Guid
        Try

            ' Reverses the character swaps, decodes the Base64 back to the GUID text, and parses
            ' it. Any failure is caught, and Nothing then becomes Guid.Empty for this Structure
            ' return type.
            Return New Guid(FromBase64String(value.Replace("-", "/").Replace("+", "=")))

        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Decodes standard Base64 and reads the bytes back as UTF-8 text, so it is the inverse of
    ''' ToBase64String.
    ''' </summary>
    Public Function FromBase64String(ByVal value As String) As String
        Try
            'Declare variables
            Dim encoding As System.Text.Encoding
            Dim bytes() As Byte
            Dim base64String As String

            'Get an encoding method
            encoding = System.Text.Encoding.UTF8

            'Extract and decode the text
            bytes = Convert.FromBase64String(value)
            base64String = encoding.GetString(bytes)

            'Return the result
            Return base64String

        Catch ex As Exception
            ' On bad Base64 the result is Nothing, not "", unlike the encoding direction.
            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' Builds points on a sphere of the given radius by sweeping two angles. Each angle runs the
    ''' full 0..360 degrees, and both loop ends are inclusive. For Bands = 1 that is 3 horizontal ×
    ''' 4 vertical = 12 points, and the first and last angle of each sweep give the same position.
    ''' </summary>
    Public Function CreateSphereStrip(ByVal Radius As Single, ByVal Bands As Integer) As List(Of Vector3)
        Try
            Dim List As New List(Of Vector3)

            ' The counts are Single so the ratio below is a floating-point division; integer
            ' division would make every step 0.
            Dim verticalSegments As Single = Bands * 3
            Dim horizontalSegments As Single = Bands * 2

            For nCurrentHorizSegment As Single = 0 To horizontalSegments
                Dim nCurrentHorizRatio As Single = (nCurrentHorizSegment / horizontalSegments)
                Dim nCurrentHorizAngleRadians As Single = (nCurrentHorizRatio * 360) * (PI / 180) ' angle around the plane of the XZ plane
                Dim nCurrentHorizSine As Single = Sin(nCurrentHorizAngleRadians)
                Dim nCurrentHorizCosine As Single = Cos(nCurrentHorizAngleRadians)

                For nCurrentSegment As Single = 0 To verticalSegments
                    Dim nCurrentRatio As Single = (nCurrentSegment / verticalSegments)
                    Dim nCurrentAngleRadians As Single = (nCurrentRatio * 360) * (PI / 180)
                    Dim nCurrentSine As Single = Sin(nCurrentAngleRadians)
                    Dim nCurrentCosine As Single = Cos(nCurrentAngleRadians)

                    ' move around the Y-axis first, then move up the Y-axis.
                    Dim nX As Single = Cos(nCurrentHorizAngleRadians) * Cos(nCurrentAngleRadians)
                    ' The vertical angle sets the height through its sine and scales the
                    ' horizontal circle through its cosine, so every point lies at distance 1
                    ' before scaling.
                    Dim nY As Single = nCurrentSine
                    Dim nZ As Single = Sin(nCurrentHorizAngleRadians) * Cos(nCurrentAngleRadians)

                    ' The point is scaled by Radius only after the unit point is built.
                    List.Add(New Vector3(nX, nY, nZ) * Radius)

                Next nCurrentSegment

            Next nCurrentHorizSegment
            Return List
        Catch ex As Exception

            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Matches the item's text with case ignored and converts the matched item itself to Integer. A
    ''' Nothing array or no match returns Nothing, which is 0 for Integer, so "not found" and a
    ''' value of 0 look the same.
    ''' </summary>
    Public Function ComboFindValue(ByVal name As String, ByVal cArray() As Object) As Integer
        If cArray Is Nothing Then Return Nothing
        For Each item In cArray
            If item.ToString.ToLower = name.ToLower Then Return CType(item, Integer)
        Next
        ' Reached when no item matched; the Integer return type turns Nothing into 0.
        Return Nothing
    End Function
    Public Function ComboFindValue(ByVal value As Integer, ByVal cArray() As Object) As String
        Dim tmp As Integer
        If cArray Is Nothing Then Return Nothing
        For Each item In cArray
            tmp = CType(item, Integer)
            If tmp = value Then Return item
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the position of the first item whose text matches with case ignored, or -1 when
    ''' there is no match. A Nothing array returns 0 (the Integer default), which is the same as a
    ''' match at index 0.
    ''' </summary>
    Public Function ComboFindIndex(ByVal name As String, ByVal cArray() As Object) As Integer
        Dim i As Integer
        If cArray Is Nothing Then Return Nothing
        For i = 0 To cArray.Length - 1
            If cArray(i).ToString.ToUpper = name.ToUpper Then Return i
        Next
        Return -1
    End Function
    ''' <summary>
    ''' Compares each item numerically with late binding, so an item that cannot convert to a number
    ''' throws rather than being skipped.
    ''' </summary>
    Public Function ComboFindIndex(ByVal value As Integer, ByVal cArray() As Object) As Integer
        Dim i As Integer
        If cArray Is Nothing Then Return Nothing
        For i = 0 To cArray.Length - 1
            If cArray(i) = value Then Return i
        Next
        Return -1
    End Function
    ''' <summary>
    ''' Rotates the point in the XY plane about centre: the point is shifted so centre is at the
    ''' origin, rotated, then shifted back. Z passes through unchanged. Any exception returns a zero
    ''' vector.
    ''' </summary>
    Public Function Rotate(ByVal point As Vector3, ByVal angle As Single, ByVal centre As Vector3) As Vector3
        Try
            Dim radians As Double
            ' The angle is replaced by 360 - angle before it is turned into radians, which
            ' reverses the rotation direction the matrix alone would give.
            angle = 360 - angle
            radians = angle * (PI / 180)


            Dim translate As New Matrix3x3
            translate.M11 = 1 : translate.M12 = 0 : translate.M13 = 0
            translate.M21 = 0 : translate.M22 = 1 : translate.M23 = 0
            ' Under row-vector multiplication the third row adds centre scaled by the input Z, so
            ' the shift equals centre exactly only when the point's Z is 1.
            translate.M31 = centre.X : translate.M32 = centre.Y : translate.M33 = 1

            Dim invtranslate As New Matrix3x3
            invtranslate.M11 = 1 : invtranslate.M12 = 0 : invtranslate.M13 = 0
            invtranslate.M21 = 0 : invtranslate.M22 = 1 : invtranslate.M23 = 0
            invtranslate.M31 = -centre.X : invtranslate.M32 = -centre.Y : invtranslate.M33 = 1

            Dim rotation As New Matrix3x3
            rotation.M11 = Cos(radians) : rotation.M12 = Sin(radians) : rotation.M13 = 0
            rotation.M21 = -Sin(radians) : rotation.M22 = Cos(radians) : rotation.M23 = 0
            rotation.M31 = 0 : rotation.M32 = 0 : rotation.M33 = 1

            Dim points() As Vector3

            ReDim points(0)
            points(0) = point

            ' The order of steps matters: the inverse translation comes first, then the rotation,
            ' then the translation back. Any other order rotates about a different point.
            points(0) = Vector3.Transform(points(0), invtranslate)
            points(0) = Vector3.Transform(points(0), rotation)
            points(0) = Vector3.Transform(points(0), translate)

            Return points(0)

        Catch ex As Exception

            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Polynomial approximation: temp = 1 + a1 z + ... + a6 z^6, result = 1 - temp^-16. The sign is
    ''' restored afterward because the function is odd. Erf(0) = 1 - 1 = 0.
    ''' </summary>
    Public Function Erf(ByVal z As Double) As Double
        ' Parameters used to obtain appropriate Erf(x) approximation
        Dim a1 As Double = 0.0705230784, a2 As Double = 0.0422820123
        Dim a3 As Double = 0.0092705272, a4 As Double = 0.0001520143
        Dim a5 As Double = 0.0002765672, a6 As Double = 0.0000430638
        Dim outa As Double, answer As Double, temp As Double
        Dim sign As Double

        ' Save the sign of z
        If z < 0 Then
            sign = -1
        Else
            sign = 1
        End If

        ' z = |z|
        z = Abs(z)

        ' A&S formula 7.1.28
        temp = 1 + z * (a1 + z * (a2 + z * (a3 + z * (a4 + z * (a5 + z * a6)))))
        ' Raising 1/temp to the 16th power makes the result approach 1 quickly as z grows.
        outa = Math.Pow(1 / temp, 16)

        answer = sign * (1 - outa)

        Return answer
    End Function
    ''' <summary>
    ''' Numerical integral of 2/sqrt(pi)·exp(-t^2) from 0 to |z/(y·sqrt 2)|, using rectangles 0.001
    ''' wide. Each rectangle is evaluated at its right end, t = i·0.001.
    ''' </summary>
    Public Function Erf(ByVal y As Double, ByVal z As Double) As Double
        Dim i As Integer
        Dim x As Double, Pmax As Double
        Dim Erfsum As Double, ErfArg As Double, term As Double

        Erfsum = 0
        ' y acts as a scale and z as the value being scaled; only the magnitude is integrated, and
        ' the sign of z is applied at the end.
        ErfArg = Abs(z / (y * Sqrt(2)))
        x = 0
        i = 1
        ' ErfStep(i) divided by 1000 gives exp(-t^2)/sqrt(pi/4), because Atan(1) is pi/4.
        Pmax = 0.001 * ErfStep(i)
        ' Use series representation
        Do Until x >= ErfArg Or Pmax = 0

            x = x + (0.001)
            ' term = 0.001·exp(-t^2)·2/sqrt(pi): the area of one rectangle.
            term = 0.001 * Pmax
            Erfsum = Erfsum + term
            i = i + 1
            Pmax = 0.001 * ErfStep(i)

        Loop

        If z < 0 Then ' antisymmetry of Error function
            Return (-Erfsum)
        Else
            Return (Erfsum)

        End If

    End Function
    Private Function ErfStep(ByVal a As Integer) As Double
        Dim Pmax As Double
        ' The leading 0.001 in the caller and the 0.001 in this denominator cancel, so the caller
        ' receives exp(-t^2)/sqrt(pi/4).
        Pmax = Exp(-(a * 0.001) * (a * 0.001)) / (0.001 * Sqrt(Atan(1)))
        Return Pmax

    End Function
    ''' <summary>
    ''' Plain XY Euclidean distance, returned as Single even when the inputs are double-precision
    ''' types.
    ''' </summary>
    Public Function distance2dPoints(ByVal p1 As PointF, ByVal p2 As PointF) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    Public Function distance2dPoints(ByVal p1 As PointF, ByVal p2 As Vector3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    Public Function distance2dPoints(ByVal p1 As vectorDbl2, ByVal p2 As vectorDbl2) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    ''' <summary>
    ''' Uses only X and Y and ignores Z, so X and Y are the horizontal plane here.
    ''' </summary>
    Public Function distanceHoriz3dPoints(ByVal p1 As Vector3, ByVal p2 As Vector3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    Public Function distanceHoriz3dPoints(ByVal p1 As vectorDbl3, ByVal p2 As vectorDbl3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function


    ''' <summary>
    ''' Truncates toward zero before the Integer overload, so 59.9 seconds is shown as 59.
    ''' </summary>
    Function TimeString(ByVal seconds As Single, ByVal showExt As Boolean) As String
        Return TimeString(CInt(Math.Truncate(seconds)), showExt)
    End Function
    ''' <summary>
    ''' CInt throws OverflowException for values outside the Integer range.
    ''' </summary>
    Function TimeString(ByVal seconds As Long, ByVal showExt As Boolean) As String
        Return TimeString(CInt(seconds), showExt)
    End Function
    ''' <summary>
    ''' Splits the seconds into hours, minutes and seconds, and prefixes larger units only when some
    ''' larger unit is nonzero. For example, 3725 gives "1 h 2 m 5 s", or "1 hour 2 minutes 5
    ''' seconds" when showExt is True.
    ''' </summary>
    Function TimeString(ByVal seconds As Integer, ByVal showExt As Boolean) As String

        ' Integer division and Mod give each unit's remainder: 3725 \ 3600 = 1, (3725 Mod 3600) \
        ' 60 = 2, 3725 Mod 60 = 5.
        Dim hr As Integer = seconds \ 3600
        Dim min As Integer = (seconds Mod 3600) \ 60
        Dim sec As Integer = seconds Mod 60

        ' A zero value in short form gets no suffix, so 60 seconds reads "1 m 0". In long form a
        ' zero value still reads "0 seconds".
        TimeString = sec.ToString + (If(showExt AndAlso sec <> 1, " seconds", If(showExt AndAlso sec = 1, " second",
                      If(sec = 0, "", " s"))))
        If min > 0 OrElse hr > 0 Then
            TimeString = min.ToString + (If(showExt AndAlso min <> 1, " minutes", If(showExt AndAlso min = 1, " minute",
                          If(min = 0, "", " m")))) + " " + TimeString

        End If

        If hr > 0 Then
            TimeString = hr.ToString + (If(showExt AndAlso hr <> 1, " hours", If(showExt AndAlso hr = 1, " hour",
                          If(hr = 0, Nothing, " h")))) + " " + TimeString
        End If

    End Function
    ''' <summary>
    ''' CInt rounds to the nearest integer, with halves going to the even integer, unlike the Single
    ''' overload, which truncates: 59.6 gives 60 here.
    ''' </summary>
    Function TimeString(ByVal seconds As Double, ByVal showExt As Boolean) As String
        Return TimeString(CInt(seconds), showExt)
    End Function
    ''' <summary>
    ''' Corner order is fixed: 0-3 lie on the minY face, going around it, and 4-7 lie on the maxY
    ''' face in the order (minX,minZ), (minX,maxZ), (maxX,minZ), (maxX,maxZ). Any caller that
    ''' indexes corners depends on this order.
    ''' </summary>
    Function GetBoundingBox(ByVal minX As Single, ByVal minY As Single, ByVal minZ As Single, ByVal maxX As Single, ByVal maxY As Single, ByVal maxZ As Single) As Vector3()
        Dim Points(7) As Vector3
        Points(0) = New Vector3(minX, minY, minZ)
        Points(1) = New Vector3(maxX, minY, minZ)
        Points(2) = New Vector3(maxX, minY, maxZ)
        Points(3) = New Vector3(minX, minY, maxZ)
        Points(4) = New Vector3(minX, maxY, minZ)
        Points(5) = New Vector3(minX, maxY, maxZ)
        Points(6) = New Vector3(maxX, maxY, minZ)
        Points(7) = New Vector3(maxX, maxY, maxZ)
        Return Points
    End Function
    ''' <summary>
    ''' Same corner order as the Single overload, using double-precision vectors.
    ''' </summary>
    Function GetBoundingBox(ByVal minX As Double, ByVal minY As Double, ByVal minZ As Double, ByVal maxX As Double, ByVal maxY As Double, ByVal maxZ As Double) As vectorDbl3()
        Dim Points(7) As vectorDbl3
        Points(0) = New vectorDbl3(minX, minY, minZ)
        Points(1) = New vectorDbl3(maxX, minY, minZ)
        Points(2) = New vectorDbl3(maxX, minY, maxZ)
        Points(3) = New vectorDbl3(minX, minY, maxZ)
        Points(4) = New vectorDbl3(minX, maxY, minZ)
        Points(5) = New vectorDbl3(minX, maxY, maxZ)
        Points(6) = New vectorDbl3(maxX, maxY, minZ)
        Points(7) = New vectorDbl3(maxX, maxY, maxZ)
        Return Points
    End Function
    'gets the Present value from a future value, payment and interest rate, multiply for interest and years for total
    Function PresentValue(ByVal payment As Double, ByVal periods As Double, ByVal interest As Single) As Single
        ' Discounts one amount by (1 + rate)^periods: 100 over 2 periods at 0.1 gives 100 / 1.21 ≈
        ' 82.64.
        Return payment / (1 + interest) ^ periods
    End Function

    Public Function distance2dPoints(ByVal p1 As Vector3, ByVal p2 As Vector3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    Public Function distance2dPoints(ByVal p1 As System.Drawing.Point, ByVal p2 As Vector3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function
    Public Function distance2dPoints(ByVal p1 As System.Drawing.Point, ByVal p2 As PointF) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2)
    End Function

    Public Function MultiplyPoint(ByVal v1 As PointF, ByVal m As Single) As PointF
        Return New PointF(v1.X * m, v1.Y * m)
    End Function
    ''' <summary>
    ''' Dividing by 0 gives infinite or NaN components rather than an exception, because the
    ''' arithmetic is in Single.
    ''' </summary>
    Public Function DividePoint(ByVal v1 As PointF, ByVal m As Single) As PointF
        Return New PointF(v1.X / m, v1.Y / m)
    End Function
    Public Function AddPoint(ByVal v1 As PointF, ByVal v2 As PointF) As PointF
        Return New PointF(v1.X + v2.X, v1.Y + v2.Y)
    End Function
    Public Function SubtractPoint(ByVal v1 As PointF, ByVal v2 As PointF) As PointF
        Return New PointF(v1.X - v2.X, v1.Y - v2.Y)
    End Function
    ''' <summary>
    ''' Full 3D Euclidean distance; the vectorDbl3 overload keeps Double precision in its result.
    ''' </summary>
    Public Function distance3dPoints(ByVal p1 As Vector3, ByVal p2 As Vector3) As Single
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2 + (p1.Z - p2.Z) ^ 2)
    End Function
    Public Function distance3dPoints(ByVal p1 As vectorDbl3, ByVal p2 As vectorDbl3) As Double
        Return Sqrt((p1.X - p2.X) ^ 2 + (p1.Y - p2.Y) ^ 2 + (p1.Z - p2.Z) ^ 2)
    End Function

    ''' <summary>
    ''' The lookahead splits before every capital letter except one at the start, and the parts come
    ''' back in reverse order. "CarbonMonoxide" gives ["Monoxide", "Carbon"], and "CO" gives ["O",
    ''' "C"].
    ''' </summary>
    Public Function SplitString(ByVal stringVal As String) As String()
        ' splits a string at camel case, (in reverse for the combustible acronmnyms)
        Return Regex.Split(stringVal, "(?<!^)(?=[A-Z])").Reverse.ToArray
    End Function
    ''' <summary>
    ''' Binary-formats the object into memory. Any failure, including a type that cannot be
    ''' serialized, returns Nothing.
    ''' </summary>
    Public Function Serialize(ByVal data As Object) As Byte()
        Try
            Dim bb As New BinaryFormatter

            Dim mem As New MemoryStream

            bb.Serialize(mem, data)

            mem.Position = 0

            ' GetBuffer returns the stream's whole internal buffer, which can be longer than the
            ' written data; the unused tail is zero bytes.
            Return mem.GetBuffer
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The inverse of Serialize. Any failure, including a Nothing array, returns Nothing, which
    ''' becomes the default of T.
    ''' </summary>
    Public Function Deserialize(Of T)(data() As Byte) As T
        Try
            Dim bb As New BinaryFormatter
            Dim mem As New MemoryStream
            mem.Write(data, 0, data.Length)
            mem.Position = 0
            ' The formatter reads one object from position 0, so zero bytes after it in the buffer
            ' are not read.
            Return bb.Deserialize(mem)
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses XmlSerializer, which needs a public parameterless constructor and serializes public
    ''' members, and writes into a StringWriter. Failures return Nothing.
    ''' </summary>
    Public Function ToXmlSimple(ByVal Obj As Object, ByVal ObjType As Type) As String
        Try
            Dim s As String
            Dim xmlSerializer As XmlSerializer = New XmlSerializer(ObjType)
            Using sw As StringWriter = New StringWriter()
                Using xmlWriter As XmlTextWriter = New XmlTextWriter(sw)
                    xmlSerializer.Serialize(xmlWriter, Obj)
                    s = sw.ToString()
                End Using
            End Using
            Return s
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Deserializes text produced by ToXmlSimple. The reader refuses DTDs and has no resolver, so
    ''' external references are not fetched. Failures return Nothing.
    ''' </summary>
    Public Function FromXmlSimple(ByVal Obj As String, ByVal ObjType As Type) As Object
        Try
            Dim xmlSerializer As XmlSerializer = New XmlSerializer(ObjType)
            Using reader As XmlReader = XmlReader.Create(New StringReader(Obj), New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing})
                Return xmlSerializer.Deserialize(reader)
            End Using
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Types that implement ISerialisation provide their own text through Serialise, and
    ''' DataContractSerializer is skipped for them. Everything else goes through
    ''' DataContractSerializer. Failures return Nothing.
    ''' </summary>
    Public Function ToXml(ByVal Obj As Object, ByVal ObjType As Type) As String
        Try
            Dim ds As Runtime.Serialization.DataContractSerializer
            Dim undoSer As ISerialisation = TryCast(Obj, ISerialisation)
            Dim s As String
            ' The interface check comes before any serializer is built, so types with their own
            ' format never need DataContract attributes.
            If undoSer IsNot Nothing Then Return undoSer.Serialise
            ds = New Runtime.Serialization.DataContractSerializer(ObjType)
            Using sw As StringWriter = New StringWriter()
                Using xmlWriter As XmlTextWriter = New XmlTextWriter(sw)
                    ds.WriteObject(xmlWriter, Obj)
                    s = sw.ToString()
                End Using
            End Using
            Return s
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    Public Function FromXml(ByVal Xml As String, ByVal ObjType As Type) As Object
        Try
            Dim ds As Runtime.Serialization.DataContractSerializer
            ' For ISerialisation types, an instance is built through a constructor that takes a
            ' single String, with "" passed, and then parses the text. A type without such a
            ' constructor throws here, and the catch returns Nothing.
            Dim undoSer As ISerialisation = If(GetType(ISerialisation).IsAssignableFrom(ObjType), TryCast(Activator.CreateInstance(ObjType, New Object() {""}), ISerialisation), Nothing)
            If undoSer IsNot Nothing Then Return undoSer.Deserialise(Xml)

            ds = New Runtime.Serialization.DataContractSerializer(ObjType)
            ' The text is written as UTF-8 and the stream is rewound, so ReadObject starts at the
            ' first byte.
            Dim Stream1 As New MemoryStream()
            Dim b As Byte() = System.Text.Encoding.UTF8.GetBytes(Xml)
            Stream1.Write(b, 0, b.Length)
            Stream1.Position = 0

            Dim per As Object = ds.ReadObject(Stream1)
            Return per
        Catch ex As Exception

            Return Nothing
        End Try
    End Function


    'MINE DATA

    Public Function MergeCombustArray(original() As TypeCombustibles, merged() As TypeCombustibles) As TypeCombustibles()
        ' Merges combustible entries by name: a merged entry whose name already exists replaces
        ' that entry in place, and a new name is appended. The index of each result entry is then
        ' renumbered to its position. Example: [A, B] merged with [B', C] gives [A, B', C] with
        ' indexes 0, 1, 2.
        Try
            Dim x, newid As Integer
            Dim mx As Integer = -1
            ' last marks the end of the filled part. Because it grows as names are appended, a
            ' later merged entry can match a name appended earlier in this same call, so
            ' duplicates within merged collapse to the last one.
            Dim last As Integer = original.Length - 1 ' last filled entry; new names go after it
            Dim found As Boolean

            ' Enough room is made for every merged entry to be new. ReDim Preserve creates a new
            ' array, so the caller's array is not changed.
            ReDim Preserve original(original.Length - 1 + merged.Length)
            For x = 0 To merged.Length - 1
                found = False
                ' The search stops at last, so empty trailing slots are never compared.
                For newid = 0 To last ' searchloop for the new combust and old combust (merging this with othter file into that file)
                    If original(newid).name = merged(x).name Then ' found the old combust location to change to
                        mx = newid ' mix is location of old to remap to.
                        found = True
                        Exit For
                    End If
                Next
                If found = False Then
                    last += 1
                    mx = last
                End If
                ' mx always lies within the array here, so this Mod leaves its value unchanged.
                mx = (mx + original.Length) Mod original.Length
                original(mx) = merged(x)
            Next
            ' Trims the unused slots left when some merged names matched existing ones.
            ReDim Preserve original(last)
            ' Renumbering makes each index equal the position in the merged array, even for
            ' entries that kept their old slot.
            For Y = 0 To original.Length - 1
                original(Y).index = Y
            Next
            Return original
        Catch ex As Exception

            Return Nothing
        End Try
    End Function



    ''' <summary>
    ''' Returns an array of length count holding 0..count-1, such as [0, 1, 2] for count 3. A count
    ''' of 0 gives an empty array, and a negative count is caught and returns Nothing.
    ''' </summary>
    Public Function integerToArray(passingArray() As Integer, ByVal count As Integer) As Integer()
        Try
            Dim x As Integer
            ' The first resize is overridden at once by the second, so only count decides the
            ' final length.
            ReDim Preserve passingArray(passingArray.Length)
            ReDim Preserve passingArray(count - 1)
            For x = 0 To count - 1
                passingArray(x) = x
            Next
            Return passingArray
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Resizes the ByRef table to index+1 rows by count columns and keeps the values that fit. It
    ''' fills row index with 0..count-1 and returns a copy of that row. The caller's variable then
    ''' refers to the new table.
    ''' </summary>
    Public Function integerToArray(ByRef passingArray(,) As Integer, ByVal index As Integer, ByVal count As Integer) As Integer()
        Try
            Dim x As Integer
            ' ReDim Preserve can only change the last dimension, so keep the old table and copy back what fits
            Dim oldArray(,) As Integer = passingArray
            ' A plain ReDim is used because ReDim Preserve cannot change the first dimension. The
            ' saved reference is what keeps the old values.
            ReDim passingArray(index, count - 1)
            If oldArray IsNot Nothing Then
                ' Min bounds both loops to the overlap of the old and new sizes, so shrinking
                ' drops the extra rows and columns instead of failing.
                For i As Integer = 0 To Min(oldArray.GetUpperBound(0), index)
                    For j As Integer = 0 To Min(oldArray.GetUpperBound(1), count - 1)
                        passingArray(i, j) = oldArray(i, j)
                    Next
                Next
            End If
            For x = 0 To count - 1
                passingArray(index, x) = x
            Next
            ' The returned row is a separate array; changing it does not change the table.
            Dim arr(count - 1) As Integer
            For A As Integer = 0 To count - 1
                arr(A) = passingArray(index, A)
            Next
            Return arr
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    'V I S U A L    E L E M E N T S
    Public Function newTreeNode(ByVal name As String, ByVal tag As Integer, ByVal setting As Boolean) As TreeNode
        Try
            ' Text and Name both take the same string, so the node can be found by its name
            ' through the key lookups of a node collection.
            Dim nd As New TreeNode
            nd.Text = name
            nd.Name = name
            nd.Tag = tag

            nd.Checked = setting
            Return nd
        Catch ex As Exception

            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same setup as newTreeNode for a menu item; Checked shows the check mark and does not set
    ''' CheckOnClick.
    ''' </summary>
    Public Function newMenuNode(ByVal name As String, ByVal tag As Integer, ByVal setting As Boolean) As ToolStripMenuItem
        Try
            Dim nd As New ToolStripMenuItem
            nd.Text = name
            nd.Name = name
            nd.Tag = tag
            nd.Checked = setting
            Return nd
        Catch ex As Exception

            Return Nothing
        End Try
    End Function




    ''' <summary>
    ''' The BGRA and RGBA overloads have identical bodies. Each passes the packed ARGB integer to
    ''' SharpDX.Color's integer conversion, with no channel reordering here.
    ''' </summary>
    Public Function ToColorBGRA(ByVal colorC As System.Drawing.Color) As SharpDX.Color
        Return CInt(colorC.ToArgb)
    End Function
    Public Function ToColorBGRA(ByVal colorI As Integer) As SharpDX.Color
        Return colorI
    End Function
    Public Function ToColorRGBA(ByVal colorC As System.Drawing.Color) As SharpDX.Color
        Return colorC.ToArgb
    End Function
    Public Function ToColorRGBA(ByVal colorI As Integer) As SharpDX.Color
        Return colorI
    End Function



    ''' <summary>
    ''' Each component is rounded as a Double and stored back as Single, so the result is the
    ''' nearest Single to the rounded value. Math.Round's default sends halves to the even digit.
    ''' </summary>
    Public Function roundDecimal(ByVal vector As Vector3, ByVal decimals As Integer) As Vector3
        Return New Vector3(CSng(System.Math.Round(CDbl(vector.X), decimals)), CSng(System.Math.Round(CDbl(vector.Y), decimals)), CSng(System.Math.Round(CDbl(vector.Z), decimals)))
    End Function
    ''' <summary>
    ''' W is simply dropped; there is no division by W.
    ''' </summary>
    Public Function cToVector3(ByVal v4 As Vector4) As Vector3
        Return New Vector3(v4.X, v4.Y, v4.Z)
    End Function
    Public Function cToVector3(ByVal v4() As Vector4) As Vector3()
        Dim v3(v4.Length() - 1) As Vector3
        For i = 0 To v4.Length - 1
            v3(i) = New Vector3(v4(i).X, v4(i).Y, v4(i).Z)
        Next
        Return v3
    End Function
    ''' <summary>
    ''' Returns False when either array is Nothing, even when both are, and when the lengths differ.
    ''' Otherwise it compares bit by bit.
    ''' </summary>
    Public Function compareBitArray(ByVal bitA As BitArray, ByVal bitB As BitArray) As Boolean
        If bitA Is Nothing OrElse bitB Is Nothing Then Return False
        If bitA.Length <> bitB.Length Then Return False
        For i = 0 To bitA.Count - 1
            If bitA(i) <> bitB(i) Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Bit 0 is written first, so the text reads from the lowest index to the highest.
    ''' </summary>
    Public Function BitArrayToString(ByVal bitA As BitArray) As String
        Dim x As Integer
        Dim mAry As String = ""
        For x = 0 To bitA.Length - 1
            mAry += If(bitA(x), "1", "0")
        Next
        Return mAry
    End Function

    ''' <summary>
    ''' The array passed in is changed in place and the same array is returned, so the caller sees
    ''' the shift even without using the return value.
    ''' </summary>
    Public Function addVector3(ByVal v3() As Vector3, ByVal vAdd As Vector3) As Vector3()
        For i = 0 To v3.Length - 1
            v3(i) += vAdd
        Next
        Return v3
    End Function

    ''' <summary>
    ''' Only scales X and Y by Z, and Z itself is kept; no trigonometry is applied.
    ''' </summary>
    Public Function cartesianToVector(ByVal polar As Vector3) As Vector3
        ' given an x,y,z format vector which corresponds to spin x , pitch y and magnitude z.(where z is 1) this returns a vector
        Return New Vector3(polar.X * polar.Z, polar.Y * polar.Z, polar.Z)
    End Function
    ''' <summary>
    ''' Since -sin(-s) = sin(s), the result is (sin s·cos p, sin p, cos s·cos p), with Y as up. Spin
    ''' 0 and pitch 0 give (0,0,1), spin pi/2 gives (1,0,0), and pitch pi/2 gives (0,1,0).
    ''' </summary>
    Public Function cartesianToVector(ByVal SpinRadian As Single, ByVal PitchRadian As Single) As Vector3
        ' creates a unit vector from a cartesian (spin,pitch,1) value
        Return New Vector3(-1 * Sin(-SpinRadian) * Cos(PitchRadian), 1 * Sin(PitchRadian), Cos(-SpinRadian) * Cos(PitchRadian))
    End Function
    ''' <summary>
    ''' Same formula as the radian overload after multiplying by pi/180. The three components are
    ''' passed to CToV3_con rather than straight to a Vector3 constructor.
    ''' </summary>
    Public Function cartesianToVectorinDegrees(ByVal SpinDegrees As Double, ByVal PitchDegrees As Double) As Vector3
        ' creates a unit vector from a cartesian (spin,pitch,1) value, in degrees
        Return CToV3_con(-1 * Sin(-SpinDegrees * (Pi / 180.0)) * Cos((PitchDegrees * (Pi / 180.0))), 1 * Sin((PitchDegrees) * (Pi / 180.0)), Cos(-SpinDegrees * (Pi / 180.0)) * Cos((PitchDegrees * (Pi / 180.0))))
    End Function
    ''' <summary>
    ''' The inverse of cartesianToVector(spin, pitch): spin is measured from +Z toward +X, and pitch
    ''' is the elevation above the XZ plane. Both are in radians.
    ''' </summary>
    Public Function vectorToCartesian(ByVal Vect As Vector3) As Vector2
        ' This is used for creating spin and pitch degrees for lines, not for a camera target line
        ' creates we create the spin and pitch from a vector.
        Dim Angle As New Vector2
        ' Atan2(X, Z) puts the X component in the first argument, so (1,0,0) gives a spin of pi/2,
        ' which matches cartesianToVector.
        Angle.X = CSng(Atan2(Vect.X, Vect.Z))
        Dim range As New Vector2
        range.X = Sqrt(Vect.Z ^ 2 + Vect.X ^ 2)
        range.Y = Vect.Y
        ' The horizontal length is never negative, so the pitch stays within -pi/2..pi/2, and
        ' (0,1,0) gives pi/2.
        Angle.Y = CSng(Atan2(range.Y, range.X))
        Return Angle
    End Function
    ''' <summary>
    ''' Converts a direction to spin and pitch in degrees and passes the two values to CToV3_con.
    ''' </summary>
    Public Function vectorToCartesianDegrees(ByVal Vect As Vector3) As Vector3
        'convert a unit vector into a degree format for an orientation pair used by lines in the mine package

        Dim Spin As Double = Atan2(Vect.X, Vect.Z)
        Dim tmp As Double = Sqrt(CDbl(Vect.Z ^ 2 + Vect.X ^ 2))
        ' For a non-negative horizontal length, pi/2 - Atan2(h, Y) equals Atan2(Y, h). (0,1,0)
        ' gives a pitch of 90 and (0,0,1) gives 0.
        Dim Pitch As Double = (Pi / 2) - Atan2(tmp, Vect.Y)
        Return CToV3_con(Spin * (180.0 / Pi), Pitch * (180.0 / Pi))


    End Function
    ''' <summary>
    ''' An absolute, inclusive tolerance applied to each component separately, so the region
    ''' accepted is a cube, not a sphere. The sign of closeness is ignored.
    ''' </summary>
    Public Function compareVector3(ByVal A As Vector3, ByVal B As Vector3, ByVal closeness As Single) As Boolean
        '   Compares if two vectors are relatively close in direction, good for a camera vs an object vector
        If Abs(A.X - B.X) <= Abs(closeness) AndAlso Abs(A.Y - B.Y) <= Abs(closeness) AndAlso Abs(A.Z - B.Z) <= Abs(closeness) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Pairs consecutive values into points: [1,2,3,4] gives (1,2) and (3,4). An odd length returns
    ''' Nothing, and an empty array gives an empty result.
    ''' </summary>
    Public Function singleArray2Vector(ByVal singleArray() As Single) As PointF()
        ' converts a single array to a vector array, normally on a two value array.
        If singleArray.Length Mod 2 > 0 Then Return Nothing
        ' Upper bound length\2 - 1 gives exactly one slot per pair; the loop below writes slot
        ' i\2.
        Dim tmp(singleArray.Length \ 2 - 1) As PointF
        For i = 0 To singleArray.Length - 1 Step +2
            tmp(i \ 2) = New PointF(singleArray(i), singleArray(i + 1))
        Next
        Return tmp
    End Function
    Public Function ExtractFileName(ByVal [file] As String) As String
        'Returns just the file name from a path
        Dim fileName As String = file
        ' In Visual Basic, Nothing compares equal to "", so a Nothing path also returns "".
        If fileName = "" Then
            ExtractFileName = ""
            Return ""
        End If
        ' Only backslashes split the path: "a\b\c.txt" gives "c.txt", and "a/b.txt" is returned
        ' whole.
        If InStr(fileName, "\") <> 0 Then ExtractFileName = fileName.Substring(fileName.LastIndexOf("\") + 1) Else ExtractFileName = fileName
        Return ExtractFileName
    End Function

    ''' <summary>
    ''' Temperatures are in kelvin, as the 273.15 offsets show. The vapour constants a and b come
    ''' from the starting dry and wet bulbs, and both bulbs are updated together each pass, for at
    ''' most 1000 passes. The result is built from the final pair.
    ''' </summary>
    Public Function PsycroGetTemps(ByVal wetBulbGuess As Double, ByVal dryBulbGuess As Double, ByVal p As Double, ByVal Sadded As Double, ByVal Xadded As Double, Optional ByVal absoluteSX As Boolean = False) As TypeAirPyschro
        Dim TotalTemp As Double
        Dim uEnthalpy As Double
        Dim X As Double
        Dim boilTemp As Double
        Dim iter As Integer = 0
        Dim W1 As Double
        Dim pws1 As Double
        Dim tmp As Double
        Dim Temp As Double
        Dim adiabaticvar As Double
        Dim lRef As Double
        Dim pOld As Double
        Dim sOld As Double
        Dim p1 As Double, q As Double, p2 As Double
        Dim a As Double, b As Double, c As Double
        Dim wetBulb As Double, dryBulb As Double
        Dim totP As Double, crit As Double, errorP As Double

        ' The starting values are used as given, and every later step is measured from them.
        dryBulb = dryBulbGuess ' 293
        wetBulb = wetBulbGuess ' 202

        ' The fitted constants p1, q and p2 feed the totP expression. p1 takes part only below
        ' freezing.
        p1 = -3282.85354575053 ' calculated from simulating wide number of humidities and wett bulbs. it holds true for range crit air values.
        q = 17.229
        p2 = 115.395

        ' Calculate constants from dry-bulb temperature.
        boilTemp = 273.15 + 100
        ' a and b use the same exponential expression, once on the dry bulb and once on the wet
        ' bulb, so a change to one expression must be repeated in the other.
        a = Exp(18.897372 - (18.897372 * (273.15 / dryBulb)))
        a = (-2.8378946 * a) - (6.1295358 * ((boilTemp / dryBulb) ^ 8)) + (29.169986 * (boilTemp / dryBulb)) + 12.091425
        a = Exp(a)

        ' Calculate constants from wet-bulb temperature.
        b = Exp(18.897372 - (18.897372 * (273.15 / wetBulb)))
        b = (-2.8378946 * b) - (6.1295358 * ((boilTemp / wetBulb) ^ 8)) + (29.169986 * (boilTemp / wetBulb)) + 12.091425
        b = Exp(b)

        ' Calculate constant from pressure.
        c = ((boilTemp / wetBulb) ^ 3.4) - (boilTemp / wetBulb)

        ' Calculate mole fraction of water vapor.
        errorP = 6.8502127 - 6.1990099

        totP = cv.ToDouble(wetBulb < 273.15) * p1 * ((1 / wetBulb) - (1 / 273.15)) + p2 * ((1 / b) + (c / (q * wetBulb))) - q

        crit = 1.0E-10
        ' Stops when the relative percent difference between totP and errorP is within crit, or
        ' after 1000 passes; the pass cap keeps the loop finite either way.
        Do While (100.0 * Math.Abs(totP - errorP) / (0.5 * Math.Abs(totP + errorP)) > crit) AndAlso iter < 1000
            Dim dryBulbOld As Double = dryBulb
            Dim wetBulbOld As Double = wetBulb

            ' Both updates read the values from the previous pass, saved before either is changed,
            ' so the dry-bulb step does not see the new wet bulb within the same pass.
            dryBulb = dryBulbOld - ((a - (0.62198 * p)) - ((a - (b * (1 - (0.00115 * (dryBulbOld - wetBulbOld)))))) / (((dryBulbOld / a) * (255.9 + (1.805 * (dryBulbOld - 273.15))))))
            wetBulb = wetBulbOld - (totP - errorP) / ((1 + (Exp(Math.Max(((273.16 - wetBulb) - 161) / 170, -707)))) * p1 / (wetBulb ^ 2))

            iter += 1
        Loop

        'pxs and pws respectively
        Dim X2 = dryBulb / ((0.62198 / a) + (1 - (p / a)))
        ' The result holds the final dry bulb, pws of the final wet bulb, the derived X2, and the
        ' wet bulb, in that order as constructor arguments.
        Return New TypeAirPyschro(dryBulb, pws(wetBulb), X2, wetBulb)

    End Function

    ''' <summary>
    ''' Exchanges the two ByRef arguments. The function value is never assigned, so it always
    ''' returns 0, and the effect is only on the arguments.
    ''' </summary>
    Private Function Swap(ByRef a As Double, ByRef b As Double) As Double

        Dim c As Double

        c = a
        a = b
        b = c

    End Function
End Class
