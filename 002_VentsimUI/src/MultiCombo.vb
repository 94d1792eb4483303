' Panel that edits a list of values as a column of combo boxes: one box per item, plus an empty
' box at the end for adding a new one. Build binds a list and brings the boxes in line with it,
' making them through GetCombo and disposing any extras. Edits come back through cmb_valueChanged
' into that same list object, since _items holds the caller's list itself. MoveUp, MoveDown and
' Remove change the list and then call Build again. The noEvent flag mutes the change handler
' while code fills the boxes. _items and _ComboList start as Nothing, so Build must run before
' Clear, Item or the move methods.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Windows.Forms.Design

Public Class MultiCombo
    Inherits Panel

    Private TheDropDownStyle As ComboBoxStyle = ComboBoxStyle.DropDown
    Private Autocompletechoice As AutoCompleteMode = AutoCompleteMode.None
    Private _autoCompleteSourceValue As AutoCompleteSource = AutoCompleteSource.None
    Private _items As List(Of Object)
    Private _ComboList As List(Of ComboBox)
    ''' <summary>
    ''' True while code fills boxes, so cmb_valueChanged neither writes those changes into _items
    ''' nor raises ComboIndexChanged.
    ''' </summary>
    Private noEvent As Boolean

    ''' <summary>
    ''' Index of the box last typed in or changed, which may be the empty last box at _items.Count;
    ''' MoveUp and MoveDown set it to the moved item's new place.
    ''' </summary>
    Public FocusItem As Integer        'current item

    Public Property DropDownStyle() As ComboBoxStyle
        Get
            ' DropDownStyle, AutoCompleteMode and AutoCompleteSource apply to the combo boxes made
            ' after they are set.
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
    ''' <summary>
    ''' Setting this swaps the list without touching the boxes; Build is what shows it.
    ''' </summary>
    Public Property Items As List(Of Object)
        Get
            Return _items
        End Get
        Set(ByVal value As List(Of Object))
            _items = value
        End Set
    End Property
    ''' <summary>
    ''' Choices loaded into every box and used by validation; read when boxes are filled, so changes
    ''' show after the next Build.
    ''' </summary>
    Public Property ListItems As List(Of Object)

    Private Property ComboList As List(Of ComboBox)
        Get
            Return _ComboList
        End Get
        Set(ByVal value As List(Of ComboBox))
            _ComboList = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _items directly and throws outside 0 to Count - 1; setting a value does not
    ''' update its combo box.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As Object
        Get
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
    ''' Empties the bound list itself and each box's choices; the boxes stay until the next Build.
    ''' </summary>
    Public Sub Clear()
        _items.Clear()
        For Each c In _ComboList
            c.Items.Clear()
        Next
    End Sub

    ''' <summary>
    ''' Shows one combo box per item of listOfItems, each offering ListItems and showing its item,
    ''' and one empty combo box after them for a new item. Combo boxes left over from a longer list
    ''' are removed.
    ''' </summary>
    Public Sub Build(ByVal listOfItems As List(Of Object))
        noEvent = True
        _items = listOfItems
        If _ComboList Is Nothing Then _ComboList = New List(Of ComboBox)
        ' The loop runs to Count inclusive for the empty entry box: 3 items fill boxes 0 to 3.
        For index = 0 To _items.Count
            Dim c As ComboBox = GetCombo(index)
            c.Items.Clear()
            ' Choices are reloaded on every pass, so ListItems changed since the last Build show
            ' up.
            If ListItems IsNot Nothing Then c.Items.AddRange(ListItems.ToArray())
            If index < _items.Count Then
                ' A value that is not among the choices gets index -1 and is shown as text
                ' instead.
                c.SelectedIndex = c.Items.IndexOf(_items(index))
                If c.SelectedIndex < 0 Then c.Text = Convert.ToString(_items(index))
            Else
                c.SelectedIndex = -1
                c.Text = ""
            End If
        Next
        ' Trims from the end to Count + 1 boxes: going from 5 items to 3 removes boxes 5 and 4 and
        ' disposes them.
        Do While _ComboList.Count > _items.Count + 1
            Dim extra As ComboBox = _ComboList(_ComboList.Count - 1)
            _ComboList.RemoveAt(_ComboList.Count - 1)
            Me.Controls.Remove(extra)
            extra.Dispose()
        Loop
        noEvent = False
    End Sub


    ''' <summary>
    ''' The combo box at position a, made and placed below the one before it when there is none yet.
    ''' </summary>
    Private Function GetCombo(ByVal a As Integer) As ComboBox
        If _ComboList Is Nothing Then _ComboList = New List(Of ComboBox)
        ' Makes every missing box up to position a, not only a, so positions stay contiguous.
        Do While _ComboList.Count <= a
            Dim c As New ComboBox With {
                .DropDownStyle = TheDropDownStyle,
                .AutoCompleteMode = Autocompletechoice,
                .AutoCompleteSource = _autoCompleteSourceValue,
                .Left = 0,
                .Width = Me.ClientSize.Width,
                .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top}
            ' Each box sits one box height plus 2 pixels below the last: if each box is 21 pixels
            ' high, the third box is at 46.
            c.Top = _ComboList.Count * (c.Height + 2)
            ' Picking and typing both lead to the same handler, so one pick may update the item
            ' twice.
            AddHandler c.SelectedIndexChanged, AddressOf cmb_valueChanged
            AddHandler c.TextChanged, AddressOf cmb_valueChanged
            AddHandler c.KeyUp, AddressOf cmb_KeyUp
            AddHandler c.Validating, AddressOf cmb_OnValidate
            _ComboList.Add(c)
            Me.Controls.Add(c)
        Loop
        Return _ComboList(a)
    End Function

    ''' <summary>
    ''' False refuses, on leaving a combo box, a typed entry that is not one of ListItems.
    ''' </summary>
    Public Property AllowUnlistedEntries() As Boolean
        Get
            Return allowUnlisted
        End Get
        Set(ByVal value As Boolean)
            allowUnlisted = value
        End Set
    End Property
    Private allowUnlisted As Boolean

    Private Sub cmb_KeyUp(ByVal a As Object, ByVal b As System.EventArgs)
        ' Records which box is being typed in.
        FocusItem = _ComboList.IndexOf(CType(a, ComboBox))
    End Sub
    Public Sub MoveUp(ByVal index As Integer)
        ' The first item cannot move up: index 2 swaps with 1, and FocusItem becomes 1.
        If index < 1 OrElse index >= _items.Count Then Return
        Dim moved As Object = _items(index)
        _items(index) = _items(index - 1)
        _items(index - 1) = moved
        Build(_items)
        FocusItem = index - 1
    End Sub
    Public Sub MoveDown(ByVal index As Integer)
        ' The last item cannot move down.
        If index < 0 OrElse index >= _items.Count - 1 Then Return
        Dim moved As Object = _items(index)
        _items(index) = _items(index + 1)
        _items(index + 1) = moved
        Build(_items)
        FocusItem = index + 1
    End Sub

    Public Sub Remove(ByVal index As Integer)
        If index < 0 OrElse index >= _items.Count Then Return
        _items.RemoveAt(index)
        ' Build removes the box left over at the end.
        Build(_items)
    End Sub

    Private Sub cmb_OnValidate(ByVal a As Object, ByVal b As CancelEventArgs)
        Dim c As ComboBox = CType(a, ComboBox)
        ' Empty text, or having no ListItems, is always accepted.
        If allowUnlisted OrElse c.Text = "" OrElse ListItems Is Nothing Then Return
        ' Exact, case-sensitive text match; Cancel keeps focus in the box until the entry is fixed
        ' or cleared.
        If Not ListItems.Exists(Function(item) Convert.ToString(item) = c.Text) Then b.Cancel = True
    End Sub

    Public Event ComboIndexChanged As EventHandler
    ''' <summary>
    ''' Keeps the item of the changed combo box; a value entered in the empty last one becomes a new
    ''' item and gets an empty combo box after it.
    ''' </summary>
    Private Sub cmb_valueChanged(ByVal a As Object, ByVal b As System.EventArgs)
        If noEvent Then Return
        Dim c As ComboBox = CType(a, ComboBox)
        Dim index As Integer = _ComboList.IndexOf(c)
        If index < 0 Then Return
        ' The chosen list object when one is selected, otherwise the typed string.
        Dim value As Object = If(c.SelectedIndex >= 0, c.SelectedItem, CObj(c.Text))
        If index < _items.Count Then
            _items(index) = value
        ElseIf c.Text <> "" Then
            _items.Add(value)
            noEvent = True
            ' The new empty box after it gets the choices, with noEvent set so filling it does not
            ' re-enter this handler.
            GetCombo(index + 1).Items.AddRange(If(ListItems, New List(Of Object)).ToArray())
            noEvent = False
        End If
        FocusItem = index
        ' Raised for every change outside noEvent, edits to existing items included.
        RaiseEvent ComboIndexChanged(Me, EventArgs.Empty)
    End Sub


End Class
