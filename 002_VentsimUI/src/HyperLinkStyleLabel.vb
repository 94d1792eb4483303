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
        If hyperLinkValue Then ShowLink(True)
    End Sub
    Private Sub HandleMouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ShowLink(showAsLinkValue)
    End Sub

    ''' <summary>
    ''' Underlines the text with a hand cursor when link is True; otherwise puts back the font and
    ''' colour the label had before.
    ''' </summary>
    Private Sub ShowLink(ByVal link As Boolean)
        If link Then
            If normalFont Is Nothing Then
                normalFont = Me.Font
                normalColor = Me.ForeColor
                underlinefont = New Font(Me.Font, Me.Font.Style Or FontStyle.Underline)
                mouseOverFont = underlinefont
                mouseOverColor = SystemColors.HotTrack
            End If
            Me.Font = mouseOverFont
            Me.ForeColor = mouseOverColor
            Me.Cursor = Cursors.Hand
        ElseIf normalFont IsNot Nothing Then
            Me.Font = normalFont
            Me.ForeColor = normalColor
            Me.Cursor = Cursors.Default
        End If
    End Sub
#End Region

#Region "properties"

    ''' <summary>
    ''' True shows the label as a link all the time, not only under the mouse.
    ''' </summary>
    Public Property ShowAsLink() As Boolean
        Get
            Return showAsLinkValue
        End Get
        Set(ByVal Value As Boolean)
            showAsLinkValue = Value
            ShowLink(Value)
        End Set
    End Property

    ''' <summary>
    ''' True makes the label look like a link while the mouse is over it.
    ''' </summary>
    Public Property HyperLink() As Boolean
        Get
            Return hyperLinkValue
        End Get
        Set(ByVal Value As Boolean)
            hyperLinkValue = Value
        End Set
    End Property


#End Region


End Class
