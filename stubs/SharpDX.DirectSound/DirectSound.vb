' Stand-in for the SharpDX.DirectSound assembly: the sound device and buffer types and the members
' this program calls. A buffer keeps the bytes written to it; no sound is played.
Namespace SharpDX.DirectSound

    <Flags()>
    Public Enum BufferFlags As Integer
        None = 0
        ControlVolume = &H80
    End Enum

    <Flags()>
    Public Enum LockFlags As Integer
        None = 0
    End Enum

    ''' <summary>A sound device that opens no output.</summary>
    Public Class DirectSound
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SoundBufferDescription
        Public Property Flags As BufferFlags
        Public Property BufferBytes As Integer
        Public Property Format As SharpDX.Multimedia.WaveFormat
    End Class

    ''' <summary>A buffer of the size its description gives, holding what was written to it.</summary>
    Public Class SecondarySoundBuffer
        Implements IDisposable

        Private ReadOnly data As Byte()

        Public Sub New(device As DirectSound, description As SoundBufferDescription)
            If device Is Nothing Then Throw New ArgumentNullException(NameOf(device))
            data = New Byte(Math.Max(0, description.BufferBytes) - 1) {}
        End Sub

        ''' <summary>Volume in hundredths of a decibel, from -10000 (silent) to 0.</summary>
        Public Property Volume As Integer

        ''' <summary>Copies the bytes into the buffer from the given buffer offset on; what does not fit is dropped.</summary>
        Public Sub Write(bytes As Byte(), bufferOffset As Integer, flags As LockFlags)
            Dim count = Math.Min(bytes.Length, data.Length - bufferOffset)
            If count > 0 Then Array.Copy(bytes, 0, data, bufferOffset, count)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
