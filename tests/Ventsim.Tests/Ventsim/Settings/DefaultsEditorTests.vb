Imports System.Windows.Forms
Imports Xunit

Namespace Settings
    ''' <summary>J40: the defaults editor's grid shows defaultClass, with the units' names.</summary>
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

        ' J40, J13: Edit > Options, elevation 1200 set on its grid row as typing does: stored, the
        ' program stays up and the surface pressure is recalculated.
        <Fact>
        Public Sub ElevationEditRecalculatesThePressure()
            Using main As New frmMainForm()
                main.Show()
                main.OptionsToolStripMenuItem.PerformClick()
                Dim editor = Application.OpenForms.OfType(Of frmDefaults)().Single()
                Dim root As GridItem = editor.PropertyGrid.SelectedGridItem
                While root.Parent IsNot Nothing
                    root = root.Parent
                End While
                Dim row = Rows(root).First(Function(r) r.Label = "SurfaceElevationSeaLevel")
                row.GetType().GetMethod("SetValue").Invoke(row, New Object() {"1200", Nothing})
                Assert.Equal(87.716, VentsimUI.gSimEnvironment.baseBarometrickPa, 3)
                VentsimUI.gSimEnvironment.RESET()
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
