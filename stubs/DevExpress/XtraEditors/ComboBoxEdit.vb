' Stands in for DevExpress.XtraEditors.ComboBoxEdit: a drop-down list editor, here a Windows Forms
' ComboBox. Properties.TextEditStyle DisableTextEditor makes it a pick-only list.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemComboBox()

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            ' HideTextEditor gives the same pick-only list as DisableTextEditor here, although
            ' DevExpress hides the text box for it.
            DropDownStyle = If(_properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            MaxDropDownItems = Math.Max(1, Math.Min(100, _properties.DropDownRows))
            Sorted = _properties.Sorted
            TabStop = _properties.AllowFocused
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
