Imports System.Runtime.CompilerServices
Imports DevExpress.XtraGrid

''' <summary>
''' The program's state the spreadsheet window reads: its saved views, the open model and the
''' tool box.
''' </summary>
Public Module SpreadsheetApp

    Public TheApp As New VentsimApplication()

End Module

Public Class VentsimApplication

    ''' <summary>The spreadsheet's saved views, with the one in use.</summary>
    Public Property SpreadSheet As New SpreadSheetSettings()

    Public Property CurrentModel As New VentSimModel()

    Public ReadOnly Property Tools As New VentsimTools()

    ''' <summary>True while a spreadsheet window is open.</summary>
    Public Property SpredsheetWindowIsCreated As Boolean

End Class

Public Class VentsimTools

    ''' <summary>
    ''' How far, in true coordinates, the active tool has moved the edit selection; the status bar
    ''' shows it while there is an edit selection.
    ''' </summary>
    Public Property TrueOffset As QualaTro.vectordbl3

    ''' <summary>Unchecks the tool box's tools; no tool box is in this build, so there is none to uncheck.</summary>
    Public Sub SetToolBoxUnchecked()
    End Sub

End Class

''' <summary>
''' The model's scenarios as the spreadsheet sees them, each holding its airways with a value for
''' each column, and the airways the user has selected.
''' </summary>
Partial Public Class VentSimModel

    Public ReadOnly Property SelectedAirways As New List(Of Integer)

    Public ReadOnly Property Scenarios As New List(Of cScenario)

End Class

''' <summary>A scenario's entry in the list the spreadsheet walks.</summary>
Public Class clivgparams
    Public Property ScenarioRef As Integer
End Class

''' <summary>One scenario of the model: its airways by number, each with its column values by name.</summary>
Public Class cScenario
    Public Property ScenarioRef As Integer
    Public ReadOnly Property collectAirwayObjects As New Dictionary(Of Integer, Dictionary(Of String, Object))
End Class

''' <summary>Finds the model's scenarios by their reference.</summary>
Public Module PassScenarioPointer

    ''' <summary>The position of the scenario with this reference in the model, or -1.</summary>
    Public Function ScenarioGetIndex(scenarioRef As Integer) As Integer
        Return TheApp.CurrentModel.Scenarios.FindIndex(Function(s) s.ScenarioRef = scenarioRef)
    End Function

    Public Function ScenarioGetPtr(index As Integer) As cScenario
        Return TheApp.CurrentModel.Scenarios(index)
    End Function

End Module

''' <summary>
''' A column of the spreadsheet. A column made new has not yet been added to a table
''' (NewlyCreated), which the table builder clears when it adds it.
''' </summary>
Public Class SpreadSheetColumn

    Public Sub New(name As String, visible As Boolean)
        Me.Name = name
        Me.Visible = visible
    End Sub

    Public Property Name As String
    Public Property Visible As Boolean
    Public Property NewlyCreated As Boolean = True
    Public Property Ordinal As Integer
    Public Property DataType As Integer
    Public Property ShowMultipleDataTypes As Boolean
    Public Property ShowMultiplepositions As New List(Of Integer)

End Class

Public Enum DataRangeOption
    ShowAirways = 1
End Enum

''' <summary>A saved view of the spreadsheet: its columns, filter and expanded rows.</summary>
Public Class SpreadSheetSetting
    Public Property Name As String
    Public Property FilterString As String = ""
    Public Property Columns As New List(Of SpreadSheetColumn)
    Public Property ExpandedRows As List(Of String)
    Public Property DataRangeOption As DataRangeOption
End Class

