' Windows form that keeps the airway index given to its constructor and attaches its own Load
' event to OnLoad.
Imports NLog

Public Class frmVentLogMoveStation

    Private Shared sysLog As Logger = LogManager.GetCurrentClassLogger()

    Dim BindingSource1 As BindingSource
    Dim Locationset As DataSet

    Dim Filter As String
    Dim LogStationVal As Integer

    Public Sub New(ConnStringVal As String, AirwayIndexVal As Integer)
        ' Initialize the global variables.
        MyBase.New()

        Filter = ""
        ' Set before InitializeComponent, so the index is already stored when any later handler
        ' reads it.
        LogStationVal = AirwayIndexVal

        ' This call is required by the designer.
        InitializeComponent()

        ' Attached in code rather than by the designer, so OnLoad runs when the form loads.
        AddHandler Load, AddressOf OnLoad
    End Sub


    Private Sub OnLoad(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub LoadLocations()

    End Sub

    Private Sub OnLocationsEvent(sender As Object, e As EventArgs)

    End Sub

    Private Sub OnCommandEvent(sender As Object, e As EventArgs)

    End Sub
End Class
