''' <summary>
''' Declares the time control's total-time property, its seconds, minutes and hours properties, a
''' text refresh method and a TimeChanged event. It also has one handler shared by all three text
''' boxes. Every getter here returns 0, and every setter, method and handler has an empty body. So
''' reading any of these values yields zero and changing text does nothing.
''' </summary>
Public Class UserTimeControl


    Public Property TotalTime() As Integer
        Get
            Return 0
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Public Sub CreateText()
    End Sub

    Private m_timeSeconds As Single
    Private m_timeMinutes As Single
    Private m_timeHours As Single
    Private IsPasting As Boolean

    Public Property timeSeconds() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    Public Property timeMinutes() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    Public Property timeHours() As Single
        Get
            Return 0
        End Get
        Set(value As Single)
        End Set
    End Property

    Private Sub TextBoxS_TextChanged(sender As Object, e As EventArgs) Handles TextBoxS1.TextChanged, TextBoxM1.TextChanged, TextBoxH1.TextChanged
    End Sub

    Public Event TimeChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private Sub RefreshTime()
    End Sub

End Class
