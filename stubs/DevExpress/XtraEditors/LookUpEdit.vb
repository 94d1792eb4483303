' Stands in for DevExpress.XtraEditors.LookUpEdit: a pick list, here a Windows Forms ComboBox that
' takes no typed text.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemLookUpEdit()

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property
    End Class

End Namespace
