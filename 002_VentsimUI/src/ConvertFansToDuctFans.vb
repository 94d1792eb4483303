Imports VentDuct

Public Class ConvertFansToDuctFans

    ''' <summary>
    ''' Builds one duct fan per fan that has data and a circular tube. Other fans are skipped, so
    ''' the result can be shorter than the input.
    ''' </summary>
    Public Shared Function GetDuctFans(fans As List(Of VentsimObjects.Fan)) As List(Of DuctFan)
        Dim ductFans As New List(Of DuctFan)
        For Each fan As VentsimObjects.Fan In fans
            If fan.fanData Is Nothing Then Continue For
            ' Duct Fan does not yet support other tubeShapes.  So flag accordingly.
            If fan.fanData.tubeShape <> QualaTro.TubeShapeType.Circular Then Continue For
            ' Duct Fan does not support variable speed.  So just consider "variable" times as just one time.
            Dim activeTimes() As Single
            ' The times are copied into a new array so the duct fan does not share the fan's
            ' array. Nothing stays Nothing.
            If fan.fanData.activeTimes IsNot Nothing Then
                activeTimes = {}
                For Each a As Single In fan.fanData.activeTimes
                    ReDim Preserve activeTimes(activeTimes.Length)
                    activeTimes(activeTimes.Length - 1) = a
                Next
            Else
                activeTimes = Nothing
            End If

            ' Points
            Dim points As List(Of Patch.Point) = New List(Of Patch.Point)

            ' Get curve points.
            Dim fanPoints As List(Of QualaTro.FanPointType) = fan.GetCurvePoints()
            ' Drop the points between point 0 and the first point no higher than it; a curve that
            ' falls from point 0 keeps all its points.
            For i As Integer = 1 To fanPoints.Count - 1
                Dim p As QualaTro.FanPointType = fanPoints(i)
                Dim p0 As QualaTro.FanPointType = fanPoints(0)
                If p0.pressure_kPa >= p.pressure_kPa Then
                    fanPoints.RemoveRange(1, i - 1)
                    Exit For
                End If
            Next
            ' If several adjacent points have the same volume, just take the first one.
            For i As Integer = fanPoints.Count - 2 To 0 Step -1
                Dim p1 As QualaTro.FanPointType = fanPoints(i)
                Dim p2 As QualaTro.FanPointType = fanPoints(i + 1)
                If p1.volume_m3ps = p2.volume_m3ps Then
                    fanPoints.RemoveAt(i + 1)
                End If
            Next
            ' Add the converted points.
            For Each point In fanPoints _
                .Where(Function(p) p.pressure_kPa >= 0) _
                .Where(Function(p) 0 < p.volume_m3ps AndAlso Math.Abs(p.volume_m3ps) < 1000000) _
                .Where(Function(p) 0 < p.pressure_kPa AndAlso Math.Abs(p.pressure_kPa) < 1000000)
                Dim addPoint As New Patch.Point(point.volume_m3ps, point.pressure_kPa)
                If addPoint.x <> 0 AndAlso addPoint.y <> 0 Then points.Add(addPoint)
            Next
            ' Enforce the flow rate requirements for the added points.
            If 0 < fanPoints.Count AndAlso fanPoints(0).volume_m3ps <> 0 AndAlso fanPoints(0).pressure_kPa <> 0 Then points.Insert(0, New Patch.Point(0, 0))

            ' Don't allow adjacent points with the same
            ' x values (the Chebyshev engine can't handle that)
            For i As Integer = points.Count - 2 To 0 Step -1
                Select Case points(i).x = points(i + 1).x
                    Case True
                        points.RemoveAt(i + 1)
                End Select
            Next

            ' Convert to duct fan.
            Dim ductFan As New DuctFan(fan.fanID, fan.GetValueX, fan.GetValueY, fan.GetValueZ, 10.0F, 0.0F, fan.lowSpeed, fan.fanEfficiency, fan.systemStaticPerc, activeTimes, points)
            ductFans.Add(ductFan)
        Next
        Return ductFans
    End Function

End Class
