''' <summary>
''' A place an escape path can lead to, such as a refuge or the surface.
''' </summary>
Public Class EscapeDestination
    Public Name As String
End Class

''' <summary>
''' One escape path to a destination: its length and walking times, the links it passes in order,
''' and the worst conditions met on the way.
''' </summary>
Public Class EmergencyPathInfo
    Public Destination As EscapeDestination
    Public PathNum As Integer
    Public distance As Single
    Public Time As Single
    Public TimeUp As Single
    Public TimeFlat As Single
    Public COMax As Single
    Public OverTWAMinutes As Single
    Public OverSTELMinutes As Single
    Public minVisibility As Single
    Public MinutesOverTWA8Hour As Single
    Public LinksOrdered As New List(Of Integer)
End Class

''' <summary>
''' The panel of dlgEscapeRoutes that details the selected path.
''' </summary>
Public Class EscapePathDetailControl
    Inherits UserControl
End Class

''' <summary>
''' The panels of dlgEscapeRoutes that chart the paths.
''' </summary>
Public Class EscapePathChartControl
    Inherits UserControl
End Class
