Imports System.Globalization
Imports System.Runtime.CompilerServices

Namespace CustomExtensions

    ''' <summary>
    ''' Culture-free number text for saved strings, and distances between the double vectors.
    ''' </summary>
    Public Module CustomExtensions

        ''' <summary>
        ''' The number with a point as decimal separator whatever the current culture: 1.5 gives "1.5".
        ''' </summary>
        <Extension>
        Public Function toDecPoint(value As Single) As String
            Return value.ToString(CultureInfo.InvariantCulture)
        End Function

        <Extension>
        Public Function toDecPoint(value As Double) As String
            Return value.ToString(CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Reads a number written by toDecPoint, with a point as decimal separator.
        ''' </summary>
        <Extension>
        Public Function ToDouble(value As String) As Double
            Return Double.Parse(value, NumberStyles.Float, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Straight-line distance between the two points.
        ''' </summary>
        <Extension>
        Public Function LengthTo(a As vectordbl3, b As vectordbl3) As Double
            Return vectordbl3.Distance(a, b)
        End Function

        <Extension>
        Public Function LengthTo(a As vectordbl2, b As vectordbl2) As Double
            Return Math.Sqrt((a.x - b.x) ^ 2 + (a.y - b.y) ^ 2)
        End Function

    End Module

End Namespace
