''' <summary>
''' Holds the settings for one live-data source (connection kind, server and database names,
''' credentials, date filters, parsing options) and the sensor schema maps for its columns, and
''' turns them into "Key=value" text lines and back. FileToString writes one line per setting, with
''' the connection type first, dates as Int64 binary values and the password passed through
''' EncodeString. FileFromString reads such lines into this same instance and rebuilds SchemaMapped
''' and SchemaNames from any sensor-schema lines. SchemaStandard must already be filled before
''' FileFromString runs, because SchemaNames is derived from it.
''' </summary>
Public Class LiveViewDataConnector
    Public SchemaMapped As SensorSchemaMapped
    Public SchemaStandard As SensorSchemaType
    Public SchemaNames As SensorSchemaType

    ''' <summary>
    ''' Read and written through connectDateSymbol, which passes the value through dumbString both
    ''' ways. It is saved as the last key of FileToString.
    ''' </summary>
    Private _connectDateSymbol As String = "Date"  'Normal setting for a Captair Pro
    Private _connectDateFormat As String = ""         'allows a measured date to be parsed
    Private _connectEncoding As Int32 = 0
    Private _connectTurnedOff As Boolean = False
    Private _connectFirstRow As Boolean = True
    Private _connectMultiColumn As Boolean = True
    Private _connectType As typeConnection
    Private _connectServerName As String
    Private _connectSQLSchema As String
    Private _connectSQLType As Int32
    Private _connectionName As String
    Private _connectWindowAuthentication As Boolean = True
    Private _connectDatabaseName As String
    Private _connectTableName As String
    Private _connectUserName As String
    Private _connectPassWord As String
    ''' <summary>
    ''' Not set here, so it starts at Date.MinValue. Together with the terminalDate default of
    ''' _connectFilterDateTo, a new connector's filter spans the whole range unless it is changed.
    ''' </summary>
    Private _connectFilterDateFrom As Date
    Private _connectFilterDateTo As Date = terminalDate
    Private _sourceContainsRecentEntriesOnly As Boolean = True
    ''' <summary>
    ''' Public field outside the saved settings: FileToString neither writes it nor does
    ''' FileFromString read it.
    ''' </summary>
    Public gDate As String = ""     'graphic title date

    Public Property SchemaMultiColNames As List(Of String)       'These names MUST be a strict subset of SchemaNames.keysList (presentation order is important)

    ''' <summary>
    ''' Creates every schema container and the column-name list up front, so FileFromString and
    ''' callers can use them without null checks.
    ''' </summary>
    Public Sub New()
        SchemaMapped = New SensorSchemaMapped
        SchemaNames = New SensorSchemaType
        SchemaStandard = New SensorSchemaType
        SchemaMultiColNames = New List(Of String)
    End Sub

    ''' <summary>
    ''' Resets only the name and connection type. Server, credentials, filters, parse options and
    ''' schemas keep their current values, so reuse after Clear still carries the old settings.
    ''' </summary>
    Public Sub Clear()
        ' vbNullString is Nothing, so ToString returns Nothing until a name is set again.
        _connectionName = vbNullString
        _connectType = typeConnection.NULL

    End Sub
    Public Property connectDateSymbol As String
        Get
            Return dumbString(_connectDateSymbol)
        End Get
        Set(value As String)
            _connectDateSymbol = dumbString(value)
        End Set
    End Property

    ''' <summary>
    ''' MemberwiseClone copies fields shallowly, so the clone shares SchemaMapped, SchemaNames,
    ''' SchemaStandard and SchemaMultiColNames with the original. Changing a schema through either
    ''' object changes both. Only the value-type and string fields are independent.
    ''' </summary>
    Public Function Clone() As LiveViewDataConnector
        Return DirectCast(MemberwiseClone(), LiveViewDataConnector)
    End Function

#Region "Connection Properties"
    ''' <summary>
    ''' Saved by member name in FileToString and parsed back with Enum.Parse. Renaming or removing a
    ''' member makes older saved lines fail to load, while reordering does not matter.
    ''' </summary>
    Enum typeConnection
        NULL
        SQL
        Access
        ExcelNew
        Text
    End Enum

    Public Property connectEncoding As Int32
        Get
            Return _connectEncoding
        End Get
        Set(value As Int32)
            _connectEncoding = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other string settings, the value passes through dumbString on both set and get. A
    ''' stored raw value is therefore normalised twice before it reaches callers.
    ''' </summary>
    Public Property connectDateFormat As String
        Get
            Return dumbString(_connectDateFormat)
        End Get
        Set(value As String)
            _connectDateFormat = dumbString(value)
        End Set
    End Property

    Public Property connectTurnedOff As Boolean
        Get
            Return _connectTurnedOff
        End Get
        Set(value As Boolean)
            _connectTurnedOff = value
        End Set
    End Property

    Public Property connectFirstRow As Boolean
        Get
            Return _connectFirstRow
        End Get
        Set(value As Boolean)
            _connectFirstRow = value
        End Set
    End Property

    Public Property connectMultiColumn As Boolean
        Get
            Return _connectMultiColumn
        End Get
        Set(value As Boolean)
            _connectMultiColumn = value
        End Set
    End Property

    Public Property connectType As typeConnection
        Get
            Return _connectType
        End Get
        Set(value As typeConnection)
            _connectType = value
        End Set
    End Property

    Public Property connectServerName As String
        Get
            Return dumbString(_connectServerName)
        End Get
        Set(value As String)
            _connectServerName = dumbString(value)
        End Set
    End Property
    Public Property connectSQLSchema As String
        Get
            Return dumbString(_connectSQLSchema)
        End Get
        Set(value As String)
            _connectSQLSchema = dumbString(value)
        End Set
    End Property
    Public Property connectionName() As String
        Get
            Return dumbString(_connectionName)
        End Get
        Set(value As String)
            _connectionName = dumbString(value)
        End Set
    End Property
    Public Property connectDatabaseName() As String
        Get
            Return dumbString(_connectDatabaseName)
        End Get
        Set(value As String)
            _connectDatabaseName = dumbString(value)
        End Set
    End Property
    Public Property connectTableName() As String
        Get
            Return dumbString(_connectTableName)
        End Get
        Set(value As String)
            _connectTableName = dumbString(value)
        End Set
    End Property
    Public Property connectWindowAuthentication As Boolean
        Get
            Return _connectWindowAuthentication
        End Get
        Set(value As Boolean)
            _connectWindowAuthentication = value
        End Set
    End Property

    Public Property connectSQLType As Int32
        Get
            Return _connectSQLType
        End Get
        Set(value As Int32)
            _connectSQLType = value
        End Set
    End Property

    Public Property connectUserName() As String
        Get
            Return dumbString(_connectUserName)
        End Get
        Set(value As String)
            _connectUserName = dumbString(value)
        End Set
    End Property

    ''' <summary>
    ''' The plain value is kept in memory. Only the saved line runs it through EncodeString, and
    ''' FileFromString reverses that with DecodeString.
    ''' </summary>
    Public Property connectPassWord() As String
        Get
            Return dumbString(_connectPassWord)
        End Get
        Set(value As String)
            _connectPassWord = dumbString(value)
        End Set
    End Property

    Public Property connectFilterDateFrom As Date
        Get
            Return _connectFilterDateFrom
        End Get
        Set(value As Date)
            _connectFilterDateFrom = value
        End Set
    End Property

    Public Property connectFilterDateTo As Date
        Get
            Return _connectFilterDateTo
        End Get
        Set(value As Date)
            _connectFilterDateTo = value
        End Set
    End Property

    Public Property sourceContainsRecentEntriesOnly() As Boolean
        Get
            Return _sourceContainsRecentEntriesOnly
        End Get
        Set(value As Boolean)
            _sourceContainsRecentEntriesOnly = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Each entry is "Key=value", and FileFromString reads the value back by cutting at the key's
    ''' length. Key spellings and the single "=" must stay exactly as written here. Schema lines are
    ''' not produced here.
    ''' </summary>
    Public Function FileToString() As String()
        Dim strings As New List(Of String)
        strings.Add("ConnectType=" & _connectType.ToString)      '  always first
        strings.Add("ConnectDateFormat=" & connectDateFormat)
        strings.Add("ConnectEncoding=" & _connectEncoding.ToString)
        strings.Add("ConnectTurnedOff=" & connectTurnedOff.ToString)
        strings.Add("ConnectFirstRow=" & connectFirstRow.ToString)
        strings.Add("ConnectMultiColumn=" & connectMultiColumn.ToString)
        strings.Add("ConnectServerName=" & connectServerName)
        strings.Add("ConnectSQLSchema=" & connectSQLSchema)
        strings.Add("ConnectionName=" & connectionName)
        strings.Add("ConnectWindowAuthentication=" & connectWindowAuthentication.ToString)
        strings.Add("ConnectDatabaseName=" & connectDatabaseName)
        strings.Add("ConnectTableName=" & connectTableName)
        strings.Add("ConnectSQLType=" & CStr(connectSQLType))
        strings.Add("ConnectUserName=" & connectUserName)
        strings.Add("ConnectPassWord=" & EncodeString(connectPassWord))
        ' ToBinary keeps the DateTimeKind along with the ticks, and DateTime.FromBinary in
        ' FileFromString restores it. Writing the date as text would lose that and depend on
        ' culture.
        strings.Add("ConnectFilterDateFrom=" & connectFilterDateFrom.ToBinary.ToString)
        strings.Add("ConnectFilterDateTo=" & connectFilterDateTo.ToBinary.ToString)
        strings.Add("SourceContainsRecentEntriesOnly=" & sourceContainsRecentEntriesOnly.ToString)
        ' Always written as False so saved output keeps this key. FileFromString has no branch for
        ' it.
        strings.Add("ConnectUseDataFormatCheck=" & False.ToString)           'OBSOLETE flag
        strings.Add("ConnectDateSymbol=" & connectDateSymbol)
        Return strings.ToArray
    End Function

    ''' <summary>
    ''' Updates this instance in place and returns it. Any setting absent from the lines keeps its
    ''' current value, and if a key repeats, the later line wins. Lines that match no key are
    ''' skipped. CInt, CBool, CLng and Enum.Parse throw on malformed values, and nothing catches
    ''' them here.
    ''' </summary>
    Public Function FileFromString(fileString() As String) As LiveViewDataConnector

        For Each line In fileString
            ' Keys are matched case-insensitively with Contains, but the value is taken by a fixed
            ' offset equal to the key length. This only works when the key starts the line. For
            ' example, "ConnectEncoding=65001".Substring(16) gives "65001".
            Dim lowerLine As String = line.ToLower
            If lowerLine.Contains("connectdateformat=") Then connectDateFormat = line.Substring(18)
            If lowerLine.Contains("connectencoding=") Then connectEncoding = CInt(line.Substring(16))
            If lowerLine.Contains("connectturnedoff=") Then connectTurnedOff = CBool(line.Substring(17))
            If lowerLine.Contains("connectfirstrow=") Then connectFirstRow = CBool(line.Substring(16))
            If lowerLine.Contains("connectmulticolumn=") Then connectMultiColumn = CBool(line.Substring(19))
            ' Enum.Parse with ignoreCase True accepts "sql" or "SQL". An unknown name throws
            ' ArgumentException.
            If lowerLine.Contains("connecttype=") Then connectType = CType([Enum].Parse(GetType(typeConnection), line.Substring(12), True), typeConnection)
            If lowerLine.Contains("connectservername=") Then connectServerName = line.Substring(18)
            ' Checked with "connectionname=", which no other key contains, so it does not clash
            ' with ConnectType or the other connect* keys.
            If lowerLine.Contains("connectionname=") Then connectionName = line.Substring(15)
            If lowerLine.Contains("connectwindowauthentication=") Then connectWindowAuthentication = CBool(line.Substring(28))
            If lowerLine.Contains("connectdatabasename=") Then connectDatabaseName = line.Substring(20)
            If lowerLine.Contains("connecttablename=") Then connectTableName = line.Substring(17)
            If lowerLine.Contains("connectsqltype=") Then connectSQLType = CInt(line.Substring(15))
            If lowerLine.Contains("connectusername=") Then connectUserName = line.Substring(16)
            If lowerLine.Contains("connectpassword=") Then connectPassWord = DecodeString(line.Substring(16))
            If lowerLine.Contains("connectfilterdatefrom=") Then connectFilterDateFrom = DateTime.FromBinary(CLng(line.Substring(22)))
            If lowerLine.Contains("connectfilterdateto=") Then connectFilterDateTo = DateTime.FromBinary(CLng(line.Substring(20)))
            If lowerLine.Contains("sourcecontainsrecententriesonly=") Then sourceContainsRecentEntriesOnly = CBool(line.Substring(32))
            If lowerLine.Contains("connectsqlschema=") Then connectSQLSchema = line.Substring(17)
            ' Any line containing "sensorschema" makes SensorSchemaMapped.FromString parse the
            ' whole fileString array, not just this line. Several such lines cause repeated full
            ' parses, and the last parse wins.
            If lowerLine.Contains("sensorschema") Then
                SchemaMapped = SensorSchemaMapped.FromString(fileString)
                ' Derived from the freshly read map and the existing SchemaStandard. If
                ' SchemaStandard is empty at this point, SchemaNames is built from that empty
                ' standard.
                SchemaNames = SchemaMapped.ReverseMapTo(SchemaStandard)
            End If
            If lowerLine.Contains("connectdatesymbol=") Then connectDateSymbol = line.Substring(18)
        Next

        Return Me
    End Function

    ''' <summary>
    ''' Returns the raw field rather than the connectionName property, so the value skips dumbString
    ''' and can be Nothing after Clear.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return _connectionName
    End Function
End Class
