''' <summary>
''' Groups five public text fields into one object with no logic attached.
''' </summary>
Public Class AirwayText
    Public textDataVal As String
    Public textAirwayVal As String
    Public textLoggers As String
    Public textSensors As String
    Public textFavourite As String

End Class
