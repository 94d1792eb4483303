' Edits fan settings through a SyncFanPropertyPage passed to Initialise, and remembers the last
' fan state it was given so that RefreshFanState(state) skips repeats.
Imports ceometric.ComputationalGeometry
Imports ceometric.VectorGeometry
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid
Imports VentsimObjects
Imports VentsimGraph
Public Class FanEditControl
    ''' <summary>
    ''' Starts at 0, so a first RefreshFanState(0) counts as unchanged and returns at once.
    ''' </summary>
    Private _lastKnownFanState As Integer
    Private _fanPropertyPage As SyncFanPropertyPage
    Private _rowCount As Integer


#Region "Controls"
    Public Overloads Sub Initialise(fanPropertyPage As SyncFanPropertyPage)
        _fanPropertyPage = fanPropertyPage
    End Sub
    Private Sub FanEditControl_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

#End Region

#Region "Fan Status Code"

    Friend Sub RefreshFanState()
    End Sub

    Friend Sub RefreshFanState(state As Integer)

        ' After RefreshFanState(3), a second RefreshFanState(3) returns here, while
        ' RefreshFanState(4) passes and becomes the stored state.
        If state = _lastKnownFanState Then Return

        _lastKnownFanState = state

    End Sub
    Public Function GetFixQString(airwayNumber As Integer) As String()
        Return Nothing
    End Function
    ''' <summary>
    ''' The return type is Double, so Nothing reaches callers as 0.
    ''' </summary>
    Private Function GetTotalFanPressureString(a As VentsimObjects.Airway) As Double
        Return Nothing
    End Function

    Private Function GetFanPowerString(a As VentsimObjects.Airway, Optional unit As Boolean = True) As Double
        Return Nothing
    End Function

    Private Sub ViewOption_Changed(sender As Object, e As EventArgs)
    End Sub

    Public Sub RefreshForRowCount(rowCount As Integer)
    End Sub
#End Region

End Class
