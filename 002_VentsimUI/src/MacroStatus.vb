' Shows a connect macro's device commands in a grid and runs the macro through the parent model
' explorer. PrepareMacro fills one row per command and numbers the rows by command group. The
' execute handlers mark the rows and hand the macro to the explorer. UpdateMacroProgress writes a
' device's values and its Completed or Error status into the matching row.
Imports QualaTro
Imports QualaTro.VentsimDevices
Imports VentsimNoteForms.VentsimNoteForms
Imports VentsimObjects

Public Class MacroStatus
    Dim ConnectMacroToRun As ConnectMacro
    Dim parentExplorer As ModelExplorer
    Private Shared Logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger
    ''' <summary>
    ''' Keeps the macro and explorer for the click handlers; the grid stays empty until PrepareMacro
    ''' is called.
    ''' </summary>
    Public Sub New(ByRef ParentOM As VentSimModel, ByRef MacroToRun As ConnectMacro, ByRef modelExplorer As ModelExplorer)
        ConnectMacroToRun = MacroToRun
        Me.parentExplorer = modelExplorer
        InitializeComponent()
    End Sub

    Public Sub PrepareMacro()

        ' A missing macro or command list returns before the grid is cleared, so any existing rows
        ' stay.
        If ConnectMacroToRun Is Nothing OrElse ConnectMacroToRun.DevicesAndCommands Is Nothing Then
            Return
        End If
        ' Adding rows is switched on while filling and switched off once any row has been added.
        MacroGrid.AllowUserToAddRows = True
        MacroGrid.Rows.Clear()
        ' orderno counts groups, not commands: groups of 2 and 3 commands give orders 1, 1, 2, 2,
        ' 2.
        Dim orderno As Integer = 1
        Dim cmd_groups1 = ConnectMacroToRun.DevicesAndCommands
        For Each gp In cmd_groups1
            For Each obj In gp
                Dim res As Guid = obj.deviceID
                ' The node index is looked up from the command's device ID and stored with the
                ' row.
                Dim index As Integer = VentSimModel.Node.IndexForID(res)
                AddMacroRow(ConnectMacroToRun.AirwaywiseMacro, res, index, obj.Name, obj.Type, obj.currentString, obj.currentvalue.value, obj.setpointvalue.value, orderno.ToString())
                MacroGrid.AllowUserToAddRows = False
            Next
            orderno += 1
        Next
    End Sub

    Private Sub ExecuteMacro_Click(sender As Object, e As EventArgs) Handles ExecuteMacro.Click
        If parentExplorer IsNot Nothing Then
            ' Rows are marked Running before the explorer executes the macro.
            Running()
            parentExplorer.ExecuteMacro(ConnectMacroToRun)
        End If
    End Sub
    Private Sub Running()
        ' Cells(8) is the status column, also written by UpdateMacroProgress.
        For i As Integer = 0 To MacroGrid.Rows.Count - 1
            MacroGrid.Rows.Item(i).Cells(8).Value = "Running"
        Next
    End Sub
    Private Sub UpdateMacroProgress(deviceID As Guid)
        Dim currentDevice As ConnectCmd = Nothing
        For Each gp In cmd_groups
            For Each obj In gp
                If obj.deviceID = deviceID Then
                    currentDevice = obj
                    Exit For
                End If
            Next
        Next
        For i = 0 To MacroGrid.Rows.Count - 1
            ' Rows are matched on the device name in Cells(3); the status is Completed only when
            ' the current value equals the setpoint, otherwise Error.
            If MacroGrid.Rows.Item(i).Cells(3).Value.Equals(currentDevice.Name) Then
                MacroGrid.Rows.Item(i).Cells(5).Value = currentDevice.currentvalue
                MacroGrid.Rows.Item(i).Cells(6).Value = currentDevice.setpointvalue
                If currentDevice.currentvalue = currentDevice.setpointvalue Then
                    MacroGrid.Rows.Item(i).Cells(8).Value = "Completed"
                Else
                    MacroGrid.Rows.Item(i).Cells(8).Value = "Error"
                End If
            End If
        Next
    End Sub

    Private Sub CloseForm_Click(sender As Object, e As EventArgs) Handles CloseForm.Click
    End Sub

    Private Sub MacroGrid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MacroGrid.CellContentClick

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If parentExplorer IsNot Nothing Then
            ' Runs without waiting for completion and closes the form at once, so no progress is
            ' shown in this grid.
            ConnectMacroToRun.WaitForCompletion = False
            parentExplorer.ExecuteMacro(ConnectMacroToRun)
        End If
        Close()
    End Sub

    Private Sub MacroGrid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles MacroGrid.CellDoubleClick
    End Sub
End Class
