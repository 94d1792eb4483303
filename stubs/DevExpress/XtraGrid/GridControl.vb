' Stands in for DevExpress.XtraGrid.GridControl: the grid that shows a data source through its
' MainView, here a Windows Forms DataGridView whose columns the main GridView manages.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Class ViewRepositoryCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each view In views
                Add(view)
            Next
        End Sub

        ''' <summary>A view already in the collection is not added twice.</summary>
        Protected Overrides Sub InsertItem(index As Integer, view As BaseView)
            If view Is Nothing OrElse Items.Contains(view) Then Return
            MyBase.InsertItem(index, view)
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)

        Public Sub AddRange(repositoryItems As RepositoryItem())
            For Each repositoryItem In repositoryItems
                Add(repositoryItem)
            Next
        End Sub
    End Class

    Public Class GridControl
        Inherits DataGridView

        ''' <summary>Handle of the row being entered before it is added to the data.</summary>
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        ''' <summary>Handle of the automatic filter row.</summary>
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2
        ''' <summary>Handle that stands for no row.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Private _mainView As BaseView
        Private ReadOnly _viewCollection As New ViewRepositoryCollection()
        Private ReadOnly _repositoryItems As New RepositoryItemCollection()

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
        End Sub

        ''' <summary>The view that presents the data; setting it also ties the view to this grid.</summary>
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value Is Nothing Then Return
                _viewCollection.Add(value)
                If value.GridControl IsNot Me Then value.GridControl = Me
            End Set
        End Property

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
            Get
                Return _viewCollection
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As RepositoryItemCollection
            Get
                Return _repositoryItems
            End Get
        End Property

        ''' <summary>
        ''' A grid without columns shows only its background. (Mono's DataGridView fails to place
        ''' its scroll bars when a small grid has no columns.)
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Columns.Count = 0 Then
                e.Graphics.Clear(BackgroundColor)
                Return
            End If
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            _mainView?.OnDataSourceChanged()
        End Sub
    End Class

End Namespace
