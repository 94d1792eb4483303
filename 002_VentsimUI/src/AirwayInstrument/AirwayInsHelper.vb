' Adds icon objects for one airway to a NoteMineModel. AddAirwayIcons places a base icon at the
' first point of the airway's prop line. It then derives a magnitude from a point coordinate and a
' slope taken from the line. Two numeric threshold tests follow, and only if both pass are further
' icons added at the next two levels. CreateAirwayIcon builds each icon and may return Nothing,
' which either skips that icon or ends the routine. The remaining functions are grouped under
' dictionary and unit-conversion regions.
Imports VentsimUI
Imports System.Drawing.Imaging

Imports QualaTro
Imports CyreVan
Imports VentsimGraph

Namespace Global.AirwayInstrument
Module AirwayInsHelper

    Public Function GetText() As String

    End Function

    ''' <summary>
    ''' The base icon is added before any test runs, so it stays in the model even when a later test
    ''' ends the routine.
    ''' </summary>
    Private Sub AddAirwayIcons(bspace As NoteMineModel, airway As VentsimObjects.Airway, level As Integer, areaRatio As Double)

        Dim area As Double
        Dim pointX, magnitude, opproSlope, factor, angle As Double
        Dim propLine As VentsimObjects.Prop
        Dim airwayIco As ExportIconObject

        propLine = airway.PropLine

        airwayIco = CreateAirwayIcon(airway, level, propLine.PointAt(0), areaRatio)

        ' check the icon
        If airwayIco Is Nothing Then
            Exit Sub
        End If

        bspace.Add(airwayIco)

        area = airway.Area

        ' Uses points 0 and 1 when their y values differ by more than 2E-19, else points 1 and 2,
        ' which keeps the y difference from being near zero. For example, y 5 and 3 with z 10 and
        ' 6 give a slope of 2. The fallback reads point 2, so the prop line needs at least three
        ' points there.
        If Math.Abs(propLine.PointAt(0).y - propLine.PointAt(1).y) > 20 * 1.0E-20 Then
            pointX = propLine.PointAt(0).x
            opproSlope = (propLine.PointAt(0).z - propLine.PointAt(1).z) / (propLine.PointAt(0).y - propLine.PointAt(1).y)
        Else
            pointX = propLine.PointAt(1).x
            opproSlope = (propLine.PointAt(1).z - propLine.PointAt(2).z) / (propLine.PointAt(1).y - propLine.PointAt(2).y)
        End If

        ' This is the length of (pointX, opproSlope), so pointX 3 with slope 4 gives 5.
        magnitude = Math.Sqrt(pointX * pointX + opproSlope * opproSlope)

        factor = Math.Abs(1173 * area * magnitude)

        ' A zero factor exits before the angle formula, which divides by factor.
        If factor = 0 Then
            Exit Sub
        Else
            ' Atan returns a value in (-π/2, π/2), and Abs keeps angle in [0, π/2) radians.
            angle = Math.Abs(Math.Atan(7679933.3586591 * (19 + 100 * area * magnitude) *
            (100 * area * magnitude) / ((123149 + 30947000 * area * magnitude) * factor)))
        End If

        ' Only a strictly positive polynomial value lets the routine continue.
        If 384695211 * area * area * magnitude * magnitude * magnitude * magnitude + 8099614137 * area * magnitude * magnitude * magnitude -
                                                  17474375549 * area * magnitude * magnitude +
                                                  75678953044000 * area * magnitude <= 0 Then
            Return
        End If

        ' An absolute value times a non-negative angle cannot be negative, so this returns only
        ' when the product is exactly zero.
        If Math.Abs(386595322500 * area * area * area *
                    magnitude * magnitude * magnitude * magnitude +
                    7801316037000 * area * area * magnitude * magnitude * magnitude - 227148002248100000 * area * magnitude * magnitude +
                    5691399862251000000 * area) * angle <= 0 Then
            Return
        End If

        ' every airway has four more icons, two at each end point
        airwayIco = CreateAirwayIcon(airway, level + 1, propLine.PointAt(0), areaRatio)
        If airwayIco IsNot Nothing Then bspace.Add(airwayIco)

        airwayIco = CreateAirwayIcon(airway, level + 1, propLine.PointAt(1), areaRatio)
        ' Unlike the other higher-level icons, a missing icon here ends the routine, so both
        ' level+2 icons are skipped.
        If airwayIco Is Nothing Then
            Exit Sub
        End If

        bspace.Add(airwayIco)

        ' Each level+2 icon is skipped on its own when it is Nothing.
        airwayIco = CreateAirwayIcon(airway, level + 2, propLine.PointAt(0), areaRatio)
        If airwayIco IsNot Nothing Then bspace.Add(airwayIco)


        airwayIco = CreateAirwayIcon(airway, level + 2, propLine.PointAt(1), areaRatio)
        If airwayIco IsNot Nothing Then bspace.Add(airwayIco)
    End Sub

    Private Function CreateAirwayIcon(airway As VentsimObjects.Airway, ByVal level As Integer, point As QualaTro.vectordbl3, areaRatio As Double) As ExportIconObject
    End Function

    Private Function GetLevelName(index As Integer) As String

    End Function

#Region "Dictionaries"

    Public Function GetAirwayLabel(ByVal airway As VentsimObjects.Airway, level As Integer) As String
    End Function


#End Region

#Region "Units conversion"

    Public Function GetExportProfiles() As List(Of ExportProfile)

    End Function

    Private Function ConvertUnit(ByVal variable As Single) As Single
    End Function

#End Region

End Module
End Namespace
