Imports System.Windows.Forms
Imports Xunit

Namespace Settings
    ''' <summary>The defaults editor's grid shows defaultClass, with the units' names; Edit > Options' rows.</summary>
    Public Class DefaultsEditorTests

        <Fact>
        Public Sub EditorShowsTheDefaultsWithUnitSystemName()
            Dim owner As New Form
            Dim editor As New frmDefaults
            editor.Show()
            editor.SetGrid("&Settings", owner)

            Assert.EndsWith("(Settings)", editor.Text)
            Assert.Same(owner, setForm)
            Dim defaults = Assert.IsType(Of GlobalizedPropertyGrid.defaultClass)(editor.PropertyGrid.SelectedObject)
            Assert.NotNull(defaults.Environment)
            Dim root As GridItem = editor.PropertyGrid.SelectedGridItem
            While root.Parent IsNot Nothing
                root = root.Parent
            End While
            Dim unitRow = Rows(root).First(Function(r) r.Label = "UnitType")
            Assert.Equal("SI_Metric", unitRow.PropertyDescriptor.Converter.ConvertToString(unitRow.Value))

            editor.Close()
            Assert.Null(setForm)
        End Sub

        <Fact>
        Public Sub NoWindowLeavesTheGridAsItWas()
            Dim editor As New frmDefaults
            editor.SetGrid("Settings", Nothing)
            Assert.Null(editor.PropertyGrid.SelectedObject)
            editor.Dispose()
        End Sub

        ' Edit > Options, elevation 1200 set on its grid row as typing does: stored, the
        ' program stays up and the surface pressure is recalculated.
        <Fact>
        Public Sub ElevationEditRecalculatesThePressure()
            SetInOptions("SurfaceElevationSeaLevel", "1200")
            Assert.Equal(87.716, VentsimUI.gSimEnvironment.baseBarometrickPa, 3)
            VentsimUI.gSimEnvironment.RESET()
        End Sub

        ' Elevation -5 shows its message to the user, and the elevation stays as it was.
        <Fact>
        Public Sub NegativeElevationShowsItsMessageAndKeepsTheValue()
            VentsimUI.gSimEnvironment.elevationAboveSealevel = 120
            Dim shown = ShownMessages(Sub() SetInOptions("SurfaceElevationSeaLevel", "-5"))
            Assert.Equal({"Invalid Entry : Entry Expects Value >= 0"}, shown)
            Assert.Equal(120.0, VentsimUI.gSimEnvironment.elevationAboveSealevel)
            VentsimUI.gSimEnvironment.RESET()
        End Sub

        ' The lapse rate typed is kept: 0.0098 K/m at 1200 m gives 87.63 kPa (0.0065 gives 87.716).
        <Fact>
        Public Sub LapseRateSetsThePressure()
            SetInOptions("SurfaceAtmosphericLapseRate", "0.0098", "SurfaceElevationSeaLevel", "1200")
            Assert.Equal(87.63, VentsimUI.gSimEnvironment.baseBarometrickPa, 2)
            VentsimUI.gSimEnvironment.RESET()
        End Sub

        ''' <summary>Opens Edit > Options and sets each labelled row to the value after it, in order, as typing does.</summary>
        Private Shared Sub SetInOptions(ParamArray labelsAndValues() As String)
            Using main As New frmMainForm()
                main.Show()
                main.OptionsToolStripMenuItem.PerformClick()
                Dim editor = Application.OpenForms.OfType(Of frmDefaults)().Single()
                Dim root As GridItem = editor.PropertyGrid.SelectedGridItem
                While root.Parent IsNot Nothing
                    root = root.Parent
                End While
                For i = 0 To labelsAndValues.Length - 1 Step 2
                    Dim row = Rows(root).First(Function(r) r.Label = labelsAndValues(i))
                    row.GetType().GetMethod("SetValue").Invoke(row, New Object() {labelsAndValues(i + 1), Nothing})
                Next
                editor.Close()
            End Using
        End Sub

        Private Shared Iterator Function Rows(item As GridItem) As IEnumerable(Of GridItem)
            For Each child As GridItem In item.GridItems
                Yield child
                For Each r In Rows(child)
                    Yield r
                Next
            Next
        End Function

    End Class
End Namespace
