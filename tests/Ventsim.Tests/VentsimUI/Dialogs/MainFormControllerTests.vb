Imports Xunit
Imports VentsimUI
Imports QualaTro

Namespace Dialogs

    ''' <summary>The main window's controller: the true position the status bar shows, and its release.</summary>
    <Collection("MainWindow")>
    Public Class MainFormControllerTests

        ' With no edit selection the status bar's true position is the origin; with one it is the
        ' offset the tool box holds.
        <Fact>
        Public Sub StatusBarShowsTheToolOffsetOnlyWhileSomethingIsSelected()
            TheApp = New VentsimApplication()
            TheApp.Tools.TrueOffset = New vectordbl3(1.5, -2, 300)
            Using main As New Global.Ventsim.frmMainForm()
                Dim controller = main.Controller
                Assert.Equal(New vectordbl3(0, 0, 0), controller.StatusBarCoordsTruePos)
                controller.editSelection = New List(Of Integer) From {4}
                Assert.Equal(New vectordbl3(1.5, -2, 300), controller.StatusBarCoordsTruePos)
            End Using
        End Sub

        ' Disposing releases the timers it holds, and a second Dispose does nothing.
        <Fact>
        Public Sub DisposeReleasesItsTimersOnce()
            Dim controller As New MainFormController With {.TimerAutoSave = New Timer()}
            Dim released As Integer
            AddHandler controller.TimerAutoSave.Disposed, Sub() released += 1
            controller.Dispose()
            controller.Dispose()
            Assert.Equal(1, released)
        End Sub

    End Class

End Namespace
