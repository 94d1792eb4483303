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
''' The rest of clsMaths: rotation of double-precision points and the 2D and 3D segment
''' intersections and distances.
''' </summary>
Partial Public Class clsMaths
    Public Function Rotate(ByVal point As vectorDbl3, ByVal angle As Single, ByVal centre As Vector3) As vectorDbl3
        Try

            Dim radians As Double
            angle = 360 - angle
            radians = angle * Pi / 180


            Dim translate As New Matrix3x3
            translate.M11 = 1 : translate.M12 = 0 : translate.M13 = 0
            translate.M21 = 0 : translate.M22 = 1 : translate.M23 = 0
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

            points(0) = Vector3.Transform(points(0), invtranslate)
            points(0) = Vector3.Transform(points(0), rotation)
            points(0) = Vector3.Transform(points(0), translate)

            Return points(0)

        Catch ex As Exception

            Return Nothing

        End Try


    End Function
    Public Function Rotate(point As vectorDbl3, angle As Single, ByVal centre As vectorDbl3) As vectorDbl3
        Try

            Dim radians As Double
            angle = 360 - angle
            radians = angle * Pi / 180.0

            Dim translate As New Matrix3x3
            translate.M11 = 1 : translate.M12 = 0 : translate.M13 = 0
            translate.M21 = 0 : translate.M22 = 1 : translate.M23 = 0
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

            points(0) = Vector3.Transform(points(0), invtranslate)
            points(0) = Vector3.Transform(points(0), rotation)
            points(0) = Vector3.Transform(points(0), translate)

            Return points(0)

        Catch ex As Exception

            Return Nothing


        End Try


    End Function
    'MATHS PROBLEMS

    Public Function mergeArray(original() As typePresetHeat, merged() As typePresetHeat) As typePresetHeat()
        Try


            Dim x, id, newid As Integer
            Dim mx As Integer = -1
            Dim last As Integer = original.Length - 1 ' last filled entry; new names go after it
            Dim found As Boolean

            ReDim Preserve original(original.Length - 1 + merged.Length)
            For x = 0 To merged.Length - 1
                found = False
                If x < merged.Length Then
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
                mx = (mx + original.Length) Mod original.Length
                original(mx) = merged(x)
            Next
            ReDim Preserve original(last)
            For Y = 0 To original.Length - 1
                original(Y).index = Y
            Next
            Return original
        Catch ex As Exception

            Return Nothing
        End Try
    End Function
    Public Function intersectLine2D(ByVal line As lineSegment2d, ByVal boxSide0 As PointF, boxSide1 As PointF) As Single
        ' Get the intersection point.
        Dim grad1, grad2 As Double
        Dim intercept1, intercept2 As Double
        Dim pIntersect As PointF

        ' line's slope and intercept
        Dim t As Double
        If boxSide1.X - boxSide0.X = 0 Then
            t = 4.94065645841247E-324
        Else
            t = boxSide1.X - boxSide0.X
        End If
        grad1 = (boxSide1.Y - boxSide0.Y) / t
        intercept1 = boxSide0.Y - (grad1 * boxSide0.X)

        ' boundary's slope and intercept
        Dim T1 As Double
        If line.P1.X - line.P0.X = 0 Then
            T1 = 4.94065645841247E-324
        Else
            T1 = line.P1.X - line.P0.X
        End If
        grad2 = (line.P1.Y - line.P0.Y) / T1
        intercept2 = line.P1.Y - (grad2 * line.P1.X)

        ' Get the intersection point.
        If grad1 = grad2 Then Return 0 ' check for parralel?

        pIntersect.X = (intercept2 - intercept1) / (grad1 - grad2)
        pIntersect.Y = (grad1 * pIntersect.X) + intercept1

        '        ' Return the information.
        Return pIntersect.X
    End Function
    Public Function distanceLineToLine3D(ByVal L1 As linesegment3d, ByVal L2 As linesegment3d) As Double
        Return distanceSegmentToSegment(L1, L2).distance
    End Function
    Public Function distanceSegmentToSegment(ByVal S1 As linesegment3d, ByVal S2 As linesegment3d) As pointInfoType
        ' Get the segments' parameters.
        Dim retPointInfo As New pointInfoType
        Dim dx As Single = S1.P1.X - S1.P0.X
        Dim dy As Single = S1.P1.Y - S1.P0.Y
        Dim dz As Single = S1.P1.Z - S1.P0.Z
        Dim dx34 As Single = S2.P1.X - S2.P0.X
        Dim dy34 As Single = S2.P1.Y - S2.P0.Y
        Dim dz34 As Single = S2.P1.Z - S2.P0.Z

        ' Solve for t1 and t2
        Dim denominator As Single = (dy * dx34 - dx * dy34)

        ' The denominator is 0, which means parallel lines, but we'll not divide this by 0.
        ' this determines that the query line is outside the yz line, we use this as the distance to the box
        If denominator = 0 Then
            ' Parallel lines.
            Return retPointInfo
        End If


        Dim t2 As Double = ((S1.P0.X - S2.P0.X) * dy - (S1.P0.Y - S2.P0.Y) * dx) / denominator
        If (t2 < 0) OrElse (t2 > 1) Then
            Return retPointInfo ' The point of intersection is outside of the window
        Else
            ' Find the intersection point.
            retPointInfo.location.X = CSng(S2.P0.X + t2 * dx34)
            retPointInfo.location.Y = CSng(S2.P0.Y + t2 * dy34)
            retPointInfo.location.Z = CSng(S2.P0.Z + t2 * dz34)
            retPointInfo.distance = distance2dPoints(S1.P0, retPointInfo.location)

            Return retPointInfo
        End If


    End Function
    Function distancePointLine2D(ByVal p As PointF, ByVal s As linesegment3d) As pointInfoType
        Return distanceSegmentToSegment(New linesegment3d(p, p), New linesegment3d(s.P0, s.P1))

    End Function
    Public Function DistancePointLine3DQuick(ByVal pointCoord As Vector3, lineSeg As linesegment3d) As Single
        With lineSeg
            Return CSng(((pointCoord - .P0).Cross(pointCoord - .P1).Length / (.P1 - .P0).Length))
        End With
    End Function
    Public Function DistancePointLine3D(ByVal pointCoord As Vector3, ByVal lineSeg As linesegment3d) As pointInfoType
        ' finds the intersection point between linesegment representing the diameter of the line between the query point and the linesegment, 
        ' if the intersection point does not lie on the linesegment, it finds the closest points of the linesegment
        ' lineSeg is a struct of pairs of points composing a line
        ' pointCoord is the query point vector 

        With lineSeg
            'first find the intersection point of the line segment an intersecting diameter line
            Dim retpoint As pointInfoType = (GetCrossingPoint(.P0, .P1, pointCoord, (CType(.P1, Vector3) - .P0) + .P1))

            If Math.Min(.P0.X, .P1.X) <= retpoint.location.X _
                AndAlso retpoint.location.X <= Math.Max(.P0.X, .P1.X) _
                AndAlso Math.Min(.P0.Y, .P1.Y) <= retpoint.location.Y _
                AndAlso retpoint.location.Y <= Math.Max(.P0.Y, .P1.Y) _
                AndAlso Math.Min(.P0.Z, .P1.Z) <= retpoint.location.Z _
                AndAlso retpoint.location.Z <= Math.Max(.P0.Z, .P1.Z) Then ' if the points not inside the 
                Return retpoint ' find the closest point on the line from a point
            Else
                Return GetLineClosestPointToPoint(.P0, .P1 - .P0, New Vector3(0))
            End If

        End With
    End Function
    Function DistancePointLine3D(ByVal pointCoord As vectorDbl3, ByVal lineSeg As lineSegmentDbl3) As pointInfoType
        ' works like DistancePointLine3D but with double point values
        With lineSeg
            Dim retpoint As pointInfoType = (GetCrossingPoint(New Vector3(CSng(.P0.X), CSng(.P0.Y), CSng(.P0.Z)), New Vector3(CSng(.P1.X), CSng(.P1.Y), CSng(.P1.Z)),
                                                             ToV3(pointCoord), ToV3(.P1 + (.P1 - .P0))))
            If Math.Min(.P0.X, .P1.X) <= retpoint.location.X _
                AndAlso retpoint.location.X <= Math.Max(.P0.X, .P1.X) _
                AndAlso Math.Min(.P0.Y, .P1.Y) <= retpoint.location.Y _
                AndAlso retpoint.location.Y <= Math.Max(.P0.Y, .P1.Y) _
                AndAlso Math.Min(.P0.Z, .P1.Z) <= retpoint.location.Z _
                AndAlso retpoint.location.Z <= Math.Max(.P0.Z, .P1.Z) Then  ' if the points not inside the line
                Return retpoint ' find the closest point on the line from a point
            Else
                Return GetLineClosestPointToPoint(New Vector3(CSng(.P0.X), CSng(.P0.Y), CSng(.P0.Z)), New Vector3(CSng(.P1.X), CSng(.P1.Y), CSng(.P1.Z)) - New Vector3(CSng(.P0.X), CSng(.P0.Y), CSng(.P0.Z)), New Vector3(0)) '  close p1
            End If

        End With
    End Function
    Public Function distanceRay2Triangle(ByVal P1 As Vector3, ByVal P2 As Vector3, ByVal P3 As Vector3, ByVal Ray As linesegment3d) As pointInfoType
        Dim retPointInfo = GetRayTriangleIntersect(Ray.P1, Ray.P0, P1, P3, P2)
        Return retPointInfo

    End Function
    'ROUTINE TO INTERSECT a (possibly NON-straight) segment to a straight line

    Public Function is2SegmentIntersection(ByVal p1 As lineSegment2d, ByVal p2 As lineSegment2d) As Vector3
        Dim u, b As Double

        Dim p3 As PointF = p2.P0
        Dim p4 As PointF = p2.P1
        Dim ua As Double

        Dim s1 As Double
        Dim s2 As Double
        u = (p4.X - p3.X) * (p1.P0.Y - p3.Y) - (p4.Y - p3.Y) * (p1.P0.X - p3.X)
        b = (p4.Y - p3.Y) * (p1.P1.X - p1.P0.X) - (p4.X - p3.X) * (p1.P1.Y - p1.P0.Y)


        If b <> 0 Then
            If True OrElse (u <= b AndAlso 0 <= u) Then

                s1 = u / b
                Return New Vector3((1 - s1) * p1.P0.X + s1 * p1.P1.X, (1 - s1) * p1.P0.Y + s1 * p1.P1.Y, 0)   '((1-s1)*p1(1).x)+(s1*p1(2).x),(1-s1)*p1(1).y+s1*p1(2).y

            End If
        End If

        Return New Vector3(0)

    End Function
    Public Function pointBetween2PointOfSegment(ByVal p1 As lineSegment2d, point As PointF) As Boolean
        Return False
    End Function
    Public Function getZOnLine(ByVal line As linesegment3d, point As PointF) As Single
        Dim retPoint As Vector3 = DistancePointLine3D(New Vector3(point.X, point.Y, 0), line).location
        Return retPoint.Z
    End Function
    Public Function Intersection3Dline(ByVal vector1 As linesegment3d, ByVal vector2 As linesegment3d) As Vector3
        '   returns values of intersection(X, Y) at 0 if they're none

        Dim denom As Single = ((vector2.P1.Y - vector2.P0.Y) * (vector1.P1.X - vector1.P0.X) - (vector2.P1.X - vector2.P0.X) * (vector1.P1.Y - vector1.P0.Y))
        Dim numer1 As Single = ((vector2.P1.X - vector2.P0.X) * (vector1.P0.Y - vector2.P0.Y) - (vector2.P1.Y - vector2.P0.Y) * (vector1.P0.X - vector2.P0.X))
        Dim numer2 As Single = ((vector1.P1.X - vector1.P0.X) * (vector1.P0.Y - vector2.P0.Y) - (vector1.P1.Y - vector1.P0.Y) * (vector1.P0.X - vector2.P0.X))

        If denom = 0 Then Return New Vector3(0) ' the point is the same or the lines are parrallel.

        Dim ua As Single = numer1 / denom
        Dim ub As Single = numer2 / denom

        If True OrElse (ua >= 0 AndAlso ub >= 0 AndAlso ua <= 1 AndAlso ub <= 1) Then
            Return vector1.P0 + ua * (vector1.P1 - vector1.P0)
        End If
        Return New Vector3(0)
    End Function
End Class
