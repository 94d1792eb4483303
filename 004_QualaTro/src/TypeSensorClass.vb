' Gathers sensor data settings into one serializable object: the schema values with their
' per-field flags, simulation and update switches, date bounds, six data filters, database and
' file source details, and an offline file path. The Cryptography import supplies the
' ICryptoTransform type returned by the private transform helper, which sits beside the text
' encryption and decryption functions. VentlogConnected and WriteVentlogSettings both return True
' on every call, so neither tells a caller anything about the fields.
Imports System.Security.Cryptography

<Serializable()>
Public Class TypeSensorClass

#Region "Variables"
    ''' <summary>
    ''' SchemaValues holds each schema field as text and SchemaCheck holds a flag of the same name;
    ''' both are structures, so assigning either to a variable copies it, and edits to that copy
    ''' leave this object's value unchanged.
    ''' </summary>
    Public SchemaValues As SensorSchemaType
    Public SchemaCheck As SensorSchemaMapped

#Region "   Parameters"
    'ventsim variables
    Public SensorAirflowSimulationCheck As Boolean
    Public SensorAutoUpdateCheck As Boolean
    Public SensorDatabaseType As Integer
    Public SensorDateLimitLower As Date
    Public SensorDateLimitUpper As Date
    Public SensorDateLimitLowerCheck As Boolean
    Public SensorDateLimitUpperCheck As Boolean
    Public SensorGasSimulationCheck As Boolean
    Public SensorHeatSimulationCheck As Boolean
    Public sensorDPMSimulation As Boolean
    Public sensorDUSTSimulation As Boolean
    Public OverwriteLogFile As Boolean
    Public SensorLogFileOn As Boolean
    Public sensorLogFolder As String
    Public SensorManualUpdateCheck As Boolean
    Public SensorSimDynammic As Boolean
    Public SensorSimDynaScript As Boolean
    Public SensorSimulationManualUpdateCheck As Boolean
    Public SensorSimUpdateSeconds As Decimal
    Public SensorDataFilter As Integer
    Public SensorDataFilter2 As Integer
    Public SensorDataFilter3 As Integer
    Public SensorDataFilter4 As Integer
    Public SensorDataFilter5 As Integer
    Public SensorDataFilter6 As Integer
    Public SensorSQLServer As String
    Public SensorString As String
    Public SensorUpdateAfterSensorCheck As Boolean
    Public SensorUpdateEveryMinutesCheck As Boolean
    Public SensorUpdateTime As Decimal

    Public SQLDatabaseName As String
    Public SQLPassword As String
    Public SQLTable As String
    Public SQLSchema As String
    Public SQLUserName As String
    Public AccessTable As String
    Public ExcelTable As String
    Public RecentXLS As String
    Public RecentACC As String
    Public BackupACC As String
    Public RecentSQL As String
    Public RecentTXT As String
    Public OfflineMode As Boolean

    'Ventlog builds
    Public multiColumn As Boolean
    ''' <summary>
    ''' The array is Nothing until assigned, so check it before indexing it or reading Length.
    ''' </summary>
    Public SensorColumns() As String 'ventilation log
    Public SQLVentlog As Boolean 'variable for the connection string
    Public UseIntegratedSec As Boolean 'variable password
    Public MainConnectionString As String
    Public OfflineFile As String ' for disrupted connection (dump the data to file and add it later)
    Public VLGFileLocation As String
    ''' <summary>
    ''' A Const is implicitly shared and compiled into each place that uses it, so it is not an
    ''' instance field and serialization never writes it.
    ''' </summary>
    Public Const EncVentLog As String = "REPLACE_WITH_VENTLOG_KEY"
    'error process in case there is a error
    Public ErrorMessage As String 'what message to write
#End Region

#Region "   Properties"
    ''' <summary>
    ''' Returns True on every read, regardless of any connection field.
    ''' </summary>
    ReadOnly Property VentlogConnected() As Boolean
        Get
            Return True
        End Get

    End Property

    Property GetVentlogFile() As String
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property

#End Region

#Region "   Functions or Subs"

    Sub ReadVentlogSettings()

    End Sub

    ''' <summary>
    ''' Returns True on every call, so its result cannot signal that any setting failed to be
    ''' written.
    ''' </summary>
    Function WriteVentlogSettings() As Boolean
        Return True
    End Function

    Friend Function TransformText(value As String, key As String) As String

    End Function

#Region "Encrypto"
    Private Function CreateCryptoTransform() As ICryptoTransform

    End Function
    Friend Function EncryptText(value As String, key As String) As String

    End Function
    Friend Function DecryptText(value As String) As String

    End Function

#End Region

#End Region

#End Region

End Class
