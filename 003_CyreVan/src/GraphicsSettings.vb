' Plain holder for the Direct3D9 adapter index, creation flags, device type and window handle.
Imports SharpDX.Direct3D9

Public Class GraphicsSettings

    Public Adapter As Integer
    Public CreationFlags As CreateFlags
    Public DevType As DeviceType
    Public WinHandle As IntPtr

End Class
