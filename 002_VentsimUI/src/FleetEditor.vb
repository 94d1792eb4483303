' Editor form that, while being built, finds one fleet by its ID in the form's own diesel fleet
' list and exposes it through the read-only Fleet property, raising a loading flag as it does so.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Columns
Imports VentsimObjects

Public Class FleetEditor
    ''' <summary>
    ''' Protected, so derived forms can check whether setup is still under way.
    ''' </summary>
    Protected IsLoading As Boolean

    Public Sub New(fleetId As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' The flag is raised before Fleet is assigned, so any code that checks it during setup
        ' sees the form as still loading.
        IsLoading = True
        ' SingleOrDefault leaves Fleet as Nothing when no fleet has this ID, and throws
        ' InvalidOperationException when two or more fleets share it.
        Me.Fleet = DieselFleets.SingleOrDefault(Function(a) a.ID = fleetId)
    End Sub

    Private Sub Init()

    End Sub

    ''' <summary>
    ''' A ReadOnly auto-property, so only the constructor or an initializer can assign it.
    ''' </summary>
    Public ReadOnly Property Fleet As Fleet

    ''' <summary>
    ''' Field initializers run before the constructor body, so the list already exists when the
    ''' constructor searches it. ReadOnly stops the reference from being replaced, but the list's
    ''' contents can still change.
    ''' </summary>
    Private ReadOnly DieselFleets As New List(Of Fleet)


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GetStandards()

    End Sub

    Private Sub InitLookupEdits()

    End Sub

    Private Sub InitGrids()


    End Sub

    Private Sub UpdateControlsEnabled()

    End Sub

    Private Sub cmbYear_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub spinEditFactor_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub gridView_CustomSummary(sender As Object, e As EventArgs)

    End Sub

    Private Sub TreeList_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs)

    End Sub

    Private Sub btnDeleteTrack_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnAddFleet_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub btnDuplicateFleet_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub rgVehicleType_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnSelectNone_Click(sender As Object, e As EventArgs)

    End Sub
End Class
