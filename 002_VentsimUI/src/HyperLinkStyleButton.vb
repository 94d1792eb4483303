''' <summary>
''' Makes a button look like a hyperlink: entering with the mouse underlines its text, colours it
''' with the system hot-track colour and shows a hand cursor. Leaving puts back the saved look
''' unless PermanentHyperLink is True.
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

        AddHandler MouseEnter, AddressOf HandleMouseEnter
        AddHandler MouseLeave, AddressOf HandleMouseLeave
    End Sub
#End Region

#Region "new Methods events"
    'event handlers for mouse pointer events
    Private Sub HandleMouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowLink(True)
    End Sub
    Private Sub HandleMouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Passing the permanent flag rather than False keeps the link look after the mouse leaves.
        ShowLink(permanentHyperLinkValue)
    End Sub

    ''' <summary>
    ''' Underlines the text with a hand cursor when link is True; otherwise puts back the font and
    ''' colour the button had before.
    ''' </summary>
    Private Sub ShowLink(ByVal link As Boolean)
        If link Then
            ' Font and colour are captured only once, so a Font or ForeColor set after the first
            ' link display is overwritten on restore.
            If mouseOverFont Is Nothing Then
                normalColor = Me.ForeColor
                mouseOverFont = Me.Font
                underlinefont = New Font(Me.Font, Me.Font.Style Or FontStyle.Underline)
                mouseOverColor = SystemColors.HotTrack
            End If
            Me.Font = underlinefont
            Me.ForeColor = mouseOverColor
            Me.Cursor = Cursors.Hand
        ElseIf mouseOverFont IsNot Nothing Then
            Me.Font = mouseOverFont
            Me.ForeColor = normalColor
            Me.Cursor = Cursors.Default
        End If
    End Sub
#End Region

#Region "properties"

    Public Property PermanentHyperLink() As Boolean
        Get
            Return permanentHyperLinkValue
        End Get
        Set(ByVal Value As Boolean)
            permanentHyperLinkValue = Value
            ' Applies at once, so setting False restores the saved font, colour and cursor.
            ShowLink(Value)
        End Set
    End Property


#End Region


End Class
