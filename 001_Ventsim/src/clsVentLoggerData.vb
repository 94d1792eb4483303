' Public fields hold connection settings, a date range, sensor filters, a DataSet and table, and
' counters for a logger database. The functions take location, date, sensor, station and airway
' arguments. Each one returns a fixed value, either Nothing, True or 0, and the one Sub has an
' empty body. So the public fields are the only shared state, and no order of calls matters.
Imports System.Data.OleDb
Imports VentsimObjects

Public Class clsVentLoggerData

    ''' <summary>
    ''' Members take implicit values 0 to 5 in declaration order, so SQL is 0 and Access2007 is 2.
    ''' MyBuildConString and MyReturnProviderString accept one of them.
    ''' </summary>
    Enum Provider
        SQL
        Access2010
        Access2007
        Access2003
        Oracle
        MySQL
    End Enum

    ''' <summary>
    ''' These settings fields are plain variables with no validation. This VLLocationID is separate
    ''' from the ByRef parameters of the same name in BuildVLSQL_Locations and GetMappedLocations,
    ''' which shadow it inside those methods.
    ''' </summary>
    Public VLLocationID As Integer
    Public VLDataLocation As String
    Public VLConnectionString As String
    Public VLDateFrom As DateTime
    Public VLDateTo As DateTime
    Public VLSensorType As Integer
    Public VLSensorGroup As Integer

    Dim cn As OleDbConnection
    Public MyDataSet As DataSet
    Friend MapSQL As String
    Friend AreMapsSet As Boolean
    Public DataSetTable As DataTable
    Public LogCount As Integer
    Public RecordCount As Integer
    Public MapCount As Integer


    ''' <summary>
    ''' When the caller gives no dates, the defaults of 1 Jan 1900 and 1 Jan 3000 span any logged
    ''' date. The sensor arguments default to 0. The result is Nothing whatever is passed.
    ''' </summary>
    Public Function GetVLDataSet(VLLocationVal As String, _
                                 Optional DateFromVal As Date = #1/1/1900#, _
                                 Optional DateToVal As Date = #1/1/3000#, _
                                 Optional SensorTypeVal As Integer = 0, _
                                 Optional SensorLocation As Integer = 0) As DataSet
        Return Nothing
    End Function


    Private Function BuildSensorSQL(Optional SensorLocation As Integer = 0) As String
        Return Nothing
    End Function


    ''' <summary>
    ''' VLLocationID is ByRef, so the method could change a caller's variable. As shown, it returns
    ''' Nothing and leaves the argument as passed.
    ''' </summary>
    Public Function BuildVLSQL_Locations(Optional ByRef VLLocationID As Integer = 0) As String
        Return Nothing
    End Function


    Friend Function IsDataLocationValid() As Boolean


        Return True

    End Function


    Friend Function TestConnection(ConnectionString As String) As Boolean

        Return True
    End Function


    ''' <summary>
    ''' InitialCatalog, UsernameVal and PasswordVal default to empty strings. The result is Nothing
    ''' for every provider.
    ''' </summary>
    Public Function MyBuildConString(ProviderVal As Provider, _
                                     DataSource As String, _
                                     Optional InitialCatalog As String = "", _
                                     Optional UsernameVal As String = "", _
                                     Optional PasswordVal As String = "") As String
        Return Nothing
    End Function


    Public Function MyReturnProviderString(ProviderVal As Provider) As String

        Return Nothing

    End Function


    Public Function GetLoggerUnitType() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Only airway, StationName and Description are required, and ExistingStationID is the one
    ''' ByRef parameter. Every other parameter defaults to an empty string, 0 or False. The returned
    ''' string is Nothing.
    ''' </summary>
    Public Function SetLoggers(airway As Integer, _
                                StationName As String, _
                                Description As String, _
                                Optional LocationVal As String = "", _
                                Optional GroupVal As Integer = 0, _
                                Optional LevelVal As Integer = 0, _
                                Optional ByRef ExistingStationID As Integer = 0, _
                                Optional MoveRecords As Boolean = False, _
                                Optional OldX As Double = 0, _
                                Optional OldY As Double = 0, _
                                Optional OldZ As Double = 0, _
                                Optional OldUniqueID As Integer = 0, _
                                Optional DriveVal As String = "", _
                                Optional GridVal As String = "", _
                                Optional StopeVal As String = "", _
                                Optional Height1 As Single = 0, _
                                Optional Height2 As Single = 0, _
                                Optional Height3 As Single = 0, _
                                Optional HeightAverage As Single = 0, _
                                Optional Width1 As Single = 0, _
                                Optional Width2 As Single = 0, _
                                Optional Width3 As Single = 0, _
                                Optional Width As Single = 0, _
                                Optional AreaSubtractions As Single = 0, _
                                Optional TotalArea As Single = 0, _
                                Optional tempVal As Boolean = False, _
                                Optional RecordedByVal As Integer = 0) As String

        Return Nothing

    End Function


    Public Function GetMappedLocations(Optional ByRef VLLocationID As Integer = 0) As List(Of TypeSensorLocation)
        Return Nothing

    End Function

    Public Function MapLocationsToAirways(SensorLocation As List(Of TypeSensorLocation)) As List(Of TypeSensorLocation)
        Return Nothing

    End Function

    Public Function MapLoggersToAirways(ByRef OldSensorData As List(Of TypeVentsimSensor), _
                                        mappedLocations As List(Of TypeSensorLocation)) As List(Of TypeVentsimSensor)
        Return Nothing

    End Function

    ''' <summary>
    ''' No statement assigns sensorList, so the result is Nothing. This matches the two-argument
    ''' overload below, which also returns Nothing.
    ''' </summary>
    Public Function GetCurrentSensors() As List(Of TypeVentsimSensor)
        Dim sensorItems As TypeSensorClass
        Dim SensorData As DataTable
        Dim sensorList As List(Of TypeVentsimSensor)

        Return sensorList

    End Function


    Public Function GetCurrentSensors(SensorData As DataTable, sensorItems As TypeSensorClass) As List(Of TypeVentsimSensor)
        Return Nothing

    End Function

    Public Function GetLogLocations() As Boolean

        Return True

    End Function

    Public Function GetLoggers(Optional VLStationID As Integer = 0) As Boolean
        Return True

    End Function


    ''' <summary>
    ''' connString is ByRef, so the caller's string could be replaced. TestActivityType defaults to
    ''' True, and the result is True for any input.
    ''' </summary>
    Public Function UpdateLoggerDatabaseVersion(ByRef connString As String, Optional TestActivityType As Boolean = True) As Boolean
        Return True
    End Function

    Public Function DoesFieldExist(tblName As String, fldName As String, cnnStr As String) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Because it is Shared, it can be called as clsVentLoggerData.CheckForRecordType without an
    ''' instance. It returns 0 for any RecordType and connection string.
    ''' </summary>
    Public Shared Function CheckForRecordType(RecordType As Integer, cnnstr As String) As Integer


        Return 0
    End Function


    Public Function SetLoggerUnitType() As Boolean
        Return True
    End Function


    Public Function SetLogSchema(currentSchema As TypeSensorClass) As TypeSensorClass

        Return Nothing

    End Function


    ''' <summary>
    ''' The body is empty, so calling it with any Index has no effect on the fields above.
    ''' </summary>
    Public Sub GetVentLogDataForAirway(Index As Integer)


    End Sub

End Class
