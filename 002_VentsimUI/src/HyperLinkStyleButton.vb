''' <summary>
''' Button subclass holding hover and normal fonts and colours for link-style display.
''' </summary>
Public Class HyperLinkStyleButton
    Inherits Button


    'private class variables
    Private mouseOverFont, underlinefont As Font
    Private mouseOverColor, normalColor As Color
    Private permanentHyperLinkValue As Boolean

#Region "New"
    Public Sub New()
        MyBase.New()

        ' Attached once per instance here; the button owns these events, so the handlers share its
        ' lifetime and never need removing.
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

    Public Property PermanentHyperLink() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


#End Region


End Class
