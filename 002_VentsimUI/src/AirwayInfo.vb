''' <summary>
''' Holds the data for one airway: end points, cross-section size and area, direction, profile, air
''' type and layer ids, airflow velocity and quantity, plus free-text name and info.
''' </summary>
Public Class AirwayInfo
    Public Property Id As Integer
    Public Property P0 As ExportPoint3D
    Public Property P1 As ExportPoint3D
    Public Property Width As Double
    Public Property Height As Double
    Public Property Area As Double
    Public Property VerticalDirection As Double
    Public Property HorizontalBearing As Double
    Public Property ProfileId As Integer
    Public Property AirTypeId As Integer
    Public Property PrimaryLayerId As Integer
    Public Property SecondaryLayerId As Integer
    Public Property AirflowVelocity As Double
    Public Property AirflowQuantity As Double

    Public Property Name As String
    Public Property Info As String

End Class
