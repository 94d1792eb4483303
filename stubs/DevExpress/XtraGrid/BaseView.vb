' Stands in for DevExpress.XtraGrid.Views.Base.BaseView: a view that presents the data of a
' GridControl. The grid view derives from it; the column bookkeeping hooks are overridden there.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""

        ''' <summary>The grid control the view shows its data in.</summary>
        Public MustOverride Property GridControl As GridControl

        Public MustOverride ReadOnly Property Columns As GridColumnCollection

        Friend MustOverride Sub OnColumnAdded(column As GridColumn)
        Friend MustOverride Sub OnColumnRemoved(column As GridColumn)
        Friend MustOverride Sub RecreateGridColumn(column As GridColumn)
        Friend MustOverride Sub RenumberVisibleColumns(changed As GridColumn)

        ''' <summary>Called by the grid control after its data source changed.</summary>
        Friend Overridable Sub OnDataSourceChanged()
        End Sub

        Public Overridable Sub BeginUpdate()
            GridControl?.SuspendLayout()
        End Sub

        Public Overridable Sub EndUpdate()
            If GridControl Is Nothing Then Return
            GridControl.ResumeLayout()
            GridControl.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
