''' <summary>
''' Plain data classes hold what gets exported from a 3D model: the upper and lower background
''' colours, air type, layer and level records, profile outlines made of 2D points, and icon objects
''' placed at 3D points. Colours are kept as packed ARGB integers rather than Color values, and icon
''' objects carry integer air type and layer ids.
''' </summary>
Public Class ExportBackgroundOptions
    ''' <summary>
    ''' Both colours default to opaque white, so a caller that sets neither gets the same colour for
    ''' both.
    ''' </summary>
    Public Property UpperColourArgb As Integer = Color.White.ToArgb
    Public Property LowerColourArgb As Integer = Color.White.ToArgb
End Class

Public Class AirTypeInfo
    Public Property Id As Integer
    Public Property Name As String
    Public Property ColourArgb As Integer
End Class

Public Class LayerInfo
    Public Property Id As Integer
    Public Property Name As String
    Public Property ColourArgb As Integer
End Class

Public Class LevelInfo
    Public Property Id As Integer
    Public Property Name As String
    Public Property MinElevation As Double
    Public Property MaxElevation As Double
End Class

Public Class ExportPoint3D
    Public Property X As Double
    Public Property Y As Double
    Public Property Z As Double
End Class

Public Class ExportProfile
    Public Property Id As Integer
    Public Property Name As String
    Public Property SmoothShading As Boolean = True
    ''' <summary>
    ''' Points starts as Nothing, so a caller must assign a list before adding points.
    ''' </summary>
    Public Property Points As List(Of ExportProfilePoint)
End Class

Public Class ExportProfilePoint
    ''' <summary>
    ''' Profile coordinates are Single, unlike the Double coordinates of ExportPoint3D.
    ''' </summary>
    Public Property X As Single
    Public Property Y As Single
End Class

Public Class ExportIconObject
    Public Property Id As Integer
    Public Property Location As ExportPoint3D
    Public Property Name As String
    Public Property Info As String
    Public Property AirTypeId As Integer
    Public Property PrimaryLayerId As Integer
    Public Property SecondaryLayerId As Integer
    Public Property IconType As String
    Public Property OffsetRadius As Double
    Public Property AirwayWidth As Double
    Public Property AirwayHeight As Double
    ''' <summary>
    ''' Location, AirwayP0 and AirwayP1 also start as Nothing until assigned.
    ''' </summary>
    Public Property AirwayP0 As ExportPoint3D
    Public Property AirwayP1 As ExportPoint3D
    Public Property ColourArgb As Integer
End Class
