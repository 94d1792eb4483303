''' <summary>
''' Holds a camera view of the model: pitch and spin angles, zoom distance and an icon position.
''' Writing pitchAngle or spinAngle first saves the current value into pitchOld or spinOld, so each
''' holds the value from just before the last write. The constrained properties return the angles
''' passed through modCHRuci's constraint functions and ignore writes.
''' </summary>
Public Class modelSpaceType
    Private pitchAngleOld As Single
    Private spinAngleOld As Single
    Private pitchOld2 As Single
    Private spinOld2 As Single

    Public pitchOld, spinOld As Single
    Public ZoomDistance As Single
    Public iconPosition As Single

    Public Property pitchAngle As Single
        Get
            Return pitchAngleOld
        End Get
        Set(_pitch As Single)
            pitchOld = pitchAngle
            pitchAngleOld = _pitch
        End Set
    End Property

    Public Property spinAngle As Single
        Get
            Return spinAngleOld
        End Get
        Set(_spin As Single)
            spinOld = spinAngle
            spinAngleOld = _spin
        End Set
    End Property

    Public Property spinAngleConstrained As Single
        Set(value As Single)

        End Set
        Get
            Return modCHRuci.SpinConstraint(spinAngle)
        End Get
    End Property

    Public Property pitchAngleConstrained As Single
        Set(value As Single)

        End Set
        Get
            Return modCHRuci.pitchConstraint(pitchAngle)
        End Get
    End Property

    Public Function Clone() As modelSpaceType
        Dim m1 As New modelSpaceType
        ' Going through the setters leaves the copy's spinOld and pitchOld at 0, not at the
        ' source's values; spinOld2 is copied directly and iconPosition is not copied.
        m1.spinAngle = spinAngle
        m1.pitchAngle = pitchAngle
        m1.spinOld2 = spinOld2
        m1.ZoomDistance = ZoomDistance
        Return m1
    End Function
End Class
