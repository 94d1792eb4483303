''' <summary>
''' Label subclass holding separate hover and normal fonts and colours, plus link display settings.
''' </summary>
Public Class HyperLinkStyleLabel
    Inherits Label

    'private class variables
    Private mouseOverFont, underlinefont As Font
    Private mouseOverColor, normalColor As Color
    Private normalFont As Font
    Private showAsLinkValue As Boolean
    Private hyperLinkValue As Boolean

#Region "New"
    Public Sub New()
        MyBase.New()

        ' Wired in the constructor so every instance gets the pointer handlers; the label
        ' subscribes to its own events, so nothing outlives it and no removal is needed.
        AddHandler MouseEnter, AddressOf HandleMouseEnter
        AddHandler MouseLeave, AddressOf HandleMouseLeave
    End Sub
#End Region

#Region "new Methods events"
    'event handlers for mouse pointer events
    Private Sub HandleMouseEnter(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub HandleMouseLeave(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
#End Region

#Region "properties"

    Public Property ShowAsLink() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Property HyperLink() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


#End Region


End Class
