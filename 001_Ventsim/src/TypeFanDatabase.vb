' Holds one fan's characteristic curve: parallel raw arrays of flow quantity with the matching
' pressure, static and total pressure, efficiency and absorbed power, plus scalar fan details. New
' sizes the raw arrays and calls clear, which zeroes them and empties the derived arrays. After
' the raw data changes, RestructureRawData has to run: CleanAll copies the entries not marked
' -999999 into PointF lists, then DeriveAll turns those lists into per-point slopes. Evaluate
' chooses cubic Hermite or linear interpolation; both search the raw quantity array for the
' bracketing points and take Y from pressure, and the cubic path also reads staticPressureDerive.
Option Strict On

Imports System.Runtime.InteropServices

Public Structure TypeFanDatabase
    Public id As Integer 'A unique number to identify each fan curve
    Public name As String
    Public jet As Boolean
    Public dischargeDiameter As Single
    Public speed As Single
    Public density As Single
    Public evaseDiameter As Single
    Public staticPart As Single
    Public notes As String
    ''' <summary>
    ''' quantity is the X axis for every raw array. The other raw arrays are indexed in step with it
    ''' and sized together in New, and every loop here takes its bound from quantity.Length.
    ''' </summary>
    Public quantity As Single()
    Public pressure As Single()
    Public reverseP As Single
    Public reverseQ As Single
    Public sortOrder As Single
    Public dischargeArea As Single
    Public thrust As Single
    Public dischargeVelocity As Single
    Public jetPower As Single
    Public height As Single
    Public icon As Byte

    ''' <summary>
    ''' In these arrays -999999 marks a missing value; ReturnCleanedPoints and the pressure,
    ''' efficiency and power Min/Max functions skip it.
    ''' </summary>
    Public staticPressure As Single()
    Public totalPressure As Single()
    Public totalEfficiency As Single()
    Public absorbedPower As Single()

    Public gradient As Single
    ''' <summary>
    ''' 0 makes Evaluate use the cubic evaluator; any other value selects the linear one.
    ''' </summary>
    Public interpolationMethod As Integer

    ''' <summary>
    ''' Filled by CleanAll. quantityCleaned gets the same quantity and static-pressure pairs as
    ''' staticPressureCleaned, and CleanAll does not fill simPressureCleaned, so it stays empty
    ''' after clear.
    ''' </summary>
    Public quantityCleaned As PointF()
    Public staticPressureCleaned As PointF()
    Public totalPressureCleaned As PointF()
    Public simPressureCleaned As PointF()
    Public totalEfficiencyCleaned As PointF()
    Public absorbedPowerCleaned As PointF()

    ''' <summary>
    ''' One slope per cleaned point, produced by DeriveAll; DeriveAll does not fill
    ''' simPressureDerive.
    ''' </summary>
    Public staticPressureDerive As Single()
    Public totalPressureDerive As Single()
    Public simPressureDerive As Single()
    Public totalEfficiencyDerive As Single()
    Public absorbedPowerDerive As Single()

    ''' <summary>
    ''' Needs the raw arrays allocated, as New does; on a default instance quantity is Nothing and
    ''' the loop throws NullReferenceException. It also relies on the other five raw arrays being at
    ''' least as long as quantity.
    ''' </summary>
    Public Sub clear()
        For i As Integer = 0 To quantity.Length - 1
            quantity(i) = 0
            pressure(i) = 0
            staticPressure(i) = 0
            totalPressure(i) = 0
            totalEfficiency(i) = 0
            absorbedPower(i) = 0
        Next

        interpolationMethod = 0
#If LICENCE <> "FREE" Then
        dischargeDiameter = 1.2F
        speed = 1000.0F
        density = 1.2F
        evaseDiameter = 1.0F
#Else
        dischargeDiameter = 0
        speed = 1000.0F
        density = 0
        evaseDiameter = 0
#End If
        staticPart = 0
        reverseP = 0
        reverseQ = 0
        sortOrder = -999999
        dischargeArea = 0
        thrust = 0
        dischargeVelocity = 0
        jetPower = 0F
        height = 0F
        ' ReDim with an upper bound of -1 leaves an empty array rather than Nothing, so later
        ' Length checks return 0 and CreateCubicDerivatives takes its empty-input branch.
        ReDim quantityCleaned(-1)
        ReDim staticPressureCleaned(-1)
        ReDim totalPressureCleaned(-1)
        ReDim totalEfficiencyCleaned(-1)
        ReDim absorbedPowerCleaned(-1)
        ReDim staticPressureDerive(-1)
        ReDim totalPressureDerive(-1)
        ReDim simPressureDerive(-1)
        ReDim totalEfficiencyDerive(-1)
        ReDim absorbedPowerDerive(-1)
    End Sub

    ''' <summary>
    ''' ReDim takes an upper bound, so New(9) gives ten points per raw array. notes is set before
    ''' clear, which does not touch it.
    ''' </summary>
    Sub New(ByVal number As Integer)
        ReDim quantity(number)
        ReDim pressure(number)
        ReDim staticPressure(number)
        ReDim totalPressure(number)
        ReDim totalEfficiency(number)
        ReDim absorbedPower(number)
        notes = ""
        clear()
    End Sub

    Public Function structureSize() As Integer
        Return Marshal.SizeOf(Me)
    End Function

    ''' <summary>
    ''' Walks quantity.Length entries of x and y, so both must be at least that long. It keeps, in
    ''' their original order, the pairs where neither coordinate is -999999: x = {0, 5, -999999}
    ''' with y = {300, 250, 200} gives {(0,300), (5,250)}. If nothing survives, j stays -1 and the
    ''' final ReDim Preserve returns an empty array.
    ''' </summary>
    Public Function ReturnCleanedPoints(ByVal x() As Single, ByVal y() As Single) As PointF()
        Dim cleanedInput() As PointF
        ReDim cleanedInput(quantity.Length - 1)
        Dim i As Integer = 0
        Dim j As Integer = -1
        While i <= quantity.Length - 1
            If x(i) <> -999999 AndAlso y(i) <> -999999 Then
                j += 1
                ReDim Preserve cleanedInput(j)
                cleanedInput(j).X = x(i)
                cleanedInput(j).Y = y(i)
            End If
            i += 1
        End While
        ReDim Preserve cleanedInput(j)
        Return cleanedInput
    End Function

    ''' <summary>
    ''' Zero entries are skipped, and each entry is tested both as is and negated, so the result is
    ''' minus the largest magnitude: {0, 10, 20, 30} returns -30. If every entry is zero, the
    ''' starting value 99999999 comes back.
    ''' </summary>
    Public Function MinQuantity() As Single
        Dim lowestValue As Single = 99999999
        For i As Integer = 0 To quantity.Length - 1
            If quantity(i) <> 0 AndAlso quantity(i) < lowestValue Then
                lowestValue = quantity(i)
            End If
            If quantity(i) <> 0 AndAlso -quantity(i) < lowestValue Then
                lowestValue = -quantity(i)
            End If
        Next
        Return lowestValue
    End Function

    ''' <summary>
    ''' Mirror of MinQuantity that returns the largest magnitude: {0, 10, 20, 30} gives 30, so the
    ''' pair spans a range symmetric about zero. All-zero input returns -99999999.
    ''' </summary>
    Public Function MaxQuantity() As Single
        Dim highestValue As Single = -99999999
        For i As Integer = 0 To quantity.Length - 1
            If quantity(i) <> 0 AndAlso quantity(i) > highestValue Then
                highestValue = quantity(i)
            End If
            If quantity(i) <> 0 AndAlso -quantity(i) > highestValue Then
                highestValue = -quantity(i)
            End If
        Next
        Return highestValue
    End Function

    ''' <summary>
    ''' Skips -999999 entries and returns the starting value 99999999 when every entry is missing;
    ''' the loop bound comes from quantity.Length. The Max function and the total-pressure,
    ''' efficiency and power variants below follow the same pattern.
    ''' </summary>
    Public Function MinStaticP() As Single
        Dim lowestValue As Single = 99999999
        For i As Integer = 0 To quantity.Length - 1
            If staticPressure(i) <> -999999 AndAlso staticPressure(i) < lowestValue Then
                lowestValue = staticPressure(i)
            End If
        Next
        Return lowestValue
    End Function

    Public Function MaxStaticP() As Single
        Dim highestValue As Single = -99999999
        For i As Integer = 0 To quantity.Length - 1
            If staticPressure(i) <> -999999 AndAlso staticPressure(i) > highestValue Then
                highestValue = staticPressure(i)
            End If
        Next
        Return highestValue
    End Function

    Public Function MinTotalP() As Single
        Dim lowestValue As Single = 99999999
        For i As Integer = 0 To quantity.Length - 1
            If totalPressure(i) <> -999999 AndAlso totalPressure(i) < lowestValue Then
                lowestValue = totalPressure(i)
            End If
        Next
        Return lowestValue
    End Function

    Public Function MaxTotalP() As Single
        Dim highestValue As Single = -99999999
        For i As Integer = 0 To quantity.Length - 1
            If totalPressure(i) <> -999999 AndAlso totalPressure(i) > highestValue Then
                highestValue = totalPressure(i)
            End If
        Next
        Return highestValue
    End Function

    Public Function MinEfficiency() As Single
        Dim lowestValue As Single = 99999999
        For i As Integer = 0 To quantity.Length - 1
            If totalEfficiency(i) <> -999999 AndAlso totalEfficiency(i) < lowestValue Then
                lowestValue = totalEfficiency(i)
            End If
        Next
        Return lowestValue
    End Function

    Public Function MaxEfficiency() As Single
        Dim highestValue As Single = -99999999
        For i As Integer = 0 To quantity.Length - 1
            If totalEfficiency(i) <> -999999 AndAlso totalEfficiency(i) > highestValue Then
                highestValue = totalEfficiency(i)
            End If
        Next
        Return highestValue
    End Function

    Public Function MinPower() As Single
        Dim lowestValue As Single = 99999999
        For i As Integer = 0 To quantity.Length - 1
            If absorbedPower(i) <> -999999 AndAlso absorbedPower(i) < lowestValue Then
                lowestValue = absorbedPower(i)
            End If
        Next
        Return lowestValue
    End Function

    Public Function MaxPower() As Single
        Dim highestValue As Single = -99999999
        For i As Integer = 0 To quantity.Length - 1
            If absorbedPower(i) <> -999999 AndAlso absorbedPower(i) > highestValue Then
                highestValue = absorbedPower(i)
            End If
        Next
        Return highestValue
    End Function

    ''' <summary>
    ''' Order matters: DeriveAll reads the Cleaned arrays, so cleaning must come first or the slopes
    ''' are built from stale or empty lists.
    ''' </summary>
    Public Sub RestructureRawData()
        CleanAll()
        DeriveAll()
    End Sub

    Public Sub CleanAll()
        quantityCleaned = ReturnCleanedPoints(quantity, staticPressure)
        staticPressureCleaned = ReturnCleanedPoints(quantity, staticPressure)
        totalPressureCleaned = ReturnCleanedPoints(quantity, totalPressure)
        totalEfficiencyCleaned = ReturnCleanedPoints(quantity, totalEfficiency)
        absorbedPowerCleaned = ReturnCleanedPoints(quantity, absorbedPower)
    End Sub

    Public Sub DeriveAll()

        ' Each slope array lines up index for index with its cleaned array.
        staticPressureDerive = CreateCubicDerivatives(staticPressureCleaned)
        totalPressureDerive = CreateCubicDerivatives(totalPressureCleaned)
        totalEfficiencyDerive = CreateCubicDerivatives(totalEfficiencyCleaned)
        absorbedPowerDerive = CreateCubicDerivatives(absorbedPowerCleaned)

    End Sub

    ''' <summary>
    ''' Each point's slope is the sum, not the mean, of the secant slopes to its two neighbours; a
    ''' tension of 0 keeps both terms at full weight. At each end, a mirrored neighbour with the
    ''' same Y makes one term zero, so the end slopes are single secants. For example, (0,300),
    ''' (10,280) and (20,240) give slopes of -2, -6 and -4. Adjacent points with equal X divide by
    ''' zero and give Infinity or NaN.
    ''' </summary>
    Public Function CreateCubicDerivatives(ByVal input() As PointF) As Single()
        Const tension As Double = 0
        Dim NextPoint As PointF
        Dim LastPoint As PointF
        Dim ThisPoint As PointF
        Dim numPoints As Integer = input.Length - 1
        Dim pointslopes() As Single
        ReDim pointslopes(numPoints)

        ' One input point gives one zero slope, two points give two zero slopes, and an empty
        ' input gives an empty array; the loop runs only for three or more points.
        If numPoints = 0 Then
            Return pointslopes
        ElseIf numPoints = 1 Then
            pointslopes(numPoints) = 0
            Return pointslopes
        ElseIf numPoints = -1 Then
            Return pointslopes
        End If

        For i As Integer = 0 To numPoints
            If i = 0 Then
                'First point
                NextPoint = input(i + 1)
                ThisPoint = input(i)
                ' For the first point, LastPoint keeps this point's Y with X reduced by the next
                ' point's X, so the backward term has zero rise. It stays zero as long as the
                ' second point's X is not zero.
                LastPoint = ThisPoint
                LastPoint.X -= NextPoint.X

            ElseIf i = numPoints Then
                'Last point
                NextPoint = ThisPoint
                ' For the last point, NextPoint keeps the Y carried over by the shift, with X
                ' reduced by the previous X, so the forward term has zero rise. It stays zero
                ' while the previous point's X is not zero.
                NextPoint.X -= LastPoint.X
                ThisPoint = input(i)
            Else
                'Middle point
                NextPoint = input(i + 1)
                ThisPoint = input(i)

            End If

            ' Backward secant plus forward secant, each scaled by (1 - tension).
            pointslopes(i) = CSng(((1 - tension) * (ThisPoint.Y - LastPoint.Y)) / (ThisPoint.X - LastPoint.X) + _
                ((1 - tension) * (NextPoint.Y - ThisPoint.Y)) / (NextPoint.X - ThisPoint.X))

            'shift working points along
            LastPoint = ThisPoint
            ThisPoint = NextPoint
        Next
        Return pointslopes

    End Function

    ''' <summary>
    ''' Samples the curve from MinQuantity to MaxQuantity, that is, from minus to plus the largest
    ''' flow magnitude, and always uses EvaluateCubicY whatever interpolationMethod says. The loop
    ''' stops once X passes the maximum, so the number of points returned need not equal
    ''' numberPoints.
    ''' </summary>
    Public Function ReturnPointsInterpolated(ByVal typeVal As PublicEnums.FanDataTypes, ByVal numberPoints As Integer, _
    ByVal XMult As Single, ByVal YMult As Single) As ArrayList

        Dim returnArrayList As New ArrayList
        Dim pointToAdd As PointF

        ' This local speed shadows the speed field and holds the X value being sampled.
        Dim speed As Single
        Dim minSpeed As Single
        Dim maxSpeed As Single

        minSpeed = MinQuantity()
        maxSpeed = MaxQuantity()
        speed = minSpeed

        ' The base step is the range divided by numberPoints - 3. With a maximum of 30 and 13
        ' points the step is 6, giving samples at -30, -29.4, -28.8, -22.8 and so on. With
        ' numberPoints = 3 the Single division gives an infinite step and only one point is
        ' returned.
        Dim floatTemp As Single = (maxSpeed - minSpeed) / (numberPoints - 3)
        Dim floatTemp2 As Integer = 0
        Do Until speed > maxSpeed
            pointToAdd = EvaluateCubicY(typeVal, speed)
            pointToAdd.X *= XMult
            pointToAdd.Y *= YMult
            returnArrayList.Add(pointToAdd)
            floatTemp2 = CInt(CSng(floatTemp2) + 1.0F)
            ' floatTemp2 counts the samples added so far; after the 1st, 2nd, (numberPoints-1)th
            ' and numberPoints-th samples, the step shrinks to a tenth.
            Select Case floatTemp2

                Case 1, 2, numberPoints - 1, numberPoints
                    speed += floatTemp / 10
                Case Else
                    speed += floatTemp
            End Select

        Loop

        Return returnArrayList
    End Function

    ''' <summary>
    ''' Evaluates at every raw quantity entry in stored order, zero entries included. It goes
    ''' through Evaluate, so interpolationMethod still decides between cubic and linear.
    ''' </summary>
    Public Function ReturnPointsLinear(ByVal DataToEvaluate As PublicEnums.FanDataTypes, _
                                            ByVal XMult As Single, ByVal YMult As Single) As ArrayList
        Dim returnArrayList As New ArrayList
        Dim pointToAdd As PointF
        For i As Integer = 0 To quantity.Length - 1
            pointToAdd = Evaluate(DataToEvaluate, quantity(i))
            pointToAdd.X *= XMult
            pointToAdd.Y *= YMult
            returnArrayList.Add(pointToAdd)
        Next
        Return returnArrayList
    End Function

    Public Function Evaluate(ByVal DataToEvaluate As PublicEnums.FanDataTypes, ByVal XValue As Single, _
                             Optional ByVal CalcSlope As Boolean = False) As PointF
        If interpolationMethod = 0 Then Return EvaluateCubicY(DataToEvaluate, XValue, CalcSlope)
        Return EvaluateLinearY(DataToEvaluate, XValue)
    End Function

    ''' <summary>
    ''' Scans the whole raw array for the nearest quantities at or below and at or above XValue, so
    ''' the array need not be sorted; among equal quantities the first index wins. Between them,
    ''' pressure is interpolated linearly: with (10,300) and (20,200), X = 12 gives 280. An exact
    ''' match returns that raw point, an X outside the data returns the nearest end point with its
    ''' own X, and an empty array returns (0,0).
    ''' </summary>
    Public Function EvaluateLinearY(ByVal DataToEvaluate As PublicEnums.FanDataTypes, _
                                    ByVal XValue As Single) As PointF


        Dim PointToReturn As New PointF
        Dim XValueNext, XValueBefore As Single
        Dim YValueNext, YValueBefore As Single

        Dim IndexBefore As Integer = -1
        Dim IndexNext As Integer = -1

        ' Find the two nearest point indexes surrounding the evaluated points
        For i As Integer = 0 To quantity.Length - 1
            If quantity(i) <= XValue AndAlso (IndexBefore = -1 OrElse quantity(i) > quantity(IndexBefore)) Then
                IndexBefore = i
            End If
            If quantity(i) >= XValue AndAlso (IndexNext = -1 OrElse quantity(i) < quantity(IndexNext)) Then
                IndexNext = i
            End If
        Next

        ' Do we have left and right points ?
        If IndexBefore <> -1 AndAlso IndexNext <> -1 Then
            XValueNext = quantity(IndexNext)
            If XValueNext = XValue Then
                YValueBefore = pressure(IndexBefore)
                YValueNext = pressure(IndexNext)
                PointToReturn.Y = YValueNext
                PointToReturn.X = XValueNext
            Else
                XValueBefore = quantity(IndexBefore)
                YValueBefore = pressure(IndexBefore)
                YValueNext = pressure(IndexNext)
                PointToReturn.Y = YValueBefore + (CSng(XValue - XValueBefore) * (YValueNext - YValueBefore) / (XValueNext - XValueBefore))
                ' Algebraically this equals XValue; because it is rebuilt from the bracketing
                ' points in Single arithmetic, it may differ from XValue by rounding.
                PointToReturn.X = XValueBefore + (CSng(XValue - XValueBefore) * (XValueNext - XValueBefore)) / (XValueNext - XValueBefore)
            End If



        ElseIf IndexBefore <> -1 Then
            XValueBefore = quantity(IndexBefore)
            YValueBefore = pressure(IndexBefore)
            PointToReturn.Y = YValueBefore
            PointToReturn.X = XValueBefore
        ElseIf IndexNext <> -1 Then
            XValueNext = quantity(IndexNext)
            YValueNext = pressure(IndexNext)
            PointToReturn.Y = YValueNext
            PointToReturn.X = XValueNext
        End If

        Return PointToReturn
    End Function

    ''' <summary>
    ''' Cubic Hermite interpolation of pressure between the same bracketing raw points the linear
    ''' version finds, with end slopes taken from staticPressureDerive. The raw index is used
    ''' directly in staticPressureDerive, so that array must already hold an entry at each raw
    ''' index; an empty one throws IndexOutOfRangeException.
    ''' </summary>
    Public Function EvaluateCubicY(ByVal DataToEvaluate As PublicEnums.FanDataTypes, _
                                   ByVal XValue As Single, Optional ByVal CalcSlope As Boolean = False) As PointF

        Dim p0, p1, s0, s1 As Single
        Dim t As Double

        Dim PointToReturn As New PointF
        Dim XValueNext, XValueBefore As Single
        Dim YValueNext, YValueBefore As Single, YSlopeNext As Single, YSlopeBefore As Single

        Dim IndexBefore As Integer = -1
        Dim IndexNext As Integer = -1

        ' Find the two nearest point indexes surrounding the evaluated points
        For i As Integer = 0 To quantity.Length - 1
            If quantity(i) <= XValue AndAlso (IndexBefore = -1 OrElse quantity(i) > quantity(IndexBefore)) Then
                IndexBefore = i
            End If
            If quantity(i) >= XValue AndAlso (IndexNext = -1 OrElse quantity(i) < quantity(IndexNext)) Then
                IndexNext = i
            End If
        Next


        ' Do we have left and right points ?
        If IndexBefore <> -1 AndAlso IndexNext <> -1 Then
            XValueNext = quantity(IndexNext)
            If XValueNext = XValue Then
                XValueBefore = XValueNext
                YValueBefore = pressure(IndexNext)
                YValueNext = YValueBefore
                YSlopeBefore = staticPressureDerive(IndexNext)
                YSlopeNext = YSlopeBefore
                ' On an exact hit both ends are the same point and the interval width is zero, so
                ' s0 and s1 come out zero and the weights on p0 and p1 sum to 1. Any t therefore
                ' returns the stored pressure.
                t = 1 / 3
            Else
                XValueBefore = quantity(IndexBefore)
                YValueBefore = pressure(IndexBefore)
                YValueNext = pressure(IndexNext)
                YSlopeBefore = staticPressureDerive(IndexBefore)
                YSlopeNext = staticPressureDerive(IndexNext)
                t = (XValue - XValueBefore) / (XValueNext - XValueBefore)
            End If
            p0 = YValueBefore
            p1 = YValueNext
            ' The slopes are per unit of X, so they are scaled by the interval width to match t
            ' running from 0 to 1.
            s0 = YSlopeBefore * (XValueNext - XValueBefore)
            s1 = YSlopeNext * (XValueNext - XValueBefore)

            ' Hermite basis: (1+2t)(1-t)² weights p0, t(1-t)² weights s0, t²(3-2t) weights p1 and
            ' t²(t-1) weights s1. With p0 = 300, p1 = 200, zero slopes and t = 0.5, the result is
            ' 150 + 100 = 250.
            PointToReturn.Y = CSng((p0 * (1 + 2 * t) + s0 * t) * (1 - t) * (1 - t) + (p1 * (3 - 2 * t) + s1 * (t - 1)) * t * t)
            PointToReturn.X = XValue

            ' Only left point then return it
        ElseIf IndexBefore <> -1 Then
            XValueBefore = quantity(IndexBefore)
            PointToReturn.Y = pressure(IndexBefore)
            PointToReturn.X = XValueBefore
            ' Only right point then return it
        ElseIf IndexNext <> -1 Then
            XValueNext = quantity(IndexNext)
            PointToReturn.Y = pressure(IndexNext)
            PointToReturn.X = XValueNext

        End If

        Return PointToReturn
    End Function

End Structure
