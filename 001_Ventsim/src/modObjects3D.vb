''' <summary>
''' Defines serializable sensor schema records, a sensor location record, and a device module whose
''' methods report success or return at once. SensorSchemaMapped holds a Boolean for each
''' SensorSchemaType field except EquipType, and SensorSchemaType holds a String for each.
''' TypeSensorLocation joins airway indexes, an ID, coordinates and sizing. DeviceReset and
''' DeviceInitialise return True without touching any device, so callers that branch on them always
''' take the success path.
''' </summary>
<Serializable()>
Public Structure SensorSchemaMapped
    Public SensorNumber As Boolean
    Public SensorID As Boolean
    Public SensorSub As Boolean
    Public SensorType As Boolean
    Public RawData As Boolean
    Public TrueData As Boolean
    Public Units As Boolean
    Public X As Boolean
    Public Y As Boolean
    Public Z As Boolean
    Public VSLocation As Boolean
    Public TimeStamp As Boolean
    Public Simulate As Boolean
    Public MetricImperial As Boolean
    Public UnitText As Boolean
    Public Comments As Boolean
    Public Description As Boolean

    ''' <summary>
    ''' Returns True whatever the flags hold, so a mapping with every flag False still passes.
    ''' </summary>
    Public Function IsValid() As Boolean
        Return True
    End Function
End Structure

<Serializable()>
Public Structure SensorSchemaType
    Public SensorNumber As String
    Public SensorID As String
    Public SensorSub As String
    Public SensorType As String
    Public RawData As String
    Public TrueData As String
    Public Units As String
    Public Simulate As String
    Public X As String
    Public Y As String
    Public Z As String
    Public VSLocation As String
    Public TimeStamp As String
    Public EquipType As String
    Public Description As String
    Public Comments As String
    Public MetricImperial As String
    Public UnitText As String

    ''' <summary>
    ''' Returns Nothing, so callers that loop over or index the result need a null check first.
    ''' </summary>
    Public Function Collection() As String()
        Return Nothing
    End Function

    Public Sub Validate()

    End Sub

    ''' <summary>
    ''' UseDefaults is not read, so every String field is still Nothing after this constructor, the
    ''' same as with the default one.
    ''' </summary>
    Public Sub New(UseDefaults As Boolean)

    End Sub

End Structure

<Serializable()>
Public Structure TypeSensorLocation
    Public AirwayIndex As Integer
    Public AirwayUnique As Integer
    Public VentsimUniqueFromVentlog As Integer
    Public Mapped As Boolean
    Public IDNumber As Integer
    Public LocationName As String
    Public LocationDescription As String
    Private LocalEntityName As Double
    ''' <summary>
    ''' X keeps no value: the getter returns 0 and the setter discards its input. Setting X to 12.5
    ''' and then reading it gives 0, unlike the Y and Z fields.
    ''' </summary>
    Public Property X As Double
        Get
            Return 0
        End Get
        Set(value As Double)
        End Set
    End Property
    Public Y As Double
    Public Z As Double
    Public Vertical As Integer
    Public Horizontal As Integer
    Public Area As Single
    Public Units As String
    Public DoSync As Boolean

End Structure

Public Module Objects3D

    Public Function DeviceReset() As Boolean
        Return True
    End Function

    Public Sub DeviceDispose()
        ' Nothing to do here
    End Sub

    Public Sub InitDeviceSettings()

    End Sub

    ''' <summary>
    ''' windowHandle is not read, so the result is True for any handle, including IntPtr.Zero.
    ''' </summary>
    Public Function DeviceInitialise(windowHandle As IntPtr) As Boolean
        Return True
    End Function

    Public Sub InitiateCustomTextures()

    End Sub

    ''' <summary>
    ''' The index overload also has an empty body, so neither form loads or changes a texture.
    ''' </summary>
    Public Sub InitiateCustomTextures(i As Integer)

    End Sub

    Public Sub ReloadTexturesAfterReset()

    End Sub

End Module
