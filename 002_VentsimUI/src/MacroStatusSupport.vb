Imports VentsimObjects

Partial Public Class MacroStatus
    ''' <summary>The command groups of the macro shown.</summary>
    Private ReadOnly Property cmd_groups As List(Of List(Of ConnectCmd))
        Get
            Return ConnectMacroToRun.DevicesAndCommands
        End Get
    End Property

    ''' <summary>
    ''' Adds a command's row: its index under Airway Index for a macro by airway, else under Index;
    ''' the picture of its device's type; the current value as its text when it has one; Delay and
    ''' Status empty. The row's tag is the device's identifier.
    ''' </summary>
    Private Sub AddMacroRow(airwaywise As Boolean, deviceID As Guid, index As Integer, name As String, type As System.Drawing.Image,
                            currentString As String, current As Single, setpoint As Single, order As String)
        Dim row As Integer = MacroGrid.Rows.Add(If(airwaywise, CObj(index), ""), If(airwaywise, "", CObj(index)), order, name, type,
                                                If(String.IsNullOrEmpty(currentString), CObj(current), currentString), setpoint, "", "")
        MacroGrid.Rows(row).Tag = deviceID
    End Sub
End Class
