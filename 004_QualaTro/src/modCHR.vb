''' <summary>
''' The view of the model: its centre in true coordinates and the limits of the view angles.
''' </summary>
Public Module modCHRuci

    ''' <summary>
    ''' Centre of the view in true (model) coordinates.
    ''' </summary>
    Public transCentreVector As vectordbl3

    ''' <summary>
    ''' A true coordinate as drawn: less the truncation offset the drawing keeps its coordinates
    ''' small with (CommonVariables.Truncate).
    ''' </summary>
    Public Function pointModelCorrection(truePoint As vectordbl3) As SharpDX.Vector3
        Return CType(truePoint - Truncate, SharpDX.Vector3)
    End Function

    ''' <summary>
    ''' The spin angle (degrees) brought into 0 to 360.
    ''' </summary>
    Public Function SpinConstraint(spinAngle As Single) As Single
        Dim a As Single = spinAngle Mod 360
        Return If(a < 0, a + 360, a)
    End Function

    ''' <summary>
    ''' The pitch angle (degrees) held within -90 to 90.
    ''' </summary>
    Public Function pitchConstraint(pitchAngle As Single) As Single
        Return Math.Max(-90, Math.Min(90, pitchAngle))
    End Function

End Module

''' <summary>
''' The drawing the program shows, and the separator of items in saved lines.
''' </summary>
Public Module modCHRmain

    Public Const arrayItemSeparator As String = ";"

    Public thisDrawing As New DrawingView

End Module

''' <summary>
''' The current camera of the drawing: the view and the centre it was last moved to.
''' </summary>
Public Class DrawingView
    Public View As modelSpaceType
    Public Centre As SharpDX.Vector3

    Public Sub modelWasMoved(newView As modelSpaceType, newCentre As SharpDX.Vector3)
        View = newView
        Centre = newCentre
    End Sub
End Class
