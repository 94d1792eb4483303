Imports System.Reflection
Imports Xunit

Namespace Ventsim.MainWindow

    ''' <summary>The error window hides rather than closes, and Delete clears what it marks.</summary>
    <Collection("MainWindow")>
    Public Class ErrorFormTests

        ' Delete in the list deselects everything, empties the graph's errors and hides the window;
        ' the view box flips the error display and asks for a redraw; closing only hides.
        <Fact>
        Public Sub DeleteClearsAndTheViewBoxFlipsTheDisplay()
            Dim f As New frmError()
            Try
                f.Show()
                f.CheckBox1.Checked = True
                Assert.True(errorDisplay)
                Assert.True(ControlForm.model.ReDrawPending)
                View.Doc.Selection.Add(3)
                mEcs.ErrorItems.Add(3)
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.errorList, {New KeyEventArgs(Keys.Delete)})
                Assert.Empty(View.Doc.Selection)
                Assert.Empty(mEcs.ErrorItems)
                Assert.False(f.Visible)
                f.Show()
                f.Close()
                Assert.False(f.IsDisposed)
                Assert.False(f.Visible)
            Finally
                f.CheckBox1.Checked = False
                f.Dispose()
            End Try
        End Sub

    End Class

End Namespace
