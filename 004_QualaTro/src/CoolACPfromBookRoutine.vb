''' <summary>
''' Holds a public block of Double fields, an empty set of private step routines and an empty public
''' L1410; findACP ignores its four arguments and returns 0, and no shown member reads or writes the
''' fields.
''' </summary>
Public Class CoolACPfromBookRoutine
    Public tw, td, p, ur, rcl, fcl, icl, m, fr, u, sint, s, tex, e, ea, sex, _
    t, cnv, tsk, br, r, hr, tav, tcl, tr, hc, he, l, recl, ev, w, es, acpm, _
    x, a, b, c, d, w1, DTSK, dw As Double

    Public Function findACP(ByVal TWIn As Double, ByVal TDIn As Double, ByVal PIn As Double, ByVal V As Double) As Double
        findACP = 0
    End Function
    Private Sub CalcLatent()

    End Sub
    Private Sub CalcVaporAndWettedness()

    End Sub
    Private Sub CalcSkinEvaporation()

    End Sub
    Private Sub CalcSkinTempStep()

    End Sub
    Private Sub UpdateSkinTemp()

    End Sub
    Private Sub UpdateWettedness()

    End Sub
    Private Sub UpdateDryFraction()

    End Sub
    Private Sub CalcSweatIntensity()

    End Sub
    Public Sub L1410()

    End Sub
End Class
