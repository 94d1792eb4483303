' Reads ventilation control records from a MySQL database and shows them in a grid filtered by
' region and time. The table name is the file name derived from the current model's path. Loading
' the form fills the region combo box with the table's distinct Region values. LoadVMSResistances
' refreshes ControlList and StatusList with the distinct nonzero control types and statuses.
' UpdateDataSource joins the table with its "_Events" companion and binds the result to
' DataGridView1. Each query opens its own connection from VmsConnectionString and backtick-quotes
' table names through QuoteName.
Imports VentsimDataTypes.DB
Imports MySql.Data.MySqlClient
Imports VentsimMine.DB
Imports VentsimData
Imports VentsimMine

Public Class frmVMS

    ''' <summary>
    ''' Holds distinct nonzero CTRLTYPE codes in ID, with index equal to the element's position;
    ''' LoadVMSResistances replaces the whole array.
    ''' </summary>
    Public ControlList() As typeGeneralData 'Connection List
    Public StatusList() As typeGeneralData 'Status List

    ''' <summary>
    ''' Members take values from 0 in declaration order, so ID = 0, CTRLSTAT = 5 and DESC = 10.
    ''' </summary>
    Enum VMSFieldPos
        ID ' Primary Key
        CTRLNAME
        X
        Y
        Z
        CTRLSTAT 'Set of 3 values: Open, Close, Unknown.
        CTRLTYPE
        CTRLSTATDESC
        CTRLTYPEDESC
        COMMENT
        DESC
    End Enum

    ''' <summary>
    ''' Codes start at 1; 0 has no member here and is the value GetControlList drops as unknown.
    ''' </summary>
    Enum ControlTypes
        Regulator = 1
        FanSingleStage = 2
        FanTwinStage90 = 3
        Brattice = 4
        BarricadeQBC = 5
        BarricadeBlastProof = 6
        BarricadeShotcrete = 7
        VentDoors = 8
        SurfaceFan = 9
        VentBag = 10
        Shaft = 11
        FanTwinStage110 = 12
        VentDucting = 13
        Parachute = 14
        VentBalloon = 15
    End Enum


    ''' <summary>
    ''' GetControlList and GetControlStatus set only index and ID; the text and Single fields keep
    ''' their defaults, Nothing and 0.
    ''' </summary>
    Public Structure typeGeneralData
        Dim index As Integer
        Dim ID As Integer
        Dim TextField1 As String
        Dim TextField2 As String
        Dim value As Single
        Dim value2 As Single
    End Structure

    ' Module variables
    ' mannual mapping of ControlName(Property Name)
    Dim McsOther As New Dictionary(Of Integer, Integer)

    ''' <summary>
    ''' An exception from either query reaches the caller; if GetControlList throws, StatusList
    ''' keeps its previous contents.
    ''' </summary>
    Public Sub LoadVMSResistances()
        Dim fullFileName As String
        fullFileName = TheApp.CurrentModel.Path

        Dim FileName As String = VentsimMine.ManagerName.ConvertNameFromFullName(fullFileName)

        McsOther.Clear()

        'load all filter criteria
        ControlList = GetControlList(FileName)
        StatusList = GetControlStatus(FileName)

    End Sub

    ''' <summary>What ended the form's load, for its opener to log; Nothing when it loaded.</summary>
    Public LoadError As Exception

    ''' <summary>
    ''' A failure while reading regions is stored in LoadError rather than rethrown, so the opener
    ''' must check it after showing the form.
    ''' </summary>
    Private Sub frmVMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fullFileName As String
        fullFileName = TheApp.CurrentModel.Path

        Dim FileName As String = VentsimMine.ManagerName.ConvertNameFromFullName(fullFileName)

        'add selection region to  viewlist
        Try
            ' Regions are added in the order the server returns them; an empty table adds nothing
            ' and leaves the form open.
            Dim FilterRegionList As System.Array = GetRegionList(FileName)
            For Each itmRegionList In FilterRegionList
                cmbViewRegion.Items.Add(itmRegionList)
            Next
        Catch ex As Exception
            ' No table for the model (a model with no name asks for the table ""): the form closes.
            LoadError = ex
            Close()
        End Try

    End Sub


    ''' <summary>
    ''' With nothing selected, CStr of Nothing gives Nothing and GetFilteredData turns it into an
    ''' empty string, so only rows whose Region is '' appear. Tables(0) is the single table the
    ''' adapter fills.
    ''' </summary>
    Public Sub UpdateDataSource()
        Dim fullFileName As String
        fullFileName = TheApp.CurrentModel.Path

        Dim FileName As String = VentsimMine.ManagerName.ConvertNameFromFullName(fullFileName)

        DataGridView1.DataSource = GetFilteredData(FileName, CStr(cmbViewRegion.SelectedItem), datePick.Value).Tables(0)

    End Sub

    ''' <summary>
    ''' Doubling embedded backticks keeps the whole name inside one identifier, e.g. a`b becomes
    ''' `a``b`; table names cannot be bound as parameters, so every query splices them through this.
    ''' </summary>
    Private Function QuoteName(ByVal Name As String) As String
        Return "`" & Replace(Name, "`", "``") & "`"
    End Function

    ''' <summary>
    ''' Collects distinct Region values into a fixed buffer of 101 slots (0 To 100), so a 102nd
    ''' region raises IndexOutOfRangeException.
    ''' </summary>
    Public Function GetRegionList(ByVal DataBaseName As String) As Object()

        Dim ConnectionString, Query As String
        Dim databaseConnection As MySqlConnection
        Dim commandDatabase As MySqlCommand
        Dim reader As MySqlDataReader


        ConnectionString = VmsConnectionString
        Query = String.Concat("SELECT DISTINCT Region from ", QuoteName(DataBaseName))

        databaseConnection = New MySqlConnection(ConnectionString)
        commandDatabase = New MySqlCommand(Query, databaseConnection)
        databaseConnection.Open()
        reader = commandDatabase.ExecuteReader()

        Dim RegionList(0 To 100) As String
        Dim I As Integer = 0

        While reader.Read()

            RegionList(I) = CStr(reader.GetString("Region"))
            I = I + 1

        End While

        ReDim Preserve RegionList(0 To I - 1)

        databaseConnection.Close()

        '----------------------

        Return RegionList

    End Function


    Public Function GetControlList(ByVal DataBaseName As String) As typeGeneralData()

        Dim ConnectionString, Query As String
        Dim databaseConnection As MySqlConnection
        Dim commandDatabase As MySqlCommand
        Dim reader As MySqlDataReader


        ConnectionString = VmsConnectionString
        Query = String.Concat("SELECT DISTINCT CTRLTYPE from ", QuoteName(DataBaseName))

        databaseConnection = New MySqlConnection(ConnectionString)
        commandDatabase = New MySqlCommand(Query, databaseConnection)
        databaseConnection.Open()
        reader = commandDatabase.ExecuteReader()

        Dim ConnectionList(0 To 100) As typeGeneralData
        Dim I As Integer = 0

        Dim value As Integer

        While reader.Read()

            value = CInt(reader.GetString("CTRLTYPE"))
            ' A skipped zero row only writes a slot that the next kept row overwrites, e.g. codes
            ' 0, 4, 2 give slot 0 = 4, slot 1 = 2 and I = 2. CInt throws on column text that is
            ' not numeric.
            ConnectionList(I).index = I
            If value = 0 Then 'Skip Unknown
            Else

                ConnectionList(I).ID = value
                I = I + 1

            End If


        End While

        ReDim Preserve ConnectionList(0 To I - 1)

        databaseConnection.Close()

        '----------------------

        Return ConnectionList

    End Function
    ''' <summary>
    ''' Mirrors GetControlList over CTRLSTAT, with the same 101-slot limit, zero skipping and
    ''' trimming to the count kept.
    ''' </summary>
    Public Function GetControlStatus(ByVal DataBaseName As String) As typeGeneralData()

        Dim ConnectionString, Query As String
        Dim databaseConnection As MySqlConnection
        Dim commandDatabase As MySqlCommand
        Dim reader As MySqlDataReader


        ConnectionString = VmsConnectionString
        Query = String.Concat("SELECT DISTINCT CTRLSTAT from ", QuoteName(DataBaseName))

        databaseConnection = New MySqlConnection(ConnectionString)
        commandDatabase = New MySqlCommand(Query, databaseConnection)
        databaseConnection.Open()
        reader = commandDatabase.ExecuteReader()

        Dim StatusList(0 To 100) As typeGeneralData
        Dim I As Integer = 0

        Dim value As Integer

        While reader.Read()

            value = CInt(reader.GetString("CTRLSTAT"))
            StatusList(I).index = I
            If value = 0 Then 'Skip Unknown
            Else

                StatusList(I).ID = value
                I = I + 1

            End If


        End While

        ReDim Preserve StatusList(0 To I - 1)

        databaseConnection.Close()

        '----------------------

        Return StatusList

    End Function

    ''' <summary>
    ''' Inner-joins the model's table with its _Events table on ID = PrimaryID. It keeps rows with a
    ''' nonzero control type, an event StartTime at or before MaxTime, the given Region, an
    ''' EventProperty of X, Y or Z and a nonzero EventVariable. MaxTime and Region are bound as
    ''' parameters, while table names are spliced in after quoting.
    ''' </summary>
    Private Function GetFilteredData(ByVal DataBaseName As String, ByVal SelectionRegion As String, ByVal MaxTime As DateTime) As DataSet

        'Connect to VMSData and Output new Datagrid map file
        Dim ConnectionString, Query As String
        Dim databaseConnection As MySqlConnection
        Dim sda As MySqlDataAdapter
        Dim dbDataSet As DataSet

        ' For a model named Mine these become `Mine` and `Mine_Events`.
        Dim MainTable As String = QuoteName(DataBaseName)
        Dim EventsTable As String = QuoteName(DataBaseName & "_Events")

        Dim Cond1, Cond2, Cond3 As String
        Cond1 = "CTRLTYPE != 0"
        Cond2 = "StartTime <= @MaxTime"
        Cond3 = "Region = @Region"

        'Query Languange Statement
        ConnectionString = VmsConnectionString
        Query = "SELECT " & _
                  MainTable & ".LOGTIME," & _
                  MainTable & ".CTRLTYPE," & _
                  MainTable & ".X," & _
                  MainTable & ".Y," & _
                  MainTable & ".Z," & _
                  MainTable & ".CTRLNAME," & _
                  MainTable & ".CTRLSTAT," & _
                  MainTable & ".CTRLSTATDESC," & _
                  MainTable & ".CTRLTYPEDESC," & _
                  MainTable & ".COMMENT," & _
                  MainTable & ".DESCR," & _
                  EventsTable & ".Description as EventDescription," & _
                  EventsTable & ".RegionType as EventRegionType," & _
                  EventsTable & ".RegionNo as EventRegionNo," & _
                  EventsTable & ".Dist as EventDistance," & _
                  EventsTable & ".StartTime as EventStartTime," & _
                  EventsTable & ".EndTime as EventEndTime," & _
                  EventsTable & ".VMSLocation as EventVMSLocation," & _
                  EventsTable & ".EventProperty as EventProperty," & _
                  EventsTable & ".EventVariable as EventVariable," & _
                  EventsTable & ".RegionNo as EventRegionNo," & _
                  EventsTable & ".CaseID as EventCaseID " & _
                  "FROM " & MainTable & " INNER JOIN " & EventsTable & " ON " & MainTable & ".ID = " & EventsTable & ".PrimaryID" & _
                  " WHERE (" & Cond1 & " AND " & Cond2 & ") AND " & Cond3 & " AND (EventProperty = 'X' OR EventProperty = 'Y' OR EventProperty = 'Z') AND EVENTVARIABLE != 0"

        databaseConnection = New MySqlConnection(ConnectionString)

        dbDataSet = New DataSet()
        sda = New MySqlDataAdapter(Query, databaseConnection)
        sda.SelectCommand.Parameters.AddWithValue("@MaxTime", MaxTime)
        ' If turns a Nothing region into an empty string, so the parameter always has a value.
        sda.SelectCommand.Parameters.AddWithValue("@Region", If(SelectionRegion, String.Empty))

        ' The connection is never opened here; Fill opens a closed connection itself and closes it
        ' again when done.
        sda.Fill(dbDataSet)

        Return dbDataSet

    End Function
    ''' <summary>
    ''' For each result row, finds a control within RADIUS of the row's coordinates and flips its
    ''' blocked state. It then fetches the Controls class for that row's EventProperty. Each fetched
    ''' class is turned into a list of model objects by local ID.
    ''' </summary>
    Private Sub UpdateModelControls(ByVal ds As DataSet, ByVal RADIUS As Single)

        'All Connection Variables---------------------------------------------------------------
        Dim i As Integer
        Dim NumOfElements As Integer = ds.Tables.Item(0).Rows.Count
        Dim myConn As New VentsimConnect.VentsimConnection
        Dim CLASS1, CLASS2, CLASS3 As Object

        CLASS1 = Nothing
        CLASS2 = Nothing
        CLASS3 = Nothing
        '----------------------------------------------------------------------------------------

        For i = 0 To NumOfElements - 1

            ' Items 2, 3 and 4 are X, Y and Z in GetFilteredData's column order, after LOGTIME and
            ' CTRLTYPE; a row with no control within RADIUS is skipped entirely.
            Dim CONTROL As VentsimObjects.Control = FindObjectAt(ds.Tables.Item(0).Rows(i).Item(2), ds.Tables.Item(0).Rows(i).Item(3), ds.Tables.Item(0).Rows(i).Item(4), VentsimObjects.ObjectType.Control, RADIUS)
            If Not CONTROL Is Nothing Then
                ' Passing the negation of the current state toggles it, so a control matched by
                ' two rows is flipped twice and ends unchanged.
                BlockPathway(CONTROL, Not CONTROL.Data.BlockedStatus)

                ' Each match overwrites the class for its property, so only the last fetch per
                ' property is kept; a property never matched leaves its variable Nothing and its
                ' list empty.
                Select Case ds.Tables.Item(0).Rows(i).Item("EventProperty")
                    Case "X"
                        CLASS1 = myConn.GetClass("Controls", "X")
                    Case "Y"
                        CLASS2 = myConn.GetClass("Controls", "Y")
                    Case "Z"
                        CLASS3 = myConn.GetClass("Controls", "Z")
                End Select

            End If
        Next


        Dim ObjList1 As New List(Of VentsimObjects.VentsimObject)
        Dim ObjList2 As New List(Of VentsimObjects.VentsimObject)
        Dim ObjList3 As New List(Of VentsimObjects.VentsimObject)

        If Not CLASS1 Is Nothing Then
            ' CLASS1 is typed Object, so enumerating it and reading ientry.Param are late-bound,
            ' and any failure shows only at run time.
            For Each ientry In CLASS1
                Dim obj = GetObjectFromLocalID(ientry.Param, VentsimObjects.ObjectType.Control)
                ObjList1.Add(obj)
            Next
        End If
        If Not CLASS2 Is Nothing Then
            For Each ientry In CLASS2
                Dim obj = GetObjectFromLocalID(ientry.Param, VentsimObjects.ObjectType.Control)
                ObjList2.Add(obj)
            Next
        End If
        If Not CLASS3 Is Nothing Then
            For Each ientry In CLASS3
                Dim obj = GetObjectFromLocalID(ientry.Param, VentsimObjects.ObjectType.Control)
                ObjList3.Add(obj)
            Next
        End If


        SelectObjects(ObjList1)

        'Logging for External Events---------------------------------------------
        LogMessage(MessageState.Information, "Update Model Successful!")


    End Sub

    Private Sub UpdateModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateModel.Click
        UpdateVMSModel()

    End Sub

    ''' <summary>
    ''' Puts the same derived name the queries use into txtVMSFile, the box BtnUpdateGrid_Click
    ''' checks before refreshing.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim fullFileName As String = TheApp.CurrentModel.Path
        Dim FileName As String = ManagerName.ConvertNameFromFullName(fullFileName)
        txtVMSFile.Text = FileName

    End Sub

    ''' <summary>
    ''' The box's text is only tested for emptiness; UpdateDataSource derives the table name from
    ''' the model path again rather than reading it.
    ''' </summary>
    Private Sub BtnUpdateGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateGrid.Click
        If txtVMSFile.Text = "" Then
            LogMessage(MessageState.Warning, "Please Specify a Minename and select a filter property on the left panel first")
        Else
            UpdateDataSource()
            LogMessage(MessageState.Information, "Update Grid Successful!")
        End If
    End Sub


End Class
