' A module holding shared Direct3D 9 state through SharpDX, a text font and an NLog logger, with
' entry points for device reset, disposal, initialisation and texture loading. DeviceReset and
' DeviceInitialise report success by assigning True to the function name.
Option Explicit On

Imports VentsimUI.CustomColours
Imports SharpDX.Direct3D9
Imports CyreVan
Imports NLog


Public Module Objects3D
    Public QuickText As ClsFont
    Friend Objects3DLogger As Logger = LogManager.GetCurrentClassLogger()

    Dim TextureFilterEnabled As TextureFilter

#Region "Device Functions"

    Public Function DeviceReset() As Boolean

        DeviceReset = True

    End Function

    Public Sub DeviceDispose()


    End Sub

    Public Sub ResetGraphicsForNewFile()

    End Sub

    ''' <summary>
    ''' Return Nothing here yields the default TextureFilter enum value, its zero member, and
    ''' assignments are not kept.
    ''' </summary>
    Public Property MipMapFilterEnabled As TextureFilter
        Set(value As TextureFilter)


        End Set
        Get
            Return Nothing
        End Get
    End Property

    Public Sub InitDeviceSettings()

    End Sub

    Public Function DeviceInitialise(windowHandle As IntPtr) As Boolean

        DeviceInitialise = True

    End Function

    Public Sub InitiateCustomTextures()
    End Sub

    ''' <summary>
    ''' This Integer overload does not read i.
    ''' </summary>
    Public Sub InitiateCustomTextures(i As Integer)

    End Sub


    Public Sub ReloadTexturesAfterReset()


    End Sub

#End Region

End Module
