' Stands in for the DevExpress.XtraVerticalGrid.Events arguments the parts' handlers take: the
' in-place editor of a row's cell and the custom drawing of a row's header and value cells.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid.Events

    Public Class GetCustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(row As BaseRow, repositoryItem As RepositoryItem)
            Me.Row = row
            Me.RepositoryItem = repositoryItem
        End Sub

        Public ReadOnly Property Row As BaseRow
        ''' <summary>The editor of the cell; a handler may replace it.</summary>
        Public Property RepositoryItem As RepositoryItem
    End Class

    Public Class CustomDrawRowHeaderCellEventArgs
        Inherits EventArgs

        Public Sub New(row As BaseRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As BaseRow
    End Class

    Public Class CustomDrawRowValueCellEventArgs
        Inherits EventArgs

        Public Sub New(row As BaseRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As BaseRow
    End Class

End Namespace
