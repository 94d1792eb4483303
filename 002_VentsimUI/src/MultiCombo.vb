Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

''' <summary>
''' Panel that keeps a list of combo boxes next to a shared item list.
''' </summary>
Public Class MultiCombo
    Inherits Panel

    Private TheDropDownStyle As ComboBoxStyle
    Private Autocompletechoice As AutoCompleteMode
    Private _autoCompleteSourceValue As AutoCompleteSource
    Private _items As List(Of Object)
    Private _ComboList As List(Of ComboBox)
    Private noEvent As Boolean

    ''' <summary>
    ''' This is the backing field of SelectedItemIndex, so setting either changes the other. Neither
    ''' is checked against the item count.
    ''' </summary>
    Public FocusItem As Integer        'current item

    Public Property DropDownStyle() As ComboBoxStyle
        Get
            ' DropDownStyle, AutoCompleteMode and AutoCompleteSource are stored here without being
            ' applied to any combo box.
            Return TheDropDownStyle
        End Get
        Set(ByVal Value As ComboBoxStyle)
            TheDropDownStyle = Value
        End Set
    End Property

    Public Property AutoCompleteMode() As AutoCompleteMode
        Get
            Return Autocompletechoice
        End Get
        Set(ByVal Value As AutoCompleteMode)
            Autocompletechoice = Value
        End Set
    End Property

    Public Property AutoCompleteSource() As AutoCompleteSource
        Get
            Return _autoCompleteSourceValue
        End Get
        Set(ByVal Value As AutoCompleteSource)
            _autoCompleteSourceValue = Value
        End Set
    End Property
    Public Property Items As List(Of Object)
        Get
            ' The caller gets the list itself, so its later changes show through Item and Clear.
            Return _items
        End Get
        Set(ByVal value As List(Of Object))
            _items = value
        End Set
    End Property
    Public Property ListItems As List(Of Object)

    Private Property ComboList As List(Of ComboBox)
        Get
            Return _ComboList
        End Get
        Set(ByVal value As List(Of ComboBox))
            _ComboList = value
        End Set
    End Property

    Default Public Property Item(ByVal index As Integer) As Object
        Get
            ' Any index outside 0 to Items.Count - 1 throws ArgumentOutOfRangeException.
            Return _items(index)
        End Get
        Set(ByVal Value As Object)
            _items(index) = Value
        End Set
    End Property

    ' The currently selected line
    Public Property SelectedItemIndex() As Integer
        Get
            Return FocusItem
        End Get

        Set(ByVal Value As Integer)
            FocusItem = Value
        End Set
    End Property

    ''' <summary>
    ''' Both _items and _ComboList must be set before calling this. The combo boxes are kept and
    ''' only their items are emptied.
    ''' </summary>
    Public Sub Clear()
        _items.Clear()
        For Each c In _ComboList
            c.Items.Clear()
        Next
    End Sub

    Public Sub Build(ByVal listOfItems As List(Of Object))

    End Sub


    Private Function GetCombo(ByVal a As Integer) As ComboBox


        Return Nothing
    End Function
    Public Property AllowUnlistedEntries() As Boolean
        Get

            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    Private Sub cmb_KeyUp(ByVal a As Object, ByVal b As System.EventArgs)
    End Sub
    Public Sub MoveUp(ByVal index As Integer)

    End Sub
    Public Sub MoveDown(ByVal index As Integer)

    End Sub

    Public Sub Remove(ByVal index As Integer)

    End Sub

    Private Sub cmb_OnValidate(ByVal a As Object, ByVal b As CancelEventArgs)
    End Sub

    Public Event ComboIndexChanged As EventHandler
    Private Sub cmb_valueChanged(ByVal a As Object, ByVal b As System.EventArgs)

    End Sub


End Class
