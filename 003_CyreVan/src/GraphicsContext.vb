' Bundles a Direct3D9 device, its Direct3D instance, the settings used, a device-lost flag and a
' primitive-count limit.
Imports SharpDX.Direct3D9

Public Class GraphicsContext

    Public GraphicsDevice As Device
    Public ContextSettings As GraphicsSettings
    Public D3DInstance As Direct3D
    Public DeviceLost As Boolean
    Public MaxPrimitiveCount As Integer

    ''' <summary>
    ''' aaFail is ByRef so the method can report an antialiasing failure. As written, it returns
    ''' Nothing and leaves aaFail as passed.
    ''' </summary>
    Public Function GetDefaultSettings(winHandle As IntPtr, aaQuality As Integer, ByRef aaFail As Boolean) As GraphicsSettings
        Return Nothing
    End Function

End Class
