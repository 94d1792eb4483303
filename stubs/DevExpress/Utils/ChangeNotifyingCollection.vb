' Helper of the DevExpress stand-in, not a DevExpress type: the collection the stand-ins' radio
' group items, tree list columns and vertical grid rows share, which tells its owner of each change.
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils

    Public MustInherit Class ChangeNotifyingCollection(Of T)
        Inherits Collection(Of T)

        ''' <summary>Raised after any change to the items.</summary>
        Public Event CollectionChanged As EventHandler

        Protected Sub OnCollectionChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnCollectionChanged()
        End Sub
    End Class

End Namespace
