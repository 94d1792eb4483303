Imports Xunit
Imports Ventsim

Namespace Ventsim.Dialogs

    ''' <summary>The check-box tree filter of frmSelect.</summary>
    <Collection("MainWindow")>
    Public Class SelectTreeTests

        ' Root > groups in frmSelect.t order: Values holds two values, Node holds air types and
        ' levels.
        Private Shared Function Filter() As frmSelect
            Dim f As New frmSelect()
            Dim root As New TreeNode("Root")
            f.TreeView.Nodes.Add(root)
            For Each group In {"0 -", "1 Values", "2 Node", "3 Airway", "4 Free"}
                root.Nodes.Add(group, group)
            Next
            root.Nodes(1).Nodes.Add(New TreeNodeEx("Quantity", "Quantity", 1))
            root.Nodes(1).Nodes.Add(New TreeNodeEx("Velocity", "Velocity", 2))
            For Each groupIndex In {2, 3}
                Dim g = root.Nodes(groupIndex)
                g.Nodes.Add("0 -", "0 -")
                g.Nodes.Add("AirTypes", "1 Air types").Nodes.AddRange({New TreeNodeEx("Intake", "Intake", 1), New TreeNodeEx("Return", "Return", 2)})
                g.Nodes.Add("Levels", "2 Levels").Nodes.AddRange({New TreeNodeEx("L1", "L1", 1), New TreeNodeEx("L2", "L2", 2)})
            Next
            f.setNames()
            Return f
        End Function

        ' Checked values, air types and levels give one text per value for each checked pair,
        ' and one graphic per pair; the check states are saved as they change.
        <Fact>
        Public Sub CheckedNodesFilterTheTexts()
            Using f = Filter()
                Dim node = f.TreeView.Nodes(0).Nodes(2)
                f.TreeView.Nodes(0).Nodes(1).Nodes(0).Checked = True
                node.Nodes(1).Nodes(1).Checked = True
                node.Nodes(2).Nodes(0).Checked = True
                f.updateGraphics()
                Assert.Equal({"Quantity|Return|L1"}, f.textString)
                Assert.Equal({"Levels|Return|L1"}, f.graphicString)
                Assert.Equal({"1 Values"}, f.viewString)
                Assert.True(ArrTreeViewData(frmSelect.t.Values).Values(1))
                Assert.True(ArrTreeViewData(frmSelect.t.Node).Values(frmSelect.c.airType * maxLevels + 2))
                Assert.False(ArrTreeViewData(frmSelect.t.Node).Values(frmSelect.c.level * maxLevels + 2))
            End Using
        End Sub

        ' With Free checked nothing is filtered: one blank graphic and no texts.
        <Fact>
        Public Sub FreeGroupTurnsTheFilterOff()
            Using f = Filter()
                f.TreeView.Nodes(0).Nodes(4).Checked = True
                f.updateGraphics()
                Assert.Equal(1, f.graphicString.Length)
                Assert.Empty(f.textString)
            End Using
        End Sub

        ' Ticking the root ticks the groups under it and their children; clearing it clears them.
        <Fact>
        Public Sub RootTicksAndClearsTheGroups()
            Using f = Filter()
                Dim root = f.TreeView.Nodes(0)
                root.Checked = True
                Assert.True(root.Nodes(2).Checked AndAlso root.Nodes(3).Nodes(1).Checked AndAlso root.Nodes(1).Nodes(0).Checked)
                root.Checked = False
                Assert.Equal(0, root.Nodes(2).GetAllCheckStatus())
            End Using
        End Sub

        ' Saved states come back into the tree, a group's own state from its first slot; Show
        ' all checks everything, and a second Show all unchecks it.
        <Fact>
        Public Sub SavedStatesLoadAndShowAllToggles()
            Using f = Filter()
                For Each s In ArrTreeViewData
                    Array.Clear(s.Values, 0, s.Values.Length)
                Next
                ArrTreeViewData(frmSelect.t.Airway).Values(0) = True
                ArrTreeViewData(frmSelect.t.Airway).Values(frmSelect.c.level * maxLevels + 2) = True
                f.LoadTreeData()
                Dim airway = f.TreeView.Nodes(0).Nodes(3)
                Assert.True(airway.Checked)
                Assert.True(airway.Nodes(2).Nodes(1).Checked)
                Assert.False(airway.Nodes(2).Nodes(0).Checked)
                Assert.False(f.TreeView.Nodes(0).Nodes(1).Checked)
                f.ShowAllToolStripMenuItem.PerformClick()
                Assert.Equal(2, f.TreeView.Nodes(0).GetAllCheckStatus())
                f.ShowAllToolStripMenuItem.PerformClick()
                Assert.Equal(0, f.TreeView.Nodes(0).GetAllCheckStatus())
            End Using
        End Sub

    End Class

End Namespace
