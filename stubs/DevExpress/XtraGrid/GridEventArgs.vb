' Stands in for the event arguments of the DevExpress grid views that the parts handle: cell
' drawing, row indicator drawing and value changes.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        ''' <summary>The look of the cell; changes made by a handler are painted.</summary>
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>Text shown in the cell; a handler may replace it.</summary>
        Public Property DisplayText As String
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>Taken by a handler that nothing raises; it carries nothing.</summary>
    Public Class CustomColumnSortEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Taken by a handler that nothing raises; it carries nothing.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class IndicatorObjectInfoArgs
        Public Sub New(isRowIndicator As Boolean)
            Me.IsRowIndicator = isRowIndicator
        End Sub

        ''' <summary>True for the indicator cell of a data row (not the header's corner cell).</summary>
        Public ReadOnly Property IsRowIndicator As Boolean
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, info As IndicatorObjectInfoArgs, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Info = info
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As IndicatorObjectInfoArgs
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    ''' <summary>Taken by a handler that nothing raises; it carries nothing.</summary>
    Public Class RowCellStyleEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Taken by a handler that nothing raises; it carries nothing.</summary>
    Public Class RowCellClickEventArgs
        Inherits EventArgs
    End Class

End Namespace
