Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The advanced selection dialog builds its lists and hides when closed.</summary>
    <Collection("MainWindow")>
    Public Class AdvancedSelectTests

        ' The connection, same-type and save-value lists fill their combo boxes in list order.
        <Fact>
        Public Sub ListsFillTheComboBoxes()
            Using f As New dlgAdvancedSelect()
                f.InitLists()
                Assert.Equal(10, f.ConnectonTypeComboBox2.Items.Count)
                Assert.Equal("Barrier/ Oneway", f.ConnectonTypeComboBox2.Items(1))
                Assert.Equal({"Size", "Colour", "Fan Type", "Shape", "Type"}, f.SameTypeComboBox3.Items.Cast(Of String)().ToArray())
                Assert.Equal({"Fan Type", "Shape", "Group", "Style"}, f.SaveValueComboBox4.Items.Cast(Of String)().ToArray())
                Assert.False(f.ExistingTextComboBox1.Enabled)
                f.DisableComboBoxes()
                Assert.False(f.SameTypeComboBox3.Enabled)
                f.EnableComboBoxes()
                Assert.True(f.SaveValueComboBox4.Enabled)
            End Using
        End Sub

        ' Esc closes the dialog as the user would: it is only hidden, marked Hidden, and can be
        ' shown again; Clear sets the view back to panning with nothing selected.
        <Fact>
        Public Sub EscHidesTheDialogAndClearResetsTheView()
            Using f As New dlgAdvancedSelect()
                f.InitLists()
                f.SelectionTypeComboBox1.Items.Add("Branches")
                f.Show()
                Global.Ventsim.CommonEvents.Form_KeyPress(f, New KeyPressEventArgs(ChrW(27)))
                Assert.True(f.Hidden)
                Assert.False(f.Visible)
                Assert.False(f.IsDisposed)
                Global.Ventsim.View.Doc.Selection.Add(4)
                f.ClearAll()
                Assert.Equal(Global.VentsimUI.userActionsTypes.panview, Global.Ventsim.View.Doc.UserAction)
                Assert.Empty(Global.Ventsim.View.Doc.Selection)
            End Using
        End Sub

        ' UnTick clears a ticked box and leaves an unticked one alone.
        <Fact>
        Public Sub UnTickClearsOnlyTickedBoxes()
            Using f As New dlgAdvancedSelect()
                Dim changes = 0
                AddHandler f.SameCheckBox2.CheckedChanged, Sub() changes += 1
                f.SameCheckBox2.Checked = True
                f.UnTick(f.SameCheckBox2)
                f.UnTick(f.SameCheckBox2)
                Assert.False(f.SameCheckBox2.Checked)
                Assert.Equal(2, changes)
            End Using
        End Sub

        ' Closed (only hidden) and shown again, the dialog starts over at the first selection type.
        <Fact>
        Public Sub ShownAgainStartsAtTheFirstSelectionType()
            Using f As New dlgAdvancedSelect()
                f.InitLists()
                f.Show()
                f.SelectionTypeComboBox1.SelectedIndex = 2
                f.Close()
                Assert.False(f.Visible)
                f.Show()
                Assert.Equal(0, f.SelectionTypeComboBox1.SelectedIndex)
            End Using
        End Sub

    End Class

End Namespace
