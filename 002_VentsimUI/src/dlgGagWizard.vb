' Sets up a gas wizard dialog on load. The second gas button appears only when the simulation's
' gas dictionary holds entries, and the quantity box gets its precision and range. The close
' button simply closes the form.
Imports VentsimObjects
Public Class dlgGagWizard
    Private m_isLoading As Boolean

    ''' <summary>
    ''' Runs on the form's Load event. The dictionary is checked for Nothing first, so Count is
    ''' never read on a missing dictionary.
    ''' </summary>
    Private Sub frmGragWizard_KeyDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Dont show the add control if we have no gas objects
        If VentilationSimulation._gasDictionary Is Nothing OrElse _
            VentilationSimulation._gasDictionary.Count = 0 Then
            Me.cmdGasType2.Visible = False
        Else
            Me.cmdGasType2.Visible = True
        End If

        'Gas Liberation Rate ------------------------
        Me.nmQuantity.DecimalPlaces = HIGH_PRECISION_DISPLAY
        Me.nmQuantity.Minimum = 0
        Me.nmQuantity.Maximum = 9999999999

    End Sub

    Public Function UpdateValues(ByVal reportError As Boolean) As Boolean
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub nmQuantity_ValueChanged(sender As Object, e As EventArgs) Handles nmQuantity.ValueChanged
        ' Like the gas list handler below, this exits at once while m_isLoading is True.
        If m_isLoading Then Exit Sub

    End Sub

    Private Sub SetupAllTimes()

    End Sub


    Private Function DelayInSeconds(ByVal combo As ComboBox, ByVal delayType As Integer) As Integer
        Return 0
    End Function

    Private Sub cmbGasList1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGasList1.SelectedIndexChanged
        If m_isLoading Then Exit Sub


    End Sub


End Class
