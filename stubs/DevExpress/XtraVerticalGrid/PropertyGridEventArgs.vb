' Stands in for the DevExpress.XtraVerticalGrid.Events arguments the parts' handlers take: the
' in-place editor of a row's cell and the custom drawing of a row's header and value cells.
' Nothing raises these handlers, so the arguments carry nothing.
Namespace DevExpress.XtraVerticalGrid.Events

    Public Class GetCustomRowCellEditEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawRowHeaderCellEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawRowValueCellEventArgs
        Inherits EventArgs
    End Class

End Namespace
