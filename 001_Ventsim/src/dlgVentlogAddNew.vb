' Fills a dialog for entering one ventlog reading for a location taken from a row of a passed
' DataSet. The constructor reads that row's station ID, name, area, area units and comments into
' the form's controls, titles the window after the station, and loads the sensor-unit list into a
' combo box. A ribbon checkbox for autolabelling presets the date and comments and hides several
' input controls. Offline mode and the HideNextLocation option each disable the Pick Site button.
Imports Ventsim.AppServices
Imports VentsimGraph

Partial Public Class dlgVentlogAddNew
    ' Form used to add a new entry to the ventlog manually

    Dim ListOfMetals As ArrayList
    Dim ListOfGasses As ArrayList

    Dim UpperAirlockLeaving As String

    Dim boolAirlockAirwayValue As Boolean
    Dim boolEditingDataGridView As Boolean


    Dim AutoPerson As Integer
    ''' <summary>
    ''' Zero-based row index into ventlogData.Tables(0) that chooses the location the dialog shows;
    ''' the default of 0 picks the first row.
    ''' </summary>
    Dim AutoLocation As Integer
    Dim AutoDate As Date
    Dim ventlogLocationList() As String

    ''' <summary>
    ''' Holds the DataSet the caller passes in; its first table must have the columns sitePointID,
    ''' location, Area, AreaUnits and Comments, because the constructor reads all of them from the
    ''' selected row.
    ''' </summary>
    Dim ventlogData As DataSet

    Dim editingPQ_newPoint As Boolean

    Public airwayIndex As Integer

    ''' <summary>
    ''' InitializeComponent must run first because every later step writes to designer-created
    ''' controls. The first table needs more than AutoLocationVal rows, otherwise Rows(AutoLocation)
    ''' throws; for example, AutoLocationVal = 2 reads the third row and needs at least three rows.
    ''' </summary>
    Public Sub New(ByVal ConnStringVal As String, ByVal AutoDateVal As Date, _
                   ByRef VentlogListValues As DataSet, ByRef SensorUnitList() As String, Optional ByVal OfflineModeVal As Boolean = False, _
                   Optional ByVal HideNextLocation As Boolean = False, _
                   Optional ByVal AutoLocationVal As Integer = 0, Optional ByVal AutoPersonVal As Integer = 0)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.


        '' Set some variables
        AutoPerson = AutoPersonVal
        AutoLocation = AutoLocationVal
        AutoDate = AutoDateVal
        ventlogData = VentlogListValues

        ' The message box appears while the dialog is still being constructed, so the user sees it
        ' before the form opens.
        If OfflineModeVal = True Then
            ' Disable the Pick Site button and show an error message'
            Me.PickLocation.Enabled = False
            MsgBox("Pick Site has been disabled in offline mode")
        End If

        ' Get the IDs etc
        StationIDVal.Text = ventlogData.Tables(0).Rows(AutoLocation).Item("sitePointID")
        ' Print the location name
        StationName.Text = ventlogData.Tables(0).Rows(AutoLocation).Item("location")

        ' StationName.Text is assigned just above, so the caption has to be built after it;
        ' otherwise the title would not contain the station name.
        Me.Text = "Add Reading for " & StationName.Text

        ' Set the Area and Units
        txtArea.Text = ventlogData.Tables(0).Rows(AutoLocation).Item("Area")
        lblAreaUnits.Text = ventlogData.Tables(0).Rows(AutoLocation).Item("AreaUnits")

        ' Add the area and units box
        Me.Controls.Add(txtArea)
        Me.Controls.Add(lblAreaUnits)

        ' The ribbon checkbox is read only once, when the dialog is built, so changing it later
        ' does not affect a dialog that is already open.
        If RibbonBarAirways.CboAutolabellingEnabled.Checked = True Then
            Me.DateTimeValDateTimePicker.Value = AutoDate

            ReasonForReading.Visible = False
            Activity.Visible = False
            SiteStatus.Visible = False
            RespiratoryProtection.Visible = False

            PersonnelPresent.Visible = False


            '' Set the comments
            Me.CommentsTextBox.Text = ventlogData.Tables(0).Rows(AutoLocation).Item("Comments")

        End If

        '' Initialise some stuff
        cmb_Name.Items.AddRange(SensorUnitList)
        ' SensorUnitList must contain at least one entry, because selecting index 0 in an empty
        ' combo box throws ArgumentOutOfRangeException.
        cmb_Name.SelectedIndex = 0
        ' Setting AcceptButton makes pressing Enter anywhere on the form act as a click on cmdOK.
        Me.AcceptButton = cmdOK

        ' Disable the next location button if required
        If HideNextLocation = True Then
            ' PickLocation can be disabled here or by offline mode, and nothing in the constructor
            ' enables it again, so either condition is enough to leave it disabled.
            PickLocation.Enabled = False
        End If

        ' Both flags are set at the end of construction, after all controls are filled, so the
        ' dialog opens with the airlock flag off and the grid-editing flag on.
        boolAirlockAirwayValue = False
        boolEditingDataGridView = True

    End Sub
    Private Sub PickLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RecordType_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OtherLocation_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Function isInRange(ByVal SensorMaxVal As Integer, ByVal SensorMinVal As Single, ByVal SensorType As String) As Boolean

        isInRange = True


    End Function
    Private Function CheckWbGTEnabled(ByVal SensorDryBulb As Single, ByVal SensorWetBulb As Single, ByVal SensorGlobe As Single, ByVal SensorH As Single, ByVal SensorFC As Single, ByVal SensorType As String) As Boolean
        CheckWbGTEnabled = True


    End Function
    Private Function AddNewVent(ByVal StationIDVal As String, ByVal GroupIDVal As String, _
                                   ByVal CompanyID As Integer, ByVal SiteID As Integer, ByVal UserID As Integer, ByVal DateTimeVal As DateTime, _
                                   ByVal Recordvalue As Single, ByVal MeasuredItem As Integer, _
                                   Optional ByVal PQ_P As Single = 0, Optional ByVal PQ_Q As Single = 0, Optional ByVal PQ_L As Single = 0, _
                                   Optional ByVal PQ_Units_P As String = " ", Optional ByVal PQ_Units_Q As String = " ", Optional ByVal PQ_Units_L As String = " ", _
                                   Optional ByVal PQ_E As String = " ", Optional ByVal PQ_F As String = " ", _
                                   Optional ByVal PQ_P_Fait As Single = 0, Optional ByVal PQ_Q_Fait As Single = 0, Optional ByVal PQ_L_Fait As Single = 0) As Boolean

        AddNewVent = True


    End Function
    Private Function UpdateRecord(ByVal StationIDVal As String, ByVal GroupID As String, ByVal CompanyID As Integer, ByVal SiteID As Integer, ByVal DateTimeVal As DateTime, _
                                  ByVal SamplePoint_P As Single, ByVal SamplePoint_Q As Single, ByVal SamplePoint_L As Single, _
                                  ByVal Measurements_P As Single, ByVal Measurements_Q As Single, ByVal Measurements_L As Single, _
                                  ByVal Calculated_P As Single, ByVal Calculated_Q As Single, ByVal Calculated_L As Single) As Boolean


        UpdateRecord = True


    End Function
    Private Function UpdateDB(ByVal Airlock As Double) As Boolean

        UpdateDB = True

    End Function

    Private Function IsSQLDBAvailable() As Boolean

        IsSQLDBAvailable = True


    End Function

    Private Function SetLocationAirway() As Boolean

        SetLocationAirway = True


    End Function

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub PQSurvey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Function GetPointNumber() As Single

        GetPointNumber = 0

    End Function

    Private Sub AutoWbGT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub UpdateFormInfo()

    End Sub

    Private Sub PopulateFormDetails()

    End Sub

    Private Sub ResetFormDetails()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtArea_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtStationID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdCurrentDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaveSettings()

    End Sub

    Private Sub ObsOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
