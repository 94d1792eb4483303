' Stand-in for the TEIGHA assembly (a CAD drawing library): the types this program names for the
' converter and the drawing data it reads. It reads and writes no drawing; the program only passes
' these types along.
Namespace TEIGHA

    ''' <summary>The drawing converter; opens no file.</summary>
    Public Class Converter
    End Class

    ''' <summary>The content of one layer of a drawing.</summary>
    Public Class Data
    End Class

    Public Class Point
    End Class

    Public Class Segment
    End Class

    Public Class Triangle
    End Class

    Public Class Text
    End Class

End Namespace
