''' <summary>
''' Pairs a distance with an index and a fuse end. Being a Structure, it is copied on assignment.
''' </summary>
Public Structure TypeFuseIndex
    Dim distance As Double
    Dim index As Integer
    Dim nodePosition As TypeFuseEnd
    Sub New(ByVal dist As Double, ByVal ind As Integer, ByVal enter As TypeFuseEnd)

    End Sub
End Structure


''' <summary>
''' The four lists have no initializer, so they are Nothing until assigned.
''' </summary>
Public Class NodeLinkMap
    Public nodesOut As List(Of Integer)
    Public nodesIn As List(Of Integer)
    Public linksOut As List(Of Integer)
    Public linksIn As List(Of Integer)
    Sub Add(ByVal node As NodeLinkMap)

    End Sub
End Class
