''' <summary>
''' Holds a rectangle as two corner Points, with a constructor that takes another box and a scale
''' factor.
''' </summary>
Public Structure WindowBox


    Public P0 As Point
    Public P1 As Point

    Public Sub New(ByVal window As WindowBox, ByVal scale As Single)

    End Sub

End Structure
