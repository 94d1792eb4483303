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

''' <summary>
''' The rest of clsMaths: barometric pressure, the level merge, the window-box intersection and the
''' air-state blend.
''' </summary>
Partial Public Class clsMaths
    ''' <summary>
    ''' Estimates barometric pressure as a straight-line drop from 101035 at sea level, losing
    ''' 0.001121 percent of that per unit of elevation; for elevation 1000 the drop is 101035 ×
    ''' 0.01121 ≈ 1132.6, giving about 99902.4. A negative elevation raises it, and any exception
    ''' returns 0.
    ''' </summary>
    Public Function BaroPressure(ByVal elevation As Single) As Single
        Try

            With frmMainForm.clsMine.airdata
                Dim seaLevel As Single = 101.035 * 1000 ' 101.035 kpa is the avg atmospheric pressure at sea level
                Dim reduction As Single = 0.00001121 ' .001121 % is the reduction per 8-9 meters aprox
                Dim ans As Single = seaLevel - (seaLevel * reduction * elevation)
                Return ans
            End With
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Lowers each of the two barometric readings by the elevation difference times 1.0475e-4 and
    ''' averages them, so the result is (BaroHigh + BaroLow) / 2 − (elevationHigh − elevationLow) ×
    ''' 1.0475e-4; readings of 101000 and 101200 with a difference of 100 give 101100 − 0.010475.
    ''' The temperature and humidity arguments do not change the result, and any exception returns
    ''' 0.
    ''' </summary>
    Public Function BaroPressure(ByVal elevationHigh As Single, elevationLow As Single, ByVal BaroHigh As Single, ByVal BaroLow As Single, ByVal TempHigh As Single, ByVal TempLow As Single, ByVal HumidHigh As Single, ByVal humidLow As Single) As Single
        Try
            With frmMainForm.clsMine.airdata
                Dim temp = ((TempHigh / 1000) + (TempLow / 1000)) / 2
                Dim reduction2 = 1.0475 * (10 ^ -4)
                Dim elevationdiff2 = (elevationHigh - elevationLow)
                Dim baroHighElevDiff2 = BaroHigh - (elevationdiff2 * reduction2)
                Dim baroLowElevDiff2 = BaroLow - (elevationdiff2 * reduction2)
                Dim average2 = ((baroHighElevDiff2 + baroLowElevDiff2) / 2)

                Return average2
            End With
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    Public Function mergeArray(original() As Level, merged() As Level) As Level()
        Try

            Dim x, id, newid As Integer
            Dim mx As Integer = -1
            Dim last As Integer = original.Length - 1 ' last filled entry; new names go after it
            Dim found As Boolean

            ' Grows original so that every merged entry could be appended after the existing ones;
            ' the ReDim after the loop trims the array back to the entries actually used.
            ReDim Preserve original(original.Length - 1 + merged.Length)
            For x = 0 To merged.Length - 1
                found = False
                If x < merged.Length Then
                    ' The search runs up to last, which includes entries appended earlier in this
                    ' loop, so a name repeated in merged overwrites its own earlier copy. For
                    ' example, original A,B merged with B,C gives A, the merged B, then C.
                    For newid = 0 To last ' search loops for the new level  (only one work) and old level (merging this with othter file into that file)


                        If original(newid).name = merged(x).name Then ' found the old level location to change to
                            mx = newid ' mix is location of old to remap to.
                            found = True
                            Exit For
                        End If
                    Next
                End If
                If found = False Then
                    last += 1
                    mx = last
                End If
                ' mx already lies inside the array here, so the Mod leaves it unchanged.
                mx = (mx + original.Length) Mod original.Length
                original(mx) = merged(x)
            Next
            ReDim Preserve original(last)
            ' Renumbers index to match each entry's new position after the merge and trim.
            For Y = 0 To original.Length - 1
                original(Y).index = Y
            Next
            Return original
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    Public Function intersectBox(ByVal line As lineSegment2d, box As WindowBox) As PointF
        ' The point returned is box.side0, set here as the function result.
        intersectBox = box.side0
        Dim minD As Single = intersectLine2D(line, box.side0, box.side1)
        Dim D As Single = 0

        D = intersectLine2D(line, box.side1, box.side2)
        ' Keeps the smallest nonzero X found among the sides; intersectLine2D returns 0 for
        ' parallel lines, so those results are skipped, although the first side's value seeds minD
        ' even when it is 0.
        If D < minD And D <> 0 Then minD = D
        D = intersectLine2D(line, box.side2, box.side3)
        If D < minD And D <> 0 Then minD = D
        D = intersectLine2D(line, box.side3, box.side0)
        If D < minD And D <> 0 Then minD = D

        Return intersectBox

    End Function
    ''' <summary>
    ''' Interpolates every listed field linearly: a ratio of 0 gives air1, 1 gives air2, and temps
    ''' of 20 and 30 at 0.25 give 22.5. The ratio is not clamped, so values outside 0 to 1
    ''' extrapolate, and fields not listed stay at their defaults.
    ''' </summary>
    Public Function BlendTemps(ByVal air1 As TypeAirStates, ByVal air2 As TypeAirStates, ByVal ratio As Single) As TypeAirStates
        Dim air As TypeAirStates
        'ratio from 0 - 1
        air.temp = air1.temp * (1 - ratio) + air2.temp * (ratio)
        air.h = air1.h * (1 - ratio) + air2.h * (ratio)
        air.x = air1.x * (1 - ratio) + air2.x * (ratio)
        air.s = air1.s * (1 - ratio) + air2.s * (ratio)
        air.p = air1.p * (1 - ratio) + air2.p * (ratio)
        air.v = air1.v * (1 - ratio) + air2.v * (ratio)
        Return air
    End Function
End Class
