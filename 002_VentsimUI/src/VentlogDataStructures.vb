''' <summary>
''' Provides a better method to interact with the ventlog dataset
''' </summary>
''' <remarks></remarks>
Public Class VentlogDataStructures
    ''' <summary>
    '''     Represents a sensor data record
    ''' </summary>
    Public Structure TypeRecordVal
        ''' <summary>
        '''     Reading units for each reading as stored in the RecordUnits table.
        ''' </summary>
        Public RecordUnits As String
        ''' <summary>
        '''     Comments for each reading stored in the Comment field in the Reading table.
        ''' </summary>
        Public Comments As String
        ''' <summary>
        '''     Ventilation personnel that recorded the reading.
        ''' </summary>
        Public RecordedBy As Integer
        ''' <summary>
        '''     Ventilation logger station that recorded the reading.
        ''' </summary>
        Public Location As Integer
        ''' <summary>
        '''     Type of sensor that recorded the reading.
        ''' </summary>
        Public SensorType As Integer
        ''' <summary>
        '''     Date and time for each reading.
        ''' </summary>
        Public DateTimeVal As Date
        ''' <summary>
        '''     Recorded value for each reading.
        ''' </summary>
        Public RecordValue As Single
        ''' <summary>
        '''     Reading ID value for each reading as stored in Group_ID field of the Reading table.
        ''' </summary>
        Public GroupID As Integer
        ''' <summary>
        '''     Reason for reading recorded in Reason_ForReading field in the Reading table.
        ''' </summary>
        Public ReasonForReading As String
        ''' <summary>
        '''     Activity being performed at the time of the reading  as stored in the Activity field of the Reading table.
        ''' </summary>
        Public Activity As String
        ''' <summary>
        '''     The status of the reading site as defined in the Site_Status field of the Reading table
        ''' </summary>
        Public SiteStatus As String
        ''' <summary>
        '''     Use of respiratory protection as defined in the Respiratory_Protection field of the Reading table
        ''' </summary>
        Public RespiratoryProtection As String
        ''' <summary>
        '''     Flags the personnel present in the field of the Reading table at the time of sampling.
        ''' </summary>
        ''' <remarks>
        '''This attribute is a semi colon delimited list of personnel separated by a new line operator Chr(10)
        ''' </remarks>
        Public PersonnelPresent As String

        ''' <summary>
        ''' Parameters are positional and follow the field order above, so a swapped argument of the
        ''' same type (for example Comments and RecordUnits, both String) compiles without error and
        ''' fills the wrong field. A structure still allows New TypeRecordVal() with no arguments,
        ''' which leaves the strings as Nothing, the numbers as 0 and DateTimeVal as Date.MinValue.
        ''' </summary>
        Public Sub New(RU As String, C As String, RB As Integer, L As Integer, ST As Integer, DTV As Date, RV As Single, GID As Integer, ReasonVal As String, ActivityVal As String, SiteStatusVal As String, RespiratoryProtectionVal As String, PersonnelPresentVal As String)
            RecordUnits = RU
            Comments = C
            RecordedBy = RB
            Location = L
            SensorType = ST
            DateTimeVal = DTV
            ' RV is a Single and keeps about seven significant digits, so 12345.678 is held as
            ' roughly 12345.68.
            RecordValue = RV
            GroupID = GID
            ReasonForReading = ReasonVal
            Activity = ActivityVal
            SiteStatus = SiteStatusVal
            RespiratoryProtection = RespiratoryProtectionVal
            ' Every field is assigned here, so a record built this way never has a field left at
            ' its default.
            PersonnelPresent = PersonnelPresentVal
        End Sub
    End Structure
End Class
