Imports CyreVan
''' <summary>
''' The list is Private and starts as Nothing, since nothing here creates it.
''' </summary>
Public Class pointData

    Private sharedTriangle As List(Of Integer) 'gives all triangleindex this point belongs to 

End Class
