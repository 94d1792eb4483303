''' <summary>
''' Holds two boolean flags for a graphic option, Display and Setting, and exposes Display through
''' status as the text "on" or "off", so both properties read and write the same field.
''' </summary>
<Serializable>
Public Class GraphicSetting
    Private _display As Boolean
    Private _setting As Boolean

    Public Property Display As Boolean
        Get
            Return _display
        End Get
        Set(value As Boolean)
            _display = value
        End Set
    End Property

    ''' <summary>
    ''' "on" while Display is set, else "off"; writing "on" sets Display.
    ''' </summary>
    Public Property status As String
        Get
            Return If(_display, "on", "off")
        End Get
        Set(value As String)
            ' Any other text, such as "off" or an empty string, clears Display.
            _display = (value = "on")
        End Set
    End Property

    Public Property Setting As Boolean
        Get
            Return _setting
        End Get
        Set(value As Boolean)
            _setting = value
        End Set
    End Property
End Class
