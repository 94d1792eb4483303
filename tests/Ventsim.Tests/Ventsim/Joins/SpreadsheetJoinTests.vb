Imports Xunit
Imports VentsimUI

Namespace Ventsim.Joins

    <Collection("MainWindow")>
    Public Class SpreadsheetJoinTests

        ' Tools > Spreadsheet opens the sheet beside the main window, built from the active view, and
        ' the window flag follows it: set while it is open, cleared when it closes.
        <Fact>
        Public Sub SpreadsheetMenuOpensTheSheetWhileTheFlagIsSet()
            TheApp = New VentsimApplication()
            Dim scenario As New cScenario With {.ScenarioRef = 1}
            scenario.collectAirwayObjects.Add(3, New Dictionary(Of String, Object) From {{"Name", "Drive A"}})
            TheApp.CurrentModel.Scenarios.Add(scenario)
            Try
                Using form As frmMainForm = Global.Ventsim.My.MyProject.Forms.frmMainForm
                    form.Show()
                    form.SpreadsheetToolStripMenuItem.PerformClick()
                    Dim sheet = form.OwnedForms.OfType(Of Spreadsheet)().Single()
                    Assert.True(TheApp.SpredsheetWindowIsCreated)
                    sheet.Close()
                    Assert.False(TheApp.SpredsheetWindowIsCreated)
                End Using
            Finally
                TheApp = New VentsimApplication()
            End Try
        End Sub

    End Class

End Namespace
