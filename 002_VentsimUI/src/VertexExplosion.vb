' Plain data holders: a vertex number with its list of exploding pieces, a bullet's speed,
' countdown and index, and a piece's size and colour.
Option Explicit On

Public Class VertexExplode
    Public vertexNumber As Integer
    ''' <summary>
    ''' Not initialised, so it stays Nothing until a caller assigns a list.
    ''' </summary>
    Public explode As List(Of explodingBit)
End Class

Public Class BulletType
    Public speed As Single
    Public countdown As Double
    Public index As Integer
End Class

Public Class explodingBit
    Public size As Single
    Public colour As Single
End Class
