' Loads a wave stream into a DirectSound secondary buffer that supports volume control and starts
' silent. Copies of the structure share one buffer, so dispose releases it for every copy.
Imports System.IO

Partial Public Class clsSound
	Public Structure SoundType
		Dim buffer As SharpDX.DirectSound.SecondarySoundBuffer
		Dim device As SharpDX.DirectSound.DirectSound

		Public Sub New(device As SharpDX.DirectSound.DirectSound, soundfile As UnmanagedMemoryStream)
			Me.device = device

			Dim descr As New SharpDX.DirectSound.SoundBufferDescription()
			descr.Flags = SharpDX.DirectSound.BufferFlags.ControlVolume

			Dim wave As New SharpDX.Multimedia.SoundStream(soundfile)
			descr.Format = wave.Format
			descr.BufferBytes = CInt(wave.Length)

			' Reads the whole wave into one array sized to its length, which matches the buffer
			' size set above.
			Dim data(CInt(wave.Length) - 1) As Byte
			wave.Read(data, 0, data.Length)

			buffer = New SharpDX.DirectSound.SecondarySoundBuffer(device, descr)
			buffer.Write(data, 0, SharpDX.DirectSound.LockFlags.None)
			' -10000 is DirectSound's minimum volume in hundredths of a decibel, so the sound
			' stays inaudible until its volume is raised.
			buffer.Volume = -10000
		End Sub

		Public Sub dispose()
			buffer.Dispose()
		End Sub
	End Structure
End Class
