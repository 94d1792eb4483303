' Module-level helpers that take part in upgrading logger files, copying, moving and deleting
' readings, and adding lookup entries such as activity types, site statuses, units and personnel.
' The module keeps a shared message buffer and a logger, which all members can reach. As the code
' stands, every Boolean function returns True and GetNextRecordId returns 0 without touching its
' arguments. Every Sub has an empty body. No call order between members is required.
Imports System.Runtime.InteropServices
Imports NLog

Module VlgUpgrades
    ''' <summary>
    ''' VB array bounds are inclusive, so this array holds 1001 slots, indexed 0 to 1000, and each
    ''' slot starts as Nothing.
    ''' </summary>
    Public UpgradeMessages(1000) As String
    ''' <summary>
    ''' Because this is declared in a module, NLog names the logger after the module's own type.
    ''' </summary>
    Friend Log As Logger = LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' Returns True on every call, so a caller that tests the result always takes its success
    ''' branch.
    ''' </summary>
    Public Function UpgradeVlgFile() As Boolean

        Return True
    End Function

    Public Function UpgradeVlgTables() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Private and always returns True, so any schema check built on it passes.
    ''' </summary>
    Private Function CheckVlgSchema() As Boolean

        Return True
    End Function


    ''' <summary>
    ''' The optional string arguments default to a single space rather than an empty string. The
    ''' function returns True whatever values are passed.
    ''' </summary>
    Private Function AddReading(vlRecordId As String, locName As String, loggerId As Integer, groupId As Integer,
                                recType As Integer, readingDateVal As Date, readingValV As Single,
                                recordUserName As Integer, Optional dateRead As Single = 0.0, Optional TimeRead As Single = 0.0,
                                Optional stringRead As Single = 0.0, Optional rdng_units As String = " ", Optional rdng_cmnts As String = " ",
                                Optional reason_Val As String = " ",
                                Optional activity_Type As String = " ", Optional site_status As String = " ", Optional resp_protection As String = " ",
                                Optional height_Sensor As Single = 0.0, Optional screen_Height As Single = 0.0, Optional aux_ID_Val As Single = 0.0) As Boolean


        Return True
    End Function


    ''' <summary>
    ''' Returns 0 on every call, so repeated calls all give the same id.
    ''' </summary>
    Private Function GetNextRecordId() As Integer

        Return 0
    End Function


    ''' <summary>
    ''' Returns True on every call, whatever logger, group and path are passed.
    ''' </summary>
    Public Function CopyLoggerData(loggerId As String, groupId As String, fullPathVal As String) As Boolean
        Return True
    End Function


    Public Sub DeleteLoggerReadings(loggerId As String, groupId As String)
    End Sub

    Public Sub RenameStation(locName As String, stationId As String)
    End Sub

    Public Sub MoveLoggerReadings(loggerId As String, groupId As String)
    End Sub

    Public Sub UpdateLoggerGroup(loggerId As String, groupId As String)
    End Sub

    Public Sub AddActivityType(locationName As String, description As String)
    End Sub

    Public Sub AddReasonForReading(locationName As String, description As String)
    End Sub


    Public Sub AddSiteStatus(locationName As String, description As String)
    End Sub


    Public Sub AddRespiratoryProtection(locationName As String, description As String)
    End Sub


    Public Sub AddRecordUnits(locationName As String, description As String)
    End Sub

    Public Sub AddSensorType(locationName As String, description As String)
    End Sub

    Public Sub AddPersonnel(locationName As String, description As String)
    End Sub

    Public Sub AddLocationType(locationName As String, description As String, locType As Integer)
    End Sub

    Public Sub AddLevel(locationName As String, description As String)
    End Sub

    Public Sub AddGroup(locationName As String, description As String)
    End Sub

    Public Sub AddDrive(locationName As String, description As String)
    End Sub

    Public Sub AddStope(locationName As String, description As String)
    End Sub

    ''' <summary>
    ''' The image is passed ByRef, but the body is empty, so the caller's variable is left as it
    ''' was.
    ''' </summary>
    Public Sub BytesToImage(ByRef theImage As Image, theBytes As Byte())
    End Sub

    ''' <summary>
    ''' Both arguments are ByRef, and the empty body leaves both the image and the byte array
    ''' unchanged.
    ''' </summary>
    Public Sub ImageToBytes(ByRef returnImg As Image, ByRef theBytes As Byte())
    End Sub
End Module
