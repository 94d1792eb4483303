' Stands in for DevExpress.XtraEditors.CheckEdit: a check box, here a Windows Forms CheckBox whose
' text is Properties.Caption.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _properties As New RepositoryItemCheckEdit()

        Public Sub New()
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplyProperties()
            ' Setting Text directly here neither reaches Caption nor survives the next property
            ' change. In DevExpress the two are one value.
            If Text <> _properties.Caption Then Text = _properties.Caption
            TabStop = _properties.AllowFocused
            AutoCheck = Not _properties.ReadOnly
            _properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

End Namespace
