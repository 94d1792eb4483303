Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>Select floats beside the main window.</summary>
    <Collection("MainWindow")>
    Public Class SelectWindowTests

        ' The menu returns with Select shown, not modal, owned by the main window; a second click
        ' keeps the one window; closed, the menu opens a new one with the model's levels and the
        ' tick made in the first. (Were it modal, the queued call closes it so the test ends.)
        <Fact>
        Public Sub SelectIsNotModalAndKeepsOneWindow()
            VentsimUI.MapWin.ModelFile.Levels = {New VentsimObjects.Level With {.name = "L1"}}
            Try
                Using main As New frmMainForm()
                    main.Show()
                    main.BeginInvoke(Sub() Application.OpenForms.OfType(Of frmSelect)().FirstOrDefault(Function(s) s.Modal)?.Close())
                    main.SelectToolStripMenuItem.PerformClick()
                    Application.DoEvents()
                    Dim f = Application.OpenForms.OfType(Of frmSelect)().Single()
                    Assert.True(f.Visible AndAlso Not f.Modal)
                    Assert.Same(main, f.Owner)
                    f.TreeView.Nodes(0).Nodes(frmSelect.t.Node).Checked = True
                    main.SelectToolStripMenuItem.PerformClick()
                    Assert.Same(f, Application.OpenForms.OfType(Of frmSelect)().Single())
                    f.Close()
                    main.SelectToolStripMenuItem.PerformClick()
                    Dim g = Application.OpenForms.OfType(Of frmSelect)().Single()
                    Dim node = g.TreeView.Nodes(0).Nodes(frmSelect.t.Node)
                    Assert.Equal("L1 True", $"{node.Nodes(frmSelect.c.level).Nodes(0).Text} {node.Checked}")
                    g.Dispose()
                End Using
            Finally
                VentsimUI.MapWin = New VentsimUI.ModelWindow()
                Array.Clear(ArrTreeViewData(frmSelect.t.Node).Values, 0, 1)
            End Try
        End Sub

    End Class

End Namespace
