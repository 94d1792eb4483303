Imports QualaTro

''' <summary>
''' The VentLog logger state that ClsVentLoggerData.SetLogSchema reads: the gas logger in use and
''' the sensor settings of the current loggers. Both stay Nothing until a logger is chosen.
''' </summary>
Public Module ClsVlg
    Public CurrentGasLogger As TypeSensor
    Public CurrentSensors As Loggers
End Module

''' <summary>
''' A sensor of a logger. A SensorType below 1 is a sensor whose type is not set.
''' </summary>
Public Class TypeSensor
    Public SensorType As Integer
End Class

''' <summary>
''' The sensor settings of the current loggers.
''' </summary>
Public Class Loggers
    Inherits TypeSensorClass
End Class
