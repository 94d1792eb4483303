' Stands in for DevExpress.XtraEditors.SplitContainerControl: two panels with a movable splitter,
' here a Windows Forms SplitContainer. Horizontal (the default) puts the panels side by side;
' SplitterPosition is the splitter's distance from the first edge.
Namespace DevExpress.XtraEditors

    Public Class SplitContainerControl
        Inherits SplitContainer

        Public Sub New()
            Orientation = Orientation.Vertical
        End Sub

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                Dim limit = If(Orientation = Orientation.Vertical, Width, Height) - Panel2MinSize - SplitterWidth
                If value >= Panel1MinSize AndAlso value <= limit Then SplitterDistance = value
            End Set
        End Property
    End Class

End Namespace
