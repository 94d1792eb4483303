' Stands in for DevExpress.XtraLayout: LayoutControl (a container that places its controls by
' layout items), its Root group and the items. Here the container is a Panel; the items keep the
' places and sizes the designer gives them.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevExpress.XtraLayout

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextVisible As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        ''' <summary>Size of the item's caption area; (0, 0) leaves no room for a caption.</summary>
        Public Property TextSize As Size
    End Class

    Public Class LayoutItemCollection
        Inherits Collection(Of BaseLayoutItem)

        Public Sub AddRange(layoutItems As BaseLayoutItem())
            For Each layoutItem In layoutItems
                Add(layoutItem)
            Next
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Private ReadOnly _items As New LayoutItemCollection()

        Public ReadOnly Property Items As LayoutItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property GroupBordersVisible As Boolean = True
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Public Property Root As LayoutControlGroup

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
