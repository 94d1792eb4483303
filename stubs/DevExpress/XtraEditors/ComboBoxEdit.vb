' Stands in for DevExpress.XtraEditors.ComboBoxEdit: a drop-down list editor, here a Windows Forms
' ComboBox. Properties.Items fill its list; DisableTextEditor makes it a pick-only list.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemComboBox()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The selected item, or the typed text when nothing in the list is selected.</summary>
        Public Property EditValue As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem
                If Text = "" Then Return Nothing
                Return Text
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    SelectedIndex = -1
                    If DropDownStyle <> ComboBoxStyle.DropDownList Then Text = ""
                ElseIf Items.Contains(value) Then
                    SelectedItem = value
                Else
                    Text = value.ToString()
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ApplyProperties()
            Dim selected = SelectedItem
            BeginUpdate()
            Items.Clear()
            For Each item In _properties.Items
                Items.Add(item)
            Next
            EndUpdate()
            If selected IsNot Nothing AndAlso Items.Contains(selected) Then SelectedItem = selected
            DropDownStyle = If(_properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            MaxDropDownItems = Math.Max(1, Math.Min(100, _properties.DropDownRows))
            Sorted = _properties.Sorted
            TabStop = _properties.AllowFocused
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
