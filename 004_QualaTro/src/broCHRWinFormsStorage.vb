' Stores camera views as lists of flight path points. Each point captures a model view's
' constrained pitch and spin, its zoom, the centre vector held in modCHRuci, a tilt and an elapsed
' count. ToModelPoint rebuilds a modelSpaceType and reports it to the current drawing, ToString
' writes the point as separated text, and FromString reads back the first four fields.
Imports ZeroFormatter

<Serializable>
Public Class dynamicViewType
    Public index As Integer
    Public Property name As String
    Public pathPoints As List(Of typeFlightPathPoint)
End Class

Public Structure typeFlightPathPoint
    Public pitchAngle As Single
    Public spinAngle As Single
    Public ZoomDistance As Single
    Public ModelCentreTrue As vectordbl3
    Public tilt As Single
    Public elapsed As Integer

    Sub New(newpoint As modelSpaceType, _tilt As Single, timesElapsed As Integer)
        ' The constrained angles are stored, not the raw ones, and the centre comes from modCHRuci
        ' rather than from newpoint.
        pitchAngle = newpoint.pitchAngleConstrained
        spinAngle = newpoint.spinAngleConstrained
        ZoomDistance = newpoint.ZoomDistance
        ModelCentreTrue = modCHRuci.transCentreVector
        tilt = _tilt
        elapsed = CInt(timesElapsed)
    End Sub

    Function ToModelPoint() As modelSpaceType
        Dim b1 As New modelSpaceType With {.pitchAngle = pitchAngle, .spinAngle = spinAngle, .ZoomDistance = ZoomDistance}
        Dim m1 As SharpDX.Vector3 = modCHRuci.pointModelCorrection(ModelCentreTrue)
        ' The drawing is told about the move with the corrected centre before the rebuilt view is
        ' returned.
        modCHRmain.thisDrawing.modelWasMoved(b1, m1)
        Return b1
    End Function

    Public Overrides Function ToString() As String
        Dim vec3 As vectordbl3 = ModelCentreTrue
        Return pitchAngle.toDecPoint & modCHRmain.arrayItemSeparator & spinAngle.toDecPoint & modCHRmain.arrayItemSeparator & ZoomDistance.toDecPoint & modCHRmain.arrayItemSeparator & vec3.print & adminItemSeparator & tilt.toDecPoint & adminItemSeparator & elapsed
    End Function

    Sub FromString(inputString() As String)
        ' Only the first four entries are read, so tilt and elapsed keep their earlier values.
        pitchAngle = inputString(0).ToDouble
        spinAngle = inputString(1).ToDouble
        ZoomDistance = inputString(2).ToDouble
        ModelCentreTrue = inputString(3)
    End Sub
End Structure
