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

        ' With the model the program starts with, the sheet opens empty, and a second sheet on the
        ' same view has the same columns as the first.
        <Fact>
        Public Sub SpreadsheetOpensEmptyTwiceWithItsColumns()
            TheApp = New VentsimApplication()
            Try
                Using form As frmMainForm = Global.Ventsim.My.MyProject.Forms.frmMainForm
                    form.Show()
                    form.SpreadsheetToolStripMenuItem.PerformClick()
                    form.SpreadsheetToolStripMenuItem.PerformClick()
                    Dim sheets = form.OwnedForms.OfType(Of Spreadsheet)().ToList()
                    Dim tables = sheets.Select(Function(s) DirectCast(s.Controls.Find("gridControl", True).Single(), DevExpress.XtraGrid.GridControl).DataSource)
                    Assert.Equal({"0 rows 3 columns", "0 rows 3 columns"}, tables.Select(Function(t) $"{t.Rows.Count} rows {t.Columns.Count} columns"))
                    sheets.ForEach(Sub(s) s.Close())
                End Using
            Finally
                TheApp = New VentsimApplication()
            End Try
        End Sub

    End Class

End Namespace
