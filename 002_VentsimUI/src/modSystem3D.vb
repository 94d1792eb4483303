' A module of shared 3D globals: an NLog logger and vertex sets for the background, rotation,
' warnings, explosions, bullets and spheres. It also holds six fonts that start as Nothing, plus
' routines for frame updates, array setup and sprite font creation.
Option Explicit On

Imports VentsimNoteForms
Imports VentsimUI.CustomColours
Imports SharpDX.Direct3D9
Imports NLog


Imports CyreVan
Public Module modSystem3D


    Friend System3DLogger As Logger = LogManager.GetCurrentClassLogger()
    Public vsBackground, vsRotationBack, vsWarning As VertexTCT
    ''' <summary>
    ''' Created with New when the module loads, unlike the six fonts, which stay Nothing until
    ''' assigned.
    ''' </summary>
    Public vsExplosion As New VertexExplode
    Public vsBullets, vsSphere As VertexPNC

    Public FontGrid As Font = Nothing
    Public FontData As Font = Nothing
    Public FontDXF As Font = Nothing
    Public FontNames As Font = Nothing
    Public FontFloatingVariable As Font = Nothing
    Public FontFloatingFixed As Font = Nothing

    ''' <summary>
    ''' Arrange defaults to False when omitted.
    ''' </summary>
    Public Sub UpdateFrame(Optional ByVal Arrange As Boolean = False)

    End Sub

    Public Sub ClearSystemArrays()

    End Sub


    Public Sub InitialSystemArrays()

    End Sub


    Public Sub CreateSpriteFonts(ByVal fontName As String, ByVal fontSize As Integer)

    End Sub

End Module
