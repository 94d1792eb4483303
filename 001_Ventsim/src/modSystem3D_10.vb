' Declares small data classes for exploding vertices and bullets, and a module of shared vertex
' buffers, fonts and a text sprite. Each font field starts as Nothing, and nothing here assigns
' one, because CreateSpriteFonts, UpdateFrame and the array methods have empty bodies. vsExplosion
' is the only field given an object where it is declared, and its explode list is still Nothing.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ControlChars
Imports SharpDX
Imports SharpDX.Direct3D9
Imports SharpDX.Direct3D
Imports CyreVan
Imports System.ComponentModel.Design
Public Class VertexExplode
    Public vertexNumber As Integer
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

Public Module modSystem3D
    Public vsBackground As VertexTCT
    Public vsRotationBack As VertexTCT
    Public vsWarning As VertexTCT
    Public vsExplosion As New VertexExplode
    Public vsBullets As VertexPNC
    Public vsSphere As VertexPNC
    Public FontGrid As Font = Nothing
    Public FontData As Font = Nothing
    Public FontDXF As Font = Nothing
    Public FontNames As Font = Nothing
    Public FontFloatingVariable As Font = Nothing
    Public FontFloatingFixed As Font = Nothing

    Public SpriteText As Sprite

    Public Sub UpdateFrame(Optional Arrange As Boolean = False)

    End Sub

    Public Sub ClearSystemArrays()

    End Sub

    Public Sub InitialSystemArrays()

    End Sub

    Public Sub CreateSpriteFonts(fontName As String)

    End Sub

End Module
