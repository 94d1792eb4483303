' Sets up a dialog for adding a new ventlog station or editing an existing one. The constructor
' keeps the shared drop-down DataSet and chooses INSERT or UPDATE mode; UPDATE mode also records
' the station ID and loads that station's data. A New action clears the entry fields for another
' station without closing the dialog, and OK closes it.
Imports NLog

Public Class frmNewVentlogStation

#Region "Fields"

    Private tblVentlogDropDowns As DataSet
    Private changingStation As DataSet
    Private StationUpdateType As String
    Private selectedStationID As Integer
    Private passedParentDirection As Single
    Private passedParentDip As Single
    Private passedStationDirection As Single
    Private passedStationDip As Single
    Private passedLastStationDip As Single
    Private passedLastStationDirection As Single
    Private passedLastStationLength As Single
    Private passedCwDirection As Single
    Private passedCwDip As Single
    Private passedCwLength As Single
    Private isStationConnection As Boolean
    Private passedParentID As Integer
    Private Shared Logger As NLog.Logger = LogManager.GetCurrentClassLogger

#End Region 'Fields

#Region "Methods"

    Private Sub btnNew_Click(sender As Object, e As EventArgs)

        ' Fields are cleared only once a station name has been typed; with an empty name the form
        ' is left as it is.
        If NewStationName.Text.Length > 0 Then
            'need to clear the textboxes
            NewStationName.Text = ""
            NewDescription.Text = ""
            NewLocation.Text = ""
            NewGroup.Text = ""
            NewLevel.Text = ""
            StopeVal.Text = ""
            GridVal.Text = ""
            DriveVal.Text = ""
            TempVal.Checked = False
            RecordedByCombo.Text = ""
            Me.NewStationName.Focus()
            ' None keeps a modal dialog open after the click, so the user can enter the next
            ' station.
            Me.DialogResult = DialogResult.None
            Me.isStationConnection = True
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Me.Close()

    End Sub

    Public Sub New(ConnStringVal As String, VentsimIndexVal As Integer, ByRef DropDownLists As DataSet, Optional changingExistingStation As Boolean = False, Optional CurrentStationID As Integer = 0)
        InitializeComponent()

        Me.tblVentlogDropDowns = DropDownLists

        ' The StationUpdateType string stored here records which mode the form is in.
        If changingExistingStation = True Then
            Me.changingStation = DropDownLists
            Me.selectedStationID = CurrentStationID
            Me.StationUpdateType = "UPDATE"

            'load the existing data
            FillStationInfo(CurrentStationID, DropDownLists)
        Else
            Me.StationUpdateType = "INSERT"
            'Add a new station.
        End If

    End Sub

#End Region 'Methods
End Class
