Imports SharpDX.DirectSound
Imports SharpDX.Multimedia

Imports NLog

Partial Public Class clsSound
#Region "Variable Declaration"
    Private Shared ReadOnly _Logger As Logger = LogManager.GetCurrentClassLogger()
#End Region

    ''' <summary>
    ''' Initialise the sound object
    ''' </summary>
    Public Function InitialiseSound() As Boolean
        ' Always reports success, so the result never signals a sound start-up failure.
        Return True
    End Function

#Region "Sound Constants"
    ''' <summary>
    ''' Values skip 1, so casting an arbitrary integer from 0 to 8 to this enum can give a value
    ''' with no named member.
    ''' </summary>
    Public Enum sounds
        fire = 0
        explosionMid = 2
        explosionBig = 3
        tinkle = 4
        buzz = 5
        alarm = 6
        warn = 7
        camera = 8
    End Enum
#End Region

    ''' <summary>
    ''' Invoke a particular sound
    ''' </summary>
    ''' <param name="type">Sound type to be played</param>
    Public Sub makeSound(ByVal type As sounds)
    End Sub

    Public ActiveSound As Boolean

    Public deviceSound As DirectSound

    Public Sub Dispose()
    End Sub
End Class
