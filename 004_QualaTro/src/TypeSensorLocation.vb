''' <summary>
''' Class is used to represent a sensor location and array of sensor values stored there.
''' </summary>
''' <remarks></remarks>
<Serializable>
Public Structure TypeSensorLocation

    Public AirwayIndex As Integer
    Public AirwayUnique As Integer
    Public VentsimUniqueFromVentlog As Integer
    ''' <summary>
    ''' Does this sensor connect to Ventsim in some way
    ''' </summary>
    Public Mapped As Boolean
    Public IDNumber As Integer
    Public LocationName As String

    ''' <summary>
    ''' Description of location
    ''' </summary>
    Public LocationDescription As String

    Private _xCoord As Double
    Public Property X As Double
        Get
            Return _xCoord
        End Get
        Set(value As Double)
            ' A NaN X breaks into an attached debugger through Stop and is then still stored. Y and Z are
            ' plain fields with no such check.
            If Double.IsNaN(value) AndAlso System.Diagnostics.Debugger.IsAttached Then
                Stop
            End If
            _xCoord = value
        End Set
    End Property
#Region "Locations"
    Public Y, Z As Double
    Public Vertical As Integer
    Public Horizontal As Integer
#End Region
    Public Area As Single
    Public Units As String
    Public DoSync As Boolean
End Structure
