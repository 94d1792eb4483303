''' <summary>
''' Holds four integer lists of node and link numbers, each split into outgoing and incoming.
''' </summary>
Public Class NodeLinkMap
    Public nodesOut As List(Of Integer)
    Public nodesIn As List(Of Integer)
    Public linksOut As List(Of Integer)
    Public linksIn As List(Of Integer)
    Sub Add(ByVal node As NodeLinkMap)

    End Sub
End Class
