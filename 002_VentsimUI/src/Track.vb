Imports CyreVan
''' <summary>
''' Both fields are Private, so only code inside Track can read or set them.
''' </summary>
Public Class Track
    Private triangleIndex As List(Of Integer) 'triangle group this point is found in
    Private min As Single ' angle value in a triangle group 
End Class
