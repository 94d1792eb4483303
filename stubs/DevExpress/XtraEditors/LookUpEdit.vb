' Stands in for DevExpress.XtraEditors.LookUpEdit: a pick list bound to a data source, here a
' Windows Forms ComboBox showing Properties.DisplayMember; EditValue is the ValueMember value.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemLookUpEdit()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If ValueMember <> "" Then Return SelectedValue
                Return SelectedItem
            End Get
            Set(value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    SelectedIndex = -1
                ElseIf ValueMember <> "" Then
                    SelectedValue = value
                Else
                    SelectedItem = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ApplyProperties()
            DisplayMember = _properties.DisplayMember
            ValueMember = _properties.ValueMember
            DataSource = _properties.DataSource
            TabStop = _properties.AllowFocused
        End Sub
    End Class

End Namespace
