Imports System.Windows.Forms
Imports Xunit
Imports VentsimUI
Imports VentsimObjects

Namespace UI.DevExpressDialogs
    ''' <summary>The macro status and configure-macro dialogs.</summary>
    Public Class MacroTests

        ''' <summary>
        ''' Each command gets a 16 by 16 bitmap as its Type, and its current and set-point numbers
        ''' are wrapped in ConnectValue objects. A test can therefore give a current text, a number,
        ''' or both.
        ''' </summary>
        Private Shared Function Cmd(id As Guid, name As String, current As String, value As Single, setpoint As Single) As ConnectCmd
            Return New ConnectCmd With {.deviceID = id, .Name = name, .Type = New System.Drawing.Bitmap(16, 16), .currentString = current,
                .currentvalue = New ConnectValue With {.value = value}, .setpointvalue = New ConnectValue With {.value = setpoint}}
        End Function

        <Fact>
        Public Sub PrepareMacroListsCommandsWithTheirGroupOrderAndNodeIndex()
            Dim a = Guid.NewGuid(), b = Guid.NewGuid(), c = Guid.NewGuid()
            ' The shared node index lists c, a, b. A device's expected DeviceIndex is its position
            ' there: a is 1, b is 2, c is 0.
            VentSimModel.Node = New NodeIndex With {.ids = New List(Of Guid) From {c, a, b}}
            ' Each inner list is one group. The Order column numbers groups from 1, so both
            ' commands of the first group read "1" and the door command reads "2".
            Dim macro As New ConnectMacro With {.DevicesAndCommands = New List(Of List(Of ConnectCmd)) From {
                New List(Of ConnectCmd) From {Cmd(a, "Main fan", "On", 1, 0), Cmd(b, "Booster", "", 40, 55)},
                New List(Of ConnectCmd) From {Cmd(c, "Door 2", Nothing, 0, 1)}}}
            Using form As New MacroStatus(New VentSimModel, macro, Nothing)
                form.Show()
                form.PrepareMacro()
                ' DoEvents lets pending window messages run before the grid is read.
                Application.DoEvents()
                Dim grid = form.MacroGrid
                Assert.Equal(3, grid.Rows.Count)
                Assert.Equal({"1", "1", "2"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Order").Value)))
                Assert.Equal({1, 2, 0}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("DeviceIndex").Value)))
                Assert.Equal("", CStr(grid.Rows(0).Cells("AirwayIndex").Value))
                ' the current value shows as its text when it has one
                Assert.Equal("On", CStr(grid.Rows(0).Cells("Current").Value))
                ' The Booster's current text is empty, so its number 40 shows instead. Its
                ' set-point 55 is checked the same way.
                Assert.Equal(40.0F, CSng(grid.Rows(1).Cells("Current").Value))
                Assert.Equal(55.0F, CSng(grid.Rows(1).Cells("SetPoint").Value))
                ' The row's Tag holds the device's Guid, not its index.
                Assert.Equal(b, grid.Rows(1).Tag)
            End Using
        End Sub

        <Theory>
        <InlineData(True)>
        <InlineData(False)>
        Public Sub ExecuteMarksRowsRunningOnlyWithAnExplorerToRunIt(withExplorer As Boolean)
            Dim macro As New ConnectMacro With {.DevicesAndCommands = New List(Of List(Of ConnectCmd)) From {
                New List(Of ConnectCmd) From {Cmd(Guid.NewGuid(), "Main fan", "", 0, 1)}}}
            ' The explorer is created in both cases but handed to the form only when withExplorer
            ' is True. Without it, clicking Execute leaves the Status cell empty.
            Using explorer As New ModelExplorer(), form As New MacroStatus(New VentSimModel, macro, If(withExplorer, explorer, Nothing))
                form.Show()
                form.PrepareMacro()
                form.ExecuteMacro.PerformClick()
                Assert.Equal(If(withExplorer, "Running", ""), CStr(form.MacroGrid.Rows(0).Cells("Status").Value))
            End Using
        End Sub

        <Theory>
        <InlineData(True)>
        <InlineData(False)>
        Public Sub ConfigureMacroMakesANewMacroOrClosesWhenNoneMayBeAdded(addNew As Boolean)
            Using form As New ConfigureMacro()
                ' AddNew is set before Show. When it is False and no macro has been given, the
                ' form is expected to close on showing, so it is neither visible nor holding a
                ' macro.
                form.ConnetMacros1.AddNew = addNew
                form.Show()
                Application.DoEvents()
                Assert.Equal(addNew, form.Visible)
                Assert.Equal(addNew, form.ConnetMacros1.Macro IsNot Nothing)
                ' the check box on the form starts the macro control showing every instance
                Assert.True(form.ConnetMacros1.ShowAll)
            End Using
        End Sub

        <Fact>
        Public Sub ConfigureMacroConfiguresTheMacroItIsGiven()
            Dim macro As New ConnectMacro With {.DevicesAndCommands = New List(Of List(Of ConnectCmd))}
            ' A macro supplied through the Macro property reaches the control as the same instance
            ' (Assert.Same), so the control works on the caller's object.
            Using form As New ConfigureMacro() With {.Macro = macro}
                form.ConnetMacros1.AddNew = False
                form.Show()
                Application.DoEvents()
                Assert.True(form.Visible)
                Assert.Same(macro, form.ConnetMacros1.Macro)
            End Using
        End Sub

    End Class
End Namespace
