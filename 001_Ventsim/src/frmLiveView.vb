' Holds the live-view settings of this window as public fields. These cover which simulations
' (airflow, gas, heat, dust, DPM) run, how and when sensor and simulation updates happen, log-file
' options, an optional lower and upper date limit, and a sensor DataTable. OpenItem takes a
' LiveViewDataConnector by reference and copies SensorAutoUpdateCheck into the Enabled state of
' the automatic-update checkbox. Callers therefore need to set that field before calling OpenItem
' for the checkbox to match it. The constructor builds the controls through InitializeComponent,
' which must have run before OpenItem touches chkUpdateSensorAuto.
Partial Public Class frmLiveView

#Region "Public Properties"

    Public Active As Boolean
    Public SensorAirflowSimulationCheck As Boolean
    Public SensorAutoUpdateCheck As Boolean
    ''' <summary>
    ''' Flag paired with SensorDateLimitLower. The date and its flag are separate fields, and
    ''' neither one updates the other.
    ''' </summary>
    Public SensorDateLimitLowerCheck As Boolean
    ''' <summary>
    ''' Flag paired with SensorDateLimitUpper. As with the lower limit, the date and the flag are
    ''' kept in separate fields.
    ''' </summary>
    Public SensorDateLimitUpperCheck As Boolean
    Public SensorGasSimulationCheck As Boolean
    Public SensorHeatSimulationCheck As Boolean
    Public sensorDUSTSimulationCheck As Boolean
    Public SensorDPMSimulationCheck As Boolean
    Public SensorOverWriteLogFile As Boolean
    Public SensorLogFileOn As Boolean


    Public SensorManualUpdateCheck As Boolean
    Public SensorSimDynammic As Boolean
    Public SensorSimDynaScript As Boolean
    Public SensorSimulationManual As Boolean
    Public SensorSimulationUpdateAfterSensor As Boolean
    Public SensorSimulationUpdatePeriodical As Boolean

    Public SensorDatabaseType As Integer
    ''' <summary>
    ''' A Date field that has not been assigned holds Date.MinValue (1 January 0001, midnight). Code
    ''' reading it therefore gets that value rather than Nothing.
    ''' </summary>
    Public SensorDateLimitLower As Date
    ''' <summary>
    ''' Same default as the lower limit: Date.MinValue until a value is assigned.
    ''' </summary>
    Public SensorDateLimitUpper As Date

    ''' <summary>
    ''' A String field that has not been assigned is Nothing, not an empty string, so path code
    ''' reading it before assignment must handle Nothing.
    ''' </summary>
    Public sensorLogFolder As String

    ''' <summary>
    ''' Reference field that stays Nothing until a DataTable is assigned. Code that reads rows from
    ''' it must check for Nothing first.
    ''' </summary>
    Public sensorTable As DataTable

    Public alarmSound As Boolean

#End Region

#Region "Variables"

    Private pnlGridView As Integer
    Private pnlGraphView As Integer
    Private pnlSensorBar As Integer
    Private splitterLocation As Boolean
#End Region

#Region "Public Functions"

    Public Property SensorUpdateTime() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Property sensorLogInterval() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Property SensorSimUpdateSeconds() As Integer
        Get
            Return 0
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Public Function SensorSimType() As Integer
        Return 0
    End Function


    Public Sub ClearSensorStations(ByVal warn As Boolean)

    End Sub

    Public Sub ClearSensorsFromAirways(ByVal warnFirst As Boolean)

    End Sub

    Public Function Clone() As frmLiveView
        Return Nothing
    End Function

    Public Overloads Function Equals(ByVal compare As frmLiveView) As Boolean
        Return True

    End Function

    Private Sub CloneToItem(ByRef a As frmLiveView)

    End Sub

    Public Overrides Function ToString() As String
        Return Nothing
    End Function

    Public Sub FromString(ByVal fileString As String)

    End Sub

#End Region

#Region "Initialisation"

    Private Sub frmLiveView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkDateFrom_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkDateTo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub rbSim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reads SensorAutoUpdateCheck at call time only. A later change to the field does not reach
    ''' the checkbox unless OpenItem runs again. If the field was never set, it keeps the Boolean
    ''' default False and the checkbox stays disabled. Because the connector is passed ByRef, any
    ''' assignment to the parameter inside the method would replace the caller's variable.
    ''' </summary>
    Public Sub OpenItem(ByRef connectionObject As QualaTro.LiveViewDataConnector)


        chkUpdateSensorAuto.Enabled = Me.SensorAutoUpdateCheck

    End Sub

    Private Sub txtUpdateTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lv_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub txtSimUpdateSeconds_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub nmLogInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "General Functions"

    Public Sub New()

        ' This call is required by the designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmLiveView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

    End Sub

    Private Sub txtTitle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChkLogFileOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkOverwriteLogFile_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub chkSim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub LoadConnections(ByVal testConnectionOnly As Boolean)

    End Sub

    Public Sub SetUnitSchema()

    End Sub

    Public Sub SetSensorSchema()

    End Sub

#End Region

#Region "Form Events"

    Private Sub frmPreferences_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)

    End Sub

#End Region

#Region "Form Buttons"


#Region "Ok/Cancel Buttons"

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#Region "Copy Project Data"

    Private Sub CopyConnectionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PasteConnectionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region
#Region "Data Options"

    Private Sub ClearSensorDefinitionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ClearSensorsFromAirwaysToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ClearALLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ResetOptions()

    End Sub

    Private Sub ResetOptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnLogFile_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnEditSensors_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

#End Region

End Class
