Imports System.Windows.Forms
Imports Xunit
Imports VentsimUI

Namespace UI.DevExpressDialogs
    ''' <summary>The spreadsheet's table of airways and its saved views.</summary>
    Public Class SpreadsheetTests
        Implements IDisposable

        ''' <summary>
        ''' xUnit builds a new instance for each test, so every test starts from a fresh
        ''' application. Its model has scenario 7 with airways 3 and 4, and scenario 9 with airway
        ''' 5.
        ''' </summary>
        Public Sub New()
            TheApp = New VentsimApplication()
            Dim first As New cScenario With {.ScenarioRef = 7}
            first.collectAirwayObjects.Add(3, New Dictionary(Of String, Object) From {{"Name", "Drive A"}, {"Quantity", 12.5}})
            first.collectAirwayObjects.Add(4, New Dictionary(Of String, Object) From {{"Name", "Shaft"}, {"Quantity", 80}})
            Dim second As New cScenario With {.ScenarioRef = 9}
            ' Airway 5 has no Quantity entry, which is why its Quantity cell is expected to read
            ' an empty string.
            second.collectAirwayObjects.Add(5, New Dictionary(Of String, Object) From {{"Name", "Ramp"}})
            TheApp.CurrentModel.Scenarios.AddRange({first, second})
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Replacing TheApp again after each test keeps this model and any selection a test
            ' made from reaching later tests.
            TheApp = New VentsimApplication()
        End Sub

        Private Shared Function Columns(ParamArray names As String()) As List(Of SpreadSheetColumn)
            ' Ordinals are numbered from 3 in the order the names are given: Name gets 3, the next
            ' name 4, and so on.
            Return names.Select(Function(n, i) New SpreadSheetColumn(n, True) With {.Ordinal = i + 3}).ToList()
        End Function

        Private Shared Function ViewOf(form As Spreadsheet) As DevExpress.XtraGrid.Views.Grid.GridView
            ' The grid is looked up by name at any depth. Single fails the test if there is no
            ' such control or more than one.
            Return DirectCast(form.Controls.Find("gridControl", True).Single(), DevExpress.XtraGrid.GridControl).MainView
        End Function

        <Fact>
        Public Sub TableListsTheModelsAirwaysByScenarioWithTheirColumns()
            ' Three airways across the two scenarios give three rows. Cell values come back as
            ' strings: 80 reads "80" and a missing Quantity reads "".
            Using form As New Spreadsheet
                form.BuildSpreadSheet(Columns("Name", "Quantity"), "")
                Dim view = ViewOf(form)
                Assert.Equal(3, view.RowCount)
                Assert.Equal({"Row", "Airway", "Display", "Name", "Quantity"},
                             view.Columns.OrderBy(Function(c) c.VisibleIndex).Select(Function(c) c.FieldName).ToArray())
                Assert.Equal("4", view.GetRowCellValue(1, "Airway"))
                Assert.Equal("80", view.GetRowCellValue(1, "Quantity"))
                Assert.Equal("Ramp", view.GetRowCellValue(2, "Name"))
                Assert.Equal("", view.GetRowCellValue(2, "Quantity"))
            End Using
        End Sub

        <Fact>
        Public Sub OnlySelectedAirwaysAreListedAndTheFilterKeepsMatchingRows()
            ' The selection is added as 5 then 3, but the rows are expected in model order, with
            ' Drive A before Ramp.
            TheApp.CurrentModel.SelectedAirways.AddRange({5, 3})
            Using form As New Spreadsheet
                form.BuildSpreadSheet(Columns("Name"), "")
                Dim view = ViewOf(form)
                Assert.Equal({"Drive A", "Ramp"}, {view.GetRowCellValue(0, "Name"), view.GetRowCellValue(1, "Name")})
                ' Rebuilding with a filter string keeps only Ramp, and the Airway column then
                ' reads "5".
                form.BuildSpreadSheet(Columns("Name"), "Name = 'Ramp'")
                Assert.Equal(1, view.RowCount)
                Assert.Equal("5", view.GetRowCellValue(0, "Airway"))
            End Using
        End Sub

        <Fact>
        Public Sub SavedViewKeepsNameFilterAndLayoutAndBuildsAgain()
            Using form As New Spreadsheet
                ' The filter keeps only Shaft, whose Quantity is 80. Hiding Quantity before saving
                ' checks that the saved view stores column visibility along with the filter.
                form.BuildSpreadSheet(Columns("Name", "Quantity"), "Quantity = '80'")
                ViewOf(form).Columns.ColumnByFieldName("Quantity").Visible = False
                form.NewSavedView("Shafts")
                Dim saved = form.GetView("Shafts")
                Assert.Equal("Quantity = '80'", saved.FilterString)
                Assert.False(saved.Columns.Single(Function(c) c.Name = "Quantity").Visible)
                ' Building from the saved view must restore both the filter (one row) and the
                ' hidden Quantity column.
                form.BuildSpreadSheet(saved)
                Dim view = ViewOf(form)
                Assert.Equal(1, view.RowCount)
                Assert.False(view.Columns.ColumnByFieldName("Quantity").Visible)
                Assert.Equal("Shaft", view.GetRowCellValue(0, "Name"))
            End Using
        End Sub

        ' A second table from the same column list has the columns and values of the first.
        <Fact>
        Public Sub SecondTableFromTheSameColumnsHasTheirValues()
            Dim utility As New SpreadSheetUtility(TheApp.SpreadSheet)
            Dim list = Columns("Name")
            ' The same utility and column list are used twice. The second table must still have
            ' the first one's columns, and row 1 is airway 5, Ramp.
            Dim first = utility.GetDataTable({3, 5}, list, -1)
            Dim second = utility.GetDataTable({3, 5}, list, -1)
            Assert.Equal(first.Columns.Count, second.Columns.Count)
            Assert.Equal("Ramp", second.Rows(1)("Name"))
        End Sub

        <Theory>
        <InlineData(4, 0, True, 0)>
        <InlineData(4, 0, False, 2)>
        <InlineData(5, 0, True, 0)>
        <InlineData(6, 9, False, 2)>
        <InlineData(6, 8, True, 0)>
        Public Sub ColumnSelectionIsReadByDataTypeOrByPosition(dataType As Integer, position As Integer, visible As Boolean, expected As Integer)
            ' One column has a single data type (4). The other has data type 5 and shows several
            ' types at position 9. Across the five cases, every visible column is expected to give
            ' 0 and every hidden one 2.
            Dim oneType As New SpreadSheetColumn("Quantity", visible) With {.DataType = 4}
            Dim multiple As New SpreadSheetColumn("Gases", visible) With {.DataType = 5, .ShowMultipleDataTypes = True, .ShowMultiplepositions = New List(Of Integer) From {9}}
            Dim utility As New SpreadSheetUtility(TheApp.SpreadSheet) With {.Columns = New List(Of SpreadSheetColumn) From {oneType, multiple}}
            Assert.Equal(expected, utility.IsSelected(dataType, position))
        End Sub

        <Fact>
        Public Sub SelectAllAirwaysAddsEachListedAirwayOnceToTheModelSelection()
            ' Each airway gets RaKey equal to its own key and a point of (10, 20), filling the
            ' columns the grid is then built from.
            For Each airway In TheApp.CurrentModel.Scenarios.SelectMany(Function(sc) sc.collectAirwayObjects)
                airway.Value("RaKey") = airway.Key
                airway.Value("RaUPoint.X") = 10
                airway.Value("RaUPoint.Y") = 20
            Next
            Using form As New Spreadsheet
                form.BuildSpreadSheet(Columns("RaKey", "RaUPoint.X", "RaUPoint.Y"), "")
                form.SelectAllAirwaysToolStripMenuItem.PerformClick()
                ' The second click checks that a repeat adds no duplicates: the selection stays 3,
                ' 4, 5.
                form.SelectAllAirwaysToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal({3, 4, 5}, TheApp.CurrentModel.SelectedAirways)
            Assert.Equal(DataRangeOption.ShowAirways, TheApp.SpreadSheet.ActiveView.DataRangeOption)
        End Sub

        <Fact>
        Public Sub BuildWithoutColumnsLeavesTheGridEmpty()
            Using form As New Spreadsheet
                ' A column list of Nothing must leave an empty grid rather than throw.
                form.BuildSpreadSheet(Nothing, "")
                Assert.Equal(0, ViewOf(form).RowCount)
            End Using
        End Sub

        ' The selection kept when the state is saved is that of the rows' airways, not of the row
        ' positions: rows 2 and 3 hold airways 4 and 5.
        <Fact>
        Public Sub SavedSelectionGivesBackTheSelectedRowsAirways()
            For Each airway In TheApp.CurrentModel.Scenarios.SelectMany(Function(sc) sc.collectAirwayObjects)
                airway.Value("RaKey") = airway.Key
            Next
            Using form As New Spreadsheet
                form.BuildSpreadSheet(Columns("RaKey", "Name"), "")
                Dim grid = DirectCast(form.Controls.Find("gridControl", True).Single(), DevExpress.XtraGrid.GridControl)
                ' Clearing first ensures only the two rows selected here count.
                grid.ClearSelection()
                grid.Rows(1).Selected = True
                grid.Rows(2).Selected = True
                form.SaveStateSpreadsheet()
                form.GetLastSelectedAirways()
            End Using
            Assert.Equal({4, 5}, TheApp.CurrentModel.SelectedAirways)
        End Sub

        <Fact>
        Public Sub ClosingWithNoModelOpenClosesTheWindow()
            Using form As New Spreadsheet
                form.Show()
                ' The model is removed after Show, so the close runs with no model open and is
                ' expected to dispose the form.
                TheApp.CurrentModel = Nothing
                form.Close()
                Assert.True(form.IsDisposed)
            End Using
        End Sub

    End Class
End Namespace
