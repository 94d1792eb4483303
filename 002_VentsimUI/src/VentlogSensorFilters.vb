''' <summary>
''' Holds up to six sensor-type codes used as a filter, one private field behind each of the six
''' read-write properties. Setters store the value unchanged, with no range check, so any Integer,
''' including negatives, is accepted. A value of 0 in a slot means that slot holds no filter.
''' NoFilterSet reads all six fields together to tell whether the filter is empty.
''' </summary>
Public Class VentlogSensorFilters

    Private _sensorType1 As Integer
    Private _sensorType2 As Integer
    Private _sensorType3 As Integer
    Private _sensorType4 As Integer
    Private _sensorType5 As Integer
    Private _sensorType6 As Integer

    Public Property SensorType1 As Integer
        Get
            Return _sensorType1
        End Get
        Set(value As Integer)
            _sensorType1 = value
        End Set
    End Property

    Public Property SensorType2 As Integer
        Get
            Return _sensorType2
        End Get
        Set(value As Integer)
            _sensorType2 = value
        End Set
    End Property

    Public Property SensorType3 As Integer
        Get
            Return _sensorType3
        End Get
        Set(value As Integer)
            _sensorType3 = value
        End Set
    End Property

    Public Property SensorType4 As Integer
        Get
            Return _sensorType4
        End Get
        Set(value As Integer)
            _sensorType4 = value
        End Set
    End Property

    Public Property SensorType5 As Integer
        Get
            Return _sensorType5
        End Get
        Set(value As Integer)
            _sensorType5 = value
        End Set
    End Property

    Public Property SensorType6 As Integer
        Get
            Return _sensorType6
        End Get
        Set(value As Integer)
            _sensorType6 = value
        End Set
    End Property

    ''' <summary>
    ''' True only when all six slots are 0. Setting any single slot to a non-zero value, for example
    ''' SensorType4 = 2, makes this False.
    ''' </summary>
    Public ReadOnly Property NoFilterSet As Boolean
        Get
            Return _sensorType1 = 0 AndAlso _sensorType2 = 0 AndAlso _sensorType3 = 0 AndAlso
                   _sensorType4 = 0 AndAlso _sensorType5 = 0 AndAlso _sensorType6 = 0
        End Get
    End Property

End Class
