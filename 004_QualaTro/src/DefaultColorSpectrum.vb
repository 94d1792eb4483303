''' <summary>
''' Pairs an integer red/green/blue structure, whose constructor assigns no field so all three stay
''' 0, with a class whose MakeDefaultColorSpectrum returns Nothing for any rangeIndex.
''' </summary>
Public Structure colorArray
    Dim red As Integer
    Dim green As Integer
    Dim blue As Integer

    Sub New(r As Integer, g As Integer, b As Integer)
    End Sub

End Structure

Public Class DefaultColorSpectrum
    Public gDefaultColorSpectrum() As Point
    Public defaultColorSource() As colorArray
    Public defaultInverseColorSource() As colorArray

    Public Function MakeDefaultColorSpectrum(rangeIndex As Integer) As Point()
        Return Nothing
    End Function

End Class
