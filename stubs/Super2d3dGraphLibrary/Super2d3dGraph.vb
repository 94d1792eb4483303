' Stand-in for the Super2d3dGraphLibrary assembly: its graph control, which this program declares
' on a form. It is a plain control that draws no graph.
Namespace Super2d3dGraphLibrary

    Public Class Super2d3dGraph
        Inherits System.Windows.Forms.Control
    End Class

End Namespace
