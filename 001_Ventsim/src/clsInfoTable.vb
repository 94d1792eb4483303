''' <summary>
''' Exposes one method taking a grid, selected airway numbers and item ordering.
''' </summary>
Public Class clsInfoTable

    Public Function GetDataGrid(ByRef myTable As DataGridView, selectedAirways() As Integer, ByRef itemOrder() As PointF, staticScriptItems As Boolean) As DataGridView
        Return Nothing

    End Function

End Class
