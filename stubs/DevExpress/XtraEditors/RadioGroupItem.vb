' Stands in for DevExpress.XtraEditors.Controls.RadioGroupItem and its collection: one choice of a
' RadioGroup, a value with the caption shown beside its radio button.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        ''' <summary>An item whose caption is its value's text.</summary>
        Public Sub New(value As Object)
            Me.New(value, If(value Is Nothing, "", value.ToString()))
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits ChangeNotifyingCollection(Of RadioGroupItem)

        Public Sub AddRange(newItems As RadioGroupItem())
            For Each entry In newItems
                Items.Add(entry)
            Next
            OnCollectionChanged()
        End Sub
    End Class

End Namespace