''' <summary>The spreadsheet's saved views, the one in use, and the grid they are laid out on.</summary>
Public Class SpreadSheetSettings

    Public Sub New()
        ActiveView = New SpreadSheetSetting() With {.Name = "Default"}
        Views.Add(ActiveView)
    End Sub

    Public Property ActiveView As SpreadSheetSetting

    Public ReadOnly Property Views As New List(Of SpreadSheetSetting)

    ''' <summary>The grid the views were last saved from or restored to.</summary>
    Public Property Grid As GridControl

    Public Function GetView(viewName As String) As SpreadSheetSetting
        Return Views.FirstOrDefault(Function(v) v.Name = viewName)
    End Function

    ''' <summary>
    ''' Keeps the grid's columns, in their shown order and visibility, as the active view's columns.
    ''' </summary>
    Public Sub SaveGridControlLayout(gridControl As GridControl)
        Grid = gridControl
        Dim view = TryCast(gridControl.MainView, Views.Grid.GridView)
        If view Is Nothing OrElse ActiveView Is Nothing Then Return
        Dim saved As New List(Of SpreadSheetColumn)
        For Each column In view.Columns.OrderBy(Function(c) If(c.Visible, c.VisibleIndex, Integer.MaxValue))
            saved.Add(New SpreadSheetColumn(column.FieldName, column.Visible) With {.Ordinal = saved.Count})
        Next
        ActiveView.Columns = saved
    End Sub

    ''' <summary>Shows and hides the grid's columns as the active view saved them.</summary>
    Public Sub RestoreGridControlLayout(gridControl As GridControl)
        Grid = gridControl
        Dim view = TryCast(gridControl.MainView, Views.Grid.GridView)
        If view Is Nothing OrElse ActiveView Is Nothing Then Return
        For Each savedColumn In ActiveView.Columns
            Dim column = view.Columns.ColumnByFieldName(savedColumn.Name)
            If column IsNot Nothing Then column.Visible = savedColumn.Visible
        Next
    End Sub

End Class

