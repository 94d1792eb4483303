' Declares a dialog class whose members fall into two regions: fire setup routines that work with
' combo boxes and typeHeatEvent values, and handlers for clicks and check changes on dialog items.
Imports QualaTro
Public Class dlgFireWizard

    Private mbEventLoad As Boolean
    Private iEventCount As Integer
    Private iStartTime As Integer
    Private iVolume As Integer

    Private Sub dlgFireWizard_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Returns True whatever reportError holds, so a caller checking the result always sees
    ''' success.
    ''' </summary>
    Public Function UpdateValues(reportError As Boolean) As Boolean

        Return True
    End Function


#Region "Fire Setup"
    Private Sub EvaluateFirePSE(ByVal cmbBox As ComboBox)
    End Sub
    Private Sub EvaluateFire(ByVal cmbBox As ComboBox)
    End Sub
    Private Sub PrintFire(ByVal Event1 As typeHeatEvent, ByVal Event2 As typeHeatEvent, ByVal Event3 As typeHeatEvent)
    End Sub

    Private Sub Eye_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Trash_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Collapse_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub UpdateTheFireLists()
    End Sub
    ''' <summary>
    ''' Returns 0 for every combo box, index and Guid passed in, so a caller adding to a count gains
    ''' nothing from this call.
    ''' </summary>
    Private Function AddFireCount(ByVal myCMB As ComboBox, ByVal xIndex As Integer, ByVal actCode As Guid) As Integer

        Return 0
    End Function

#End Region

#Region "Dialog Item clicks"
    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub btnRemoveFuel_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub chkO2Constrained_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

#End Region


End Class
