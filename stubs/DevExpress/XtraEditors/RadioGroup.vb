' Stands in for DevExpress.XtraEditors.RadioGroup: a set of radio buttons of which one is chosen,
' here a Panel holding a Windows Forms RadioButton for each of Properties.Items, laid out in
' Properties.Columns columns. EditValue is the chosen item's value.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly _properties As New RepositoryItemRadioGroup()
        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _editValue As Object
        Private _selectedIndex As Integer = -1
        Private _updating As Boolean

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) RebuildButtons()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The value of the chosen item. Setting a value no item has clears the choice.</summary>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                ' Only SelectedIndexChanged is raised here. There is no EditValueChanged event as
                ' on DevExpress editors, so handlers of that event never run.
                _editValue = value
                SelectIndex(FindIndex(value))
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= _properties.Items.Count Then Throw New ArgumentOutOfRangeException(NameOf(value))
                _editValue = If(value < 0, Nothing, _properties.Items(value).Value)
                SelectIndex(value)
            End Set
        End Property

        Private Function FindIndex(value As Object) As Integer
            For i = 0 To _properties.Items.Count - 1
                Dim itemValue = _properties.Items(i).Value
                If Object.Equals(itemValue, value) Then Return i
                If itemValue IsNot Nothing AndAlso value IsNot Nothing AndAlso itemValue.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function

        Private Sub SelectIndex(index As Integer)
            Dim changed = (index <> _selectedIndex)
            _selectedIndex = index
            _updating = True
            For i = 0 To _buttons.Count - 1
                _buttons(i).Checked = (i = index)
            Next
            _updating = False
            If changed Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub RebuildButtons()
            SuspendLayout()
            For Each button In _buttons
                Controls.Remove(button)
                button.Dispose()
            Next
            _buttons.Clear()
            For i = 0 To _properties.Items.Count - 1
                Dim button As New RadioButton() With {
                    .Text = _properties.Items(i).Description,
                    .AutoCheck = Not _properties.ReadOnly,
                    .TabStop = _properties.AllowFocused,
                    .Tag = i}
                AddHandler button.CheckedChanged, AddressOf OnButtonCheckedChanged
                _buttons.Add(button)
                Controls.Add(button)
            Next
            _properties.Appearance.ApplyTo(Me)
            ' The items changed, not the value: the choice is shown again without a change event,
            ' as the designer sets the value before it adds the items.
            _selectedIndex = FindIndex(_editValue)
            _updating = True
            For i = 0 To _buttons.Count - 1
                _buttons(i).Checked = (i = _selectedIndex)
            Next
            _updating = False
            ResumeLayout(False)
            LayoutButtons()
        End Sub

        Private Sub OnButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim button = DirectCast(sender, RadioButton)
            If _updating OrElse Not button.Checked Then Return
            Dim index = CInt(button.Tag)
            _editValue = _properties.Items(index).Value
            SelectIndex(index)
        End Sub

        ''' <summary>Places the buttons in a grid of Properties.Columns columns (0: one row).</summary>
        Private Sub LayoutButtons()
            If _buttons.Count = 0 Then Return
            Dim columns = If(_properties.Columns > 0, Math.Min(_properties.Columns, _buttons.Count), _buttons.Count)
            Dim rows = CInt(Math.Ceiling(_buttons.Count / columns))
            Dim area = ClientRectangle
            Dim cellWidth = Math.Max(1, area.Width \ columns)
            Dim cellHeight = Math.Max(1, area.Height \ rows)
            For i = 0 To _buttons.Count - 1
                _buttons(i).SetBounds(area.Left + (i Mod columns) * cellWidth, area.Top + (i \ columns) * cellHeight, cellWidth, cellHeight)
            Next
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            LayoutButtons()
        End Sub
    End Class

End Namespace
