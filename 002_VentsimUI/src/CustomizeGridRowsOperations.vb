' Row operations for a DevExpress vertical grid that change which rows are expanded. The grid's
' ExecuteOperation calls Execute once for each row it visits. Each class that overrides
' NeedsFullIteration returns True, so rows nested under collapsed parents are reached as well. The
' collapse and expand operations set every visited row the same way. CollapseAllButThisOperation
' skips the one row given to its constructor.
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports System.Collections.Generic

Public Class CollapseChildRowsOperation
    Inherits RowOperation

    Dim visibleRow As BaseRow
    Public Sub New(ByVal visibleRow As BaseRow)
        Me.visibleRow = visibleRow
    End Sub
    Public Overrides Sub Execute(ByVal row As BaseRow)
        row.Expanded = False
    End Sub


    Public Overrides ReadOnly Property NeedsFullIteration() As Boolean
        Get
            Return True
        End Get
    End Property

End Class

Public Class CollapseAllOperation
    Inherits RowOperation


    Public Overrides Sub Execute(ByVal row As BaseRow)
        row.Expanded = False
    End Sub


    Public Overrides ReadOnly Property NeedsFullIteration() As Boolean
        Get
            Return True
        End Get
    End Property
End Class

Public Class CollapseAllButThisOperation
    Inherits RowOperation

    Dim visibleRow As BaseRow
    Public Sub New(ByVal visibleRow As BaseRow)
        Me.visibleRow = visibleRow
    End Sub
    Public Overrides Sub Execute(ByVal row As BaseRow)

        ' The comparison is by reference, so only that exact row object keeps its state. Its
        ' parent rows are collapsed like any other row, which can still hide it in the grid. Rows
        ' that are already collapsed are left alone.
        If row IsNot visibleRow AndAlso row.Expanded = True Then row.Expanded = False

    End Sub


    Public Overrides ReadOnly Property NeedsFullIteration() As Boolean
        Get
            Return True
        End Get
    End Property

End Class

Public Class ExpandAllOperation
    Inherits RowOperation


    Public Overrides Sub Execute(ByVal row As BaseRow)
        row.Expanded = True
    End Sub

    Public Overrides ReadOnly Property NeedsFullIteration() As Boolean
        Get
            Return True
        End Get
    End Property
End Class

Public Class LoadExpendedRows
    Inherits RowOperation

    Dim propertyPage As AirwayProperties
    Dim expandedRows As Dictionary(Of String, Boolean)

    Public Sub New(ByVal propertyPage As IVPropertyPage)
        ' TryCast gives Nothing when the page is not an AirwayProperties, instead of throwing.
        Me.propertyPage = TryCast(propertyPage, AirwayProperties)
    End Sub

    Public Overrides Sub Execute(ByVal Row As BaseRow)

    End Sub

End Class

Public Class SetHiddenRowsRowOperation
    Inherits RowOperation

    Dim propertyPage As AirwayProperties

    Public Sub New(ByVal propertyPage As IVPropertyPage)
        Me.propertyPage = TryCast(propertyPage, AirwayProperties)
    End Sub
    Public Overrides Sub Execute(ByVal Row As BaseRow)

    End Sub

End Class
