' A module owning the box and cursor vertex buffers, both initially Nothing, and routines for icon
' textures, the node mesh and buffer setup, update and disposal. DisposeBuffers and
' InitialBufferArrays report success by assigning True to the function name.
Option Explicit On

Imports VentsimNoteForms
Imports VentsimUI.CustomColours
Imports SharpDX.Direct3D9
Imports SharpDX
Imports CyreVan
Imports NLog


Public Module modVertexBuffers3D
    Public vbBox As VertexBuffer = Nothing
    Public vbCursor As VertexBuffer = Nothing
    Friend VertexBuffersLogger As Logger = LogManager.GetCurrentClassLogger()

    Public Sub InitialiseIconTextures()

    End Sub

    Public Sub InitialiseNodeMesh()

    End Sub


    ''' <summary>
    ''' Returns True whichever value clearOnlyCustomIcons has.
    ''' </summary>
    Public Function DisposeBuffers(ByVal clearOnlyCustomIcons As Boolean) As Boolean


        DisposeBuffers = True


    End Function

    Public Function InitialBufferArrays() As Boolean


        InitialBufferArrays = True

    End Function

    Private Sub PrepareBuffers()

    End Sub

    Private Sub ClearBuffers()

    End Sub

    Public Sub UpdateBuffers()

    End Sub

End Module
