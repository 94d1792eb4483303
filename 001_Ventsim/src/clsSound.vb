' SoundType keeps a reference to the DirectSound device passed to its constructor together with a
' sound stream, and exposes a dispose method.
Imports System.IO
Imports SharpDX.DirectSound

Public Class clsSound
    Public Structure SoundType
        Private soundDevice As DirectSound

        Public Sub New(ByVal device As DirectSound, ByVal soundfile As UnmanagedMemoryStream)
            soundDevice = device
        End Sub

        Public Sub dispose()
        End Sub
    End Structure
End Class
