' Stands in for DevExpress.XtraEditors.CheckEdit: a check box, here a Windows Forms CheckBox.
' Properties.Caption is its text and EditValue its checked state.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _properties As New RepositoryItemCheckEdit()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso value IsNot DBNull.Value AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub ApplyProperties()
            If Text <> _properties.Caption Then Text = _properties.Caption
            TabStop = _properties.AllowFocused
            AutoCheck = Not _properties.ReadOnly
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
