Imports System.IO
Imports System.Data.OleDb


Imports QualaTro
Imports QualaTro.ClsQualaTro
Imports VentsimConnect
Imports System.Collections.Concurrent
Imports VentsimData


Imports System.ComponentModel
Imports System.Data.SqlClient
Imports VentsimObjects
Imports NLog

Public Class ClsVentLoggerData

    ''' <summary>
    ''' One shared logger named after this class is used by every instance.
    ''' </summary>
    Private Shared Log As Logger = LogManager.GetCurrentClassLogger()

    Public VlLocationId As Integer

    Public VlDataLocation As String
    Public VlConnectionString As String

    Public VlDateFrom As Date
    Public VlDateTo As Date

    ''' <summary>
    ''' Starts as a new filter with all slots at 0, so NoFilterSet is True until a sensor type is
    ''' assigned.
    ''' </summary>
    Public VlSensorType As New VentlogSensorFilters

    Public VlSensorGroup As Integer

    '******** VL internal file database fields 
    Private _dataAccessConnection As OleDbConnection

    Public MyDataSet As DataSet
    Friend SqlVlgFileDialog As String
    Friend SqlGetVlgFileDialog As Boolean

    Public DataSetTable As DataTable

    Public ValidStations As Integer
    Public LogCount As Integer
    Public RecordCount As Integer
    Public MapCount As Integer

    Private Function GetSensorFilters() As VentlogSensorFilters
        Return Nothing
    End Function

    ''' <summary>
    ''' When the dates are omitted, the range runs from 1/1/1900 to 1/1/3000, which covers any
    ''' reading date. An omitted sensor filter arrives as Nothing rather than an empty
    ''' VentlogSensorFilters, so the two cases differ to the callee.
    ''' </summary>
    Public Function GetVlDataSet(vlLocationVal As String, Optional dateFromVal As Date = #1/1/1900#, Optional dateToVal As Date = #1/1/3000#, Optional sensorTypeVal As VentlogSensorFilters = Nothing, Optional sensorLocation As Integer = 0) As DataSet
        Return Nothing
    End Function

    Private Function GetVlgMapToPolygons(Optional sensorLocation As Integer = 0) As String
        Return Nothing
    End Function

    Private Function BuildSqlFilter(filterVal As String) As String
        Return Nothing
    End Function

    ''' <summary>
    ''' vlLocationId is ByRef, so the caller's variable can be changed by this call.
    ''' </summary>
    Public Overloads Function BuildVLSQL_Locations(Optional ByRef vlLocationId As Integer = 0) As String
        Return Nothing
    End Function

    Friend Function CheckDateRange() As Boolean
        Return True
    End Function

    Friend Function VLG_CheckDateRange(dateFilter As String) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' The members take the values Sql = 0 through MySql = 5 in declaration order. Inserting or
    ''' reordering members changes the number behind every later provider for any code that casts or
    ''' stores them as integers.
    ''' </summary>
    Public Enum Provider
        Sql
        Access2010
        Access2007
        Access2003
        Oracle
        MySql
    End Enum

    Public Function MyBuildConString(providerVal As Provider, dataSource As String, Optional initialCatalog As String = "",
                                     Optional usernameVal As String = "", Optional passwordVal As String = "") As String
        Return Nothing
    End Function


    Public Function MyReturnProviderString(providerVal As Provider) As String
        Return Nothing
    End Function

    Public Function GetLoggerUnitType() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' existingStationId is ByRef, so the caller can receive a station id back through it. Every
    ''' other argument after airway, stationName and description is optional, with 0, False or an
    ''' empty string when omitted.
    ''' </summary>
    Public Function SetLoggers(airway As Integer, stationName As String, description As String, Optional locationVal As String = "", Optional groupVal As Integer = 0, Optional levelVal As Integer = 0, Optional ByRef existingStationId As Integer = 0,
                               Optional moveRecords As Boolean = False, Optional oldX As Double = 0, Optional oldY As Double = 0, Optional oldZ As Double = 0, Optional oldUniqueId As Integer = 0,
                               Optional driveVal As String = "", Optional gridVal As String = "", Optional stopeVal As String = "",
                               Optional height1 As Single = 0, Optional height2 As Single = 0, Optional height3 As Single = 0, Optional heightAverage As Single = 0,
                               Optional width1 As Single = 0, Optional width2 As Single = 0, Optional width3 As Single = 0, Optional width As Single = 0,
                               Optional areaSubtractions As Single = 0, Optional totalArea As Single = 0, Optional tempVal As Boolean = False, Optional recordedByVal As Integer = 0, Optional renaming As Boolean = False) As String
        Return Nothing
    End Function


    'Retrieve mapped Vents sim locations - returns a list of mapped locations from the V database with references to matching station numbers in Vlg
    '********************************************************************************************************************************************
    Public Function GetMappedLocations(Optional ByRef vlLocationId As Integer = 0) As List(Of TypeSensorLocation)
        Return New List(Of TypeSensorLocation)
    End Function


    ''' <summary>
    ''' Maps the locations to an airway - if the location has been updated already - maps the two together
    ''' </summary>
    ''' <param name="sensorLocation"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MapLocationsToAirways(sensorLocation As List(Of TypeSensorLocation)) As List(Of TypeSensorLocation)
        Return Nothing
    End Function


    'This is the main routine to build a mapping between the old sensor readings in the V file and the new ventlog file
    'passes the old current reading found in the donor file to the recipient - major changes are required to upgrade the old method to update VlgDataFileVersion 3.0 or later
    '********************************************************************************************************************************************************************************************
    Public Function MapLoggersToAirways(ByRef oldSensorData As List(Of TypeVentsimSensor), mappedLocations As List(Of TypeSensorLocation)) As List(Of TypeVentsimSensor)
        Return New List(Of TypeVentsimSensor)
    End Function


    ''' <summary>
    ''' Set a given Ventsim sensor to the ventlog value
    ''' </summary>
    ''' <param name="mappedAirway"></param>
    ''' <param name="recordValue"></param>
    ''' <param name="recordType"></param>
    ''' <param name="unitText"></param>
    ''' <remarks></remarks>
    Public Sub SetVentlogValueOnAirway(ByVal mappedAirway As Airway, ByVal recordValue As Single, recordType As Integer, ByVal unitText As String)
    End Sub


    ''' <summary>
    ''' Retrieves the current sensors in the file - this is used to get a handle on all the current sensors in a VL file and provides the basis for the ventipage upgrade process
    ''' </summary>
    ''' <returns>list of all sensors in a source Ventsim file</returns>
    ''' <remarks></remarks>
    Public Function GetCurrentSensors() As List(Of TypeVentsimSensor)
        Return Nothing
    End Function

    Public Function GetCurrentSensors(sensorData As DataTable, sensorItems As TypeSensorClass) As List(Of TypeVentsimSensor)
        Return Nothing
    End Function

    Public Function GetLogLocations() As Boolean
        Return True
    End Function

    Public Function GetLoggers(Optional vlStationId As Integer = 0, Optional skipRecheckForStations As Boolean = False) As Boolean
        Return True
    End Function

    Public Function VlgFileNeedsUpdating(filePath As String, dbVersionRequired As Single) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' connString is ByRef, so the caller's connection string can be replaced by this call.
    ''' </summary>
    Public Function UpdateLoggerDatabaseVersion(ByRef connString As String, versionUpdatedTo As Single, Optional testActivityType As Boolean = True) As Boolean
        Return True
    End Function

    Public Function DoesFieldExist(tblName As String, fldName As String, cnnStr As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Shared, so it runs without an instance and works only from its arguments.
    ''' </summary>
    Public Shared Function CheckForRecordType(recordType As Integer, cnnstr As String) As Integer
        Return 0
    End Function

    Public Function SetLoggerUnitType() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Selects the relevant sensor type for the readings - based on sensor select
    ''' </summary>
    ''' <param name="currentSchema"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetLogSchema(currentSchema As TypeSensorClass) As TypeSensorClass
        'Set up the DAO.DB object set for the current VLG

        Dim currentSensors As Loggers
        Dim gasSensor As TypeSensor

        ' Returns Nothing when there is no current gas logger or its SensorType is below 1, so
        ' callers must check for Nothing before using the result.
        If ClsVlg.CurrentGasLogger Is Nothing OrElse ClsVlg.CurrentGasLogger.SensorType < 1 Then Return Nothing
        currentSensors = ClsVlg.CurrentSensors

        gasSensor = New TypeSensor

        Return ClsVlg.CurrentSensors
    End Function

    Public Sub GetVentLogDataForAirway(index As Integer)
    End Sub

End Class
