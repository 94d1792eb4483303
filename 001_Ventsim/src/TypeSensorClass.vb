''' <summary>
''' Serializable settings for sensor data: schema mapping, the simulations run from sensor input
''' (airflow, gas, heat, DPM, dust), update timing, date limits, logging, and connection details for
''' SQL Server, Access, Excel and text sources. Each date limit has a matching Check flag beside it.
''' The GetVentlogFile getter returns Nothing, and its setter stores nothing.
''' </summary>
<Serializable()>
Public Class TypeSensorClass

    Public SchemaValues As SensorSchemaType

    Public SchemaCheck As SensorSchemaMapped


    Public SensorAirflowSimulationCheck As Boolean

    Public SensorAutoUpdateCheck As Boolean

    Public SensorDatabaseType As Integer

    ''' <summary>
    ''' The Date fields alone don't record whether a limit is set; the two Check flags below are
    ''' kept separately.
    ''' </summary>
    Public SensorDateLimitLower As Date   'Data Limits
    Public SensorDateLimitUpper As Date
    Public SensorDateLimitLowerCheck As Boolean
    Public SensorDateLimitUpperCheck As Boolean

    Public SensorGasSimulationCheck As Boolean

    Public SensorHeatSimulationCheck As Boolean

    Public sensorDPMSimulation As Boolean
    Public sensorDUSTSimulation As Boolean

    Public OverwriteLogFile As Boolean

    Public SensorLogFileOn As Boolean   'Logging
    Public sensorLogFolder As String


    Public SensorManualUpdateCheck As Boolean
    Public SensorSimDynammic As Boolean
    Public SensorSimDynaScript As Boolean
    Public SensorSimulationManualUpdateCheck As Boolean
    ''' <summary>
    ''' Decimal keeps the entered count of seconds exact, unlike the Single fields used elsewhere.
    ''' </summary>
    Public SensorSimUpdateSeconds As Decimal

    Public SensorDataFilter As Integer
    Public SensorSQLServer As String
    Public SensorString As String

    Public SensorUpdateAfterSensorCheck As Boolean
    Public SensorUpdateEveryMinutesCheck As Boolean
    Public SensorUpdateTime As Decimal

    Public SQLDatabaseName As String   'SQL Server data
    Public SQLPassword As String
    Public SQLTable As String
    Public SQLSchema As String
    Public SQLUserName As String

    Public AccessTable As String   'MS Access
    Public ExcelTable As String  ' Excel
    Public RecentXLS As String
    Public RecentACC As String
    Public BackupACC As String


    Public RecentSQL As String     'SQL Server data connection strings
    Public RecentTXT As String


    Public OfflineMode As Boolean
    Public multiColumn As Boolean

    ''' <summary>
    ''' The array stays Nothing until assigned, so code reading it on a new instance must test for
    ''' Nothing first.
    ''' </summary>
    Public SensorColumns() As String

    Public SQLVentlog As Boolean
    Public UseIntegratedSec As Boolean
    Public MainConnectionString As String
    Public OfflineFile As String
    Public VLGFileLocation As String


    ''' <summary>
    ''' The value returned does not depend on VLGFileLocation or any other field.
    ''' </summary>
    Public Property GetVentlogFile As String
        Get
            Return Nothing
        End Get

        Set(value As String)
        End Set
    End Property

    Public Sub ReadVentlogSettings()
    End Sub

    Public Sub WriteVentlogSettings()
    End Sub


End Class