''' <summary>The table side of the spreadsheet: builds its table from the model and filters it.</summary>
Partial Public Class SpreadSheetUtility

    Private ReadOnly _settings As SpreadSheetSettings
    Private rowindex As Integer
    Private AirwayIndex As Integer
    Private Displaycolumn As Integer
    Private ret As SpreadSheetColumn
    Private SpreadSheetInit As Boolean = True

    Public Sub New(settings As SpreadSheetSettings)
        _settings = settings
    End Sub

    ''' <summary>The filter last applied to the table.</summary>
    Public Property FilterString As String = ""

    Public Function GetViewSystem() As SpreadSheetSettings
        Return _settings
    End Function

    Public Sub BeginUpdate()
        _settings?.Grid?.SuspendLayout()
    End Sub

    Public Sub EndUpdate()
        _settings?.Grid?.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Builds the table of the model's selected airways (all airways when none is selected) with
    ''' these columns and shows it in the grid, each column where its ordinal puts it.
    ''' </summary>
    Public Sub SetColumns(spreadSheetColumns As List(Of SpreadSheetColumn))
        Dim grid = _settings?.Grid
        If grid Is Nothing Then Return
        Dim selected = TheApp.CurrentModel.SelectedAirways.ToArray()
        If selected.Length = 0 Then
            selected = TheApp.CurrentModel.Scenarios.SelectMany(Function(s) s.collectAirwayObjects.Keys).Distinct().ToArray()
        End If
        Dim indexColumn = spreadSheetColumns.FindIndex(Function(c) c.Name.ToUpper.Contains("INDEX"))
        Dim table = GetDataTable(selected, spreadSheetColumns, indexColumn)
        grid.DataSource = table
        Dim view = TryCast(grid.MainView, Views.Grid.GridView)
        If view Is Nothing Then Return
        view.PopulateColumns()
        For Each column In Columns.OrderBy(Function(c) c.Ordinal).ToList()
            SetColumnPosition(column.Name, column.Ordinal)
            Dim gridColumn = view.Columns.ColumnByFieldName(column.Name)
            If gridColumn IsNot Nothing AndAlso Not column.Visible Then gridColumn.Visible = False
        Next
    End Sub

    ''' <summary>Shows only the rows the filter expression keeps; an empty filter shows all rows.</summary>
    Public Sub FilterSpreadSheet(filterString As String)
        Me.FilterString = If(filterString, "")
        Dim table = TryCast(_settings?.Grid?.DataSource, DataTable)
        If table IsNot Nothing Then table.DefaultView.RowFilter = Me.FilterString
    End Sub

    ''' <summary>The scenarios of the model, in order.</summary>
    Private ReadOnly Property mvarCollectgIt As List(Of clivgparams)
        Get
            Return TheApp.CurrentModel.Scenarios.Select(Function(s) New clivgparams With {.ScenarioRef = s.ScenarioRef}).ToList()
        End Get
    End Property

    ''' <summary>The column of this name in Columns, added there as a new visible column if missing.</summary>
    Private Function columngivecolumnforname(name As String) As SpreadSheetColumn
        Dim column = Columns.FirstOrDefault(Function(c) c.Name = name)
        If column Is Nothing Then
            column = New SpreadSheetColumn(name, True)
            Columns.Add(column)
        End If
        Return column
    End Function

    Private Sub columndchangeordinal(column As SpreadSheetColumn, ordinal As Integer)
        column.Ordinal = ordinal
    End Sub

    ''' <summary>Moves the grid's column of this name to the position.</summary>
    Private Sub SetColumnPosition(name As String, ordinal As Integer)
        Dim view = TryCast(_settings?.Grid?.MainView, Views.Grid.GridView)
        Dim gridColumn = view?.Columns.ColumnByFieldName(name)
        If gridColumn IsNot Nothing Then gridColumn.VisibleIndex = ordinal
    End Sub

    ''' <summary>The selected airways that the scenario holds, in the order given.</summary>
    Private Sub SubSetThoseThatBelongToScenario(selectedAirways() As Integer, scenario As cScenario, ByRef airwayItems() As Integer)
        airwayItems = selectedAirways.Where(Function(k) scenario.collectAirwayObjects.ContainsKey(k)).ToArray()
    End Sub

    ''' <summary>The text of a column of the airway in the scenario; the Airway column is its number.</summary>
    Private Function GetSpreadSheetOutputString(airway As Integer, columnName As String, scenarioRef As Integer, init As Boolean) As String
        If columnName = "Airway" Then Return airway.ToString()
        Dim values = ScenarioGetPtr(ScenarioGetIndex(scenarioRef)).collectAirwayObjects(airway)
        Dim value As Object = Nothing
        If values.TryGetValue(columnName, value) AndAlso value IsNot Nothing Then Return Convert.ToString(value)
        Return defaultSpreadSheetValueAsString(columnName)
    End Function

    ''' <summary>The text a cell holds when the airway has no value for its column.</summary>
    Private Function defaultSpreadSheetValueAsString(column As Object) As String
        Return ""
    End Function

    ''' <summary>The cell text for the column's data type; numbers are written in the current culture.</summary>
    Private Function DataTypeFunctionsSpreadSheet(text As String, dataType As Object) As String
        Dim number As Double
        If TypeOf dataType Is String OrElse Not Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then Return text
        Return number.ToString()
    End Function

End Class

Friend Module SpreadsheetArrays

    ''' <summary>A copy of the array with the item after its last element (Nothing is an empty array).</summary>
    <Extension()>
    Friend Function Add(Of T)(items() As T, item As T) As T()
        Dim result(If(items Is Nothing, 0, items.Length)) As T
        If items IsNot Nothing Then items.CopyTo(result, 0)
        result(result.Length - 1) = item
        Return result
    End Function

End Module

Namespace Global.VentsimSimulation

    Public Module SimulationData

        ''' <summary>
        ''' The simulation engine's restore of the model's original data (a stand-in: this part holds
        ''' no simulation engine).
        ''' </summary>
        Public Sub RestoreOriginalData()
        End Sub

    End Module

End Namespace
