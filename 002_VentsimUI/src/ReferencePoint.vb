' A reference point that carries a colour, single- or double-precision positions and an optional
' texture point, with methods to clone, parse, compare, transform and rotate it.
Imports System
Imports SharpDX
Imports QualaTro
Public Class ReferencePoint
    Implements IComparable(Of ReferencePoint)

    Public Color As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Omitting _texturePoint passes Nothing, which for the SharpDX Vector2 structure is (0, 0).
    ''' </summary>
    Public Sub New(_posVector As Vector3, Optional _color As Integer = 0, Optional _texturePoint As Vector2 = Nothing)
    End Sub

    Public Sub New(_posTrue As vectordbl3, Optional _color As Integer = 0, Optional _texturePoint As Vector2 = Nothing,
                   Optional ConvertToLocalNow As Boolean = False)
    End Sub

    Public Function Clone() As ReferencePoint
        Return Nothing
    End Function

    Public Function UpdateFromFileLine(values As String()) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns 0 for every pair, so every point compares as equal to every other.
    ''' </summary>
    Public Function CompareTo(other As ReferencePoint) As Integer Implements IComparable(Of ReferencePoint).CompareTo
        Return 0
    End Function

    Public Function ValidateTexturePoint() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Takes the same settings as the public fields of ModuleImportOptions.
    ''' </summary>
    Public Sub Transform(convert2D As Boolean, swapAxis As Boolean, scale As Single, offset As vectordbl3, rotate As Single,
                         unit As unitnameEnum)

    End Sub

    Public Sub Rotate(angle As Single, centre As Vector3)

    End Sub
End Class
