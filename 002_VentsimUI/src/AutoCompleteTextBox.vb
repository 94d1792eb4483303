''' <summary>
''' A TextBox subclass that exposes an auto-complete surface: a suggestion list, case sensitivity, a
''' minimum typed length, a selected index and list suppression, plus overrides for keys, mouse
''' clicks, focus loss and text changes. As written, each property setter keeps nothing and each
''' getter returns a fixed value. The overrides do not call their base handlers, so this control
''' does not raise the matching KeyDown, MouseClick, LostFocus or TextChanged events.
''' </summary>
<Obsolete("Can be removed when old edit control is removed")>
Public Class AutoCompleteTextbox
    Inherits TextBox

    Private suggestionListBox As ListBox
    Private typedText As String
    Private suggestionPanel As Panel
    Private currentSuggestions As List(Of String)

    Private caseSensitiveValue As Boolean
    Private minTypedCharactersValue As Integer
    Private suppressListShowValue As Boolean


    Public Sub New()
    End Sub


    'attributes of auto complete text box
    Public Property AutoCompleteList As List(Of String)
        Get
            Return Nothing
        End Get
        Set(ByVal value As List(Of String))
        End Set
    End Property

    ''' <summary>
    ''' Reads as True whatever is assigned, because the setter stores nothing.
    ''' </summary>
    Public Property CaseSensitive As Boolean
        Set(ByVal value As Boolean)
        End Set
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Return Nothing from an Integer getter yields 0, so this reads as 0 after any assignment.
    ''' </summary>
    Public Property MinTypedCharacters As Integer
        Set(ByVal value As Integer)
        End Set
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Like MinTypedCharacters, this reads as 0, because Nothing converts to the Integer default.
    ''' </summary>
    Public Property SelectedIndex As Integer
        Set(ByVal value As Integer)
        End Set
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Reads as True, so callers checking it always see suppression on.
    ''' </summary>
    Public Property suppressListShow As Boolean
        Set(ByVal value As Boolean)
        End Set
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Auto-implemented, so it holds Nothing until something assigns it.
    ''' </summary>
    Private Property FilteredList As List(Of String)

    Private ReadOnly Property HostForm As Form
        Get
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' Reports True in every case.
    ''' </summary>
    Public Function GetSuggestionListBoxState() As Boolean



        Return True

    End Function

    Public Sub HideSuggestionListBox()


    End Sub

    Protected Overrides Sub OnKeyDown(ByVal args As KeyEventArgs)
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
    End Sub

    Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Without MyBase.OnTextChanged, handlers attached to TextChanged on this control never run.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(ByVal args As EventArgs)
    End Sub


    Private Sub SuggestionListBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

    End Sub

    Private Sub SuggestionListBox_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
    End Sub

    Private Sub SuggestionListBox_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)
    End Sub


    Private Sub SelectItem(ByVal index As Integer)

    End Sub


    Private Function UpdateSuggestions() As Boolean

        Return True

    End Function


    Private Sub ShowSuggestionListBox(ByVal value As Boolean)
    End Sub

    Private Sub SetSuggestionFocus(ByVal value As Boolean)
    End Sub

    Private Sub PositionSuggestionListBox()

    End Sub

End Class
