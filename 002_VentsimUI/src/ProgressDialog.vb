''' <summary>
''' A small window showing a title, a message and how far a long task has come.
''' </summary>
Public Class ProgressDialog
    Inherits Form

    Private ReadOnly _message As New Label() With {.Dock = DockStyle.Top, .Height = 24}
    Private ReadOnly _bar As New ProgressBar() With {.Dock = DockStyle.Top}

    ''' <summary>
    ''' Adding the bar before the label puts the label above the bar, because docking lays out the
    ''' last-added control first.
    ''' </summary>
    Public Sub New(expanded As Boolean)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        ClientSize = New Size(320, 60)
        Controls.Add(_bar)
        Controls.Add(_message)
    End Sub

    Public Property maxValue As Integer
        Get
            Return _bar.Maximum
        End Get
        Set(value As Integer)
            ' A negative maximum becomes 0, so the bar's range always starts at 0 or above; for
            ' example, -5 gives 0.
            _bar.Maximum = Math.Max(0, value)
        End Set
    End Property

    Public Property currentValue As Integer
        Get
            Return _bar.Value
        End Get
        Set(value As Integer)
            ' Clamping keeps the value inside the bar's range, where ProgressBar would otherwise
            ' throw; for example, with a maximum of 50, a value of 80 shows as 50.
            _bar.Value = Math.Max(_bar.Minimum, Math.Min(_bar.Maximum, value))
        End Set
    End Property

    Public Property currentTitle As String
        Get
            Return Text
        End Get
        Set(value As String)
            ' The title is the window's caption.
            Text = value
        End Set
    End Property

    Public Property currentMessage As String
        Get
            Return _message.Text
        End Get
        Set(value As String)
            _message.Text = value
        End Set
    End Property

End Class
