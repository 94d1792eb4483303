''' <summary>
''' Progress dialog that stores a caption and a ProgressType flag telling whether the running work
''' is a simulation or a find, both set by callers through its two properties. It opens without
''' taking focus, and its button click calls GetCaptureHandle with True.
''' </summary>
Public Class dlgSimInProgress

    Private nTitleText As String
    Private nProgressOf As ProgressType

    Public Enum ProgressType
        Simulation = 0
        Find = 1
    End Enum

    Public Property TitleText() As String
        Get
            Return nTitleText
        End Get
        Set(ByVal value As String)
            nTitleText = value
        End Set
    End Property

    Public Property ProgressOf() As ProgressType
        Get
            Return nProgressOf
        End Get
        Set(ByVal value As ProgressType)
            nProgressOf = value
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this handler runs on Button1.Click rather than on a value change.
    ''' </summary>
    Private Sub nudNumPoints_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GetCaptureHandle(True)
    End Sub

    Private Sub nudNumPoints_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetCaptureHandle(True)
    End Sub

    ''' <summary>
    ''' Returning True lets the dialog appear without taking keyboard focus from the window the user
    ''' is working in.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation() As Boolean
        Get
            Return True
        End Get
    End Property

    Friend Sub AddMsg()

    End Sub

    Private Sub TimerKill_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerKill.Tick

    End Sub
End Class
