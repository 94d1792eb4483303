' Builds tables of selected airways: GetDataTable makes a new DataTable from a column list, and
' GetDataGrid fills an existing DataGridView. Both walk mvarCollectgIt, look up each entry's
' scenario, keep the selected airways that belong to it, and write one row per airway, with each
' cell taken from GetSpreadSheetOutputString for that airway, column name and scenario.
' GetDataTable assigns Columns, which Getcolumn, IsSelected and GetDataGrid read.
Imports QualaTro
Imports DevExpress.XtraEditors


Partial Public Class SpreadSheetUtility
    ''' <summary>
    ''' Holds the caller's list object itself, not a copy, so NewlyCreated changes made here are
    ''' seen through the caller's reference.
    ''' </summary>
    Public Columns As List(Of SpreadSheetColumn)

    Function GetDataTable(selectedAirways() As Integer, ByRef spreadSheetColumns As List(Of SpreadSheetColumn), ByRef indexNumberOrdinal As Integer) As DataTable

        Dim mystr As String = ""
        Dim xtraColumn As SpreadSheetColumn = Nothing

        Try
            'Save the columns used in the Searcg
            Columns = spreadSheetColumns

            Dim myTable As New DataTable

            'Add any new availabe columns
            xtraColumn = columngivecolumnforname("Row")
            'Reposition row to index 0 (zero)
            columndchangeordinal(xtraColumn, 0)
            ' rowindex, AirwayIndex and Displaycolumn record the fixed positions 0, 1 and 2 given
            ' to the Row, Airway and Display columns.
            rowindex = 0
            ret = xtraColumn

            xtraColumn = columngivecolumnforname("Airway")
            columndchangeordinal(xtraColumn, 1)
            AirwayIndex = 1
            ret = xtraColumn



            xtraColumn = columngivecolumnforname("Display")
            columndchangeordinal(xtraColumn, 2)
            Displaycolumn = 2
            ret = xtraColumn

            ' The table is new, so every column becomes a table column, and the NewlyCreated
            ' flag is cleared.
            For Each column As SpreadSheetColumn In Columns
                ' Each column is typed String and named by column.Name; a repeated name makes
                ' DataTable.Columns.Add throw.
                myTable.Columns.Add(column.Name, GetType(String))
                column.NewlyCreated = False

                SetColumnPosition(column.Name, column.Ordinal)

            Next


            'Insert Rows here
            ' Starts empty, so with no scenario holding a selected airway the table has no rows.
            Dim IndexAirwayItemsList()() As Integer = {}
            Dim IndexAirwayItems() As Integer
            Dim IndexAirwayNumbers() As Integer
            For Each theArgumentPolyline As clivgparams In mvarCollectgIt

                Dim myscenarioobjstemp As cScenario = PassScenarioPointer.ScenarioGetPtr(PassScenarioPointer.ScenarioGetIndex(theArgumentPolyline.ScenarioRef))

                If myscenarioobjstemp.collectAirwayObjects.Count > 0 Then

                    ' Cleared before each call, so the ByRef result holds only this scenario's
                    ' airways; scenarios with no airway objects are skipped altogether.
                    IndexAirwayItems = Nothing
                    SubSetThoseThatBelongToScenario(selectedAirways, myscenarioobjstemp, IndexAirwayItems)
                    If IndexAirwayItems.Length > 0 Then
                        ' The airway group and its scenario reference are grown in the same
                        ' branch, so entry n of IndexAirwayItemsList and entry n of
                        ' IndexAirwayNumbers belong together.
                        IndexAirwayItemsList = IndexAirwayItemsList.Add(IndexAirwayItems)
                        IndexAirwayNumbers = IndexAirwayNumbers.Add(theArgumentPolyline.ScenarioRef)
                    End If
                End If
            Next

            Dim k As Integer
            ' Starts at -1 so the increment at the top of the loop gives 0 for the first group,
            ' matching IndexAirwayNumbers(0).
            Dim index As Integer = -1

            For Each IndexAirwayItems In IndexAirwayItemsList
                index += 1
                For Each k In IndexAirwayItems


                    'Let's add a new row

                    Dim row As DataRow = myTable.NewRow


                    For Each column As System.Data.DataColumn In myTable.Columns

                        ' The match ignores case and finds INDEX anywhere in the name, so "Index"
                        ' and "AirwayIndex" both take this branch, and the value goes into the
                        ' column at indexNumberOrdinal.
                        If column.ColumnName.ToUpper.Contains("INDEX") Then
                            row.Item(indexNumberOrdinal) = defaultSpreadSheetValueAsString(indexNumberOrdinal)
                        Else
                            mystr = DataTypeFunctionsSpreadSheet(GetSpreadSheetOutputString(k, column.ColumnName, IndexAirwayNumbers(index), SpreadSheetInit), "string")
                            row.Item(column.ColumnName) = DataTypeFunctionsSpreadSheet(GetSpreadSheetOutputString(k, column.ColumnName, IndexAirwayNumbers(index), SpreadSheetInit), "string")
                        End If

                    Next
                    myTable.Rows.Add(row)

                Next
            Next


            ' The Finally block is empty, so any exception reaches the caller unchanged.
            Return myTable


        Finally

        End Try

    End Function

    Private Function Getcolumn(ByVal index As Integer) As SpreadSheetColumn
        Return Columns(index)
    End Function

    ''' <summary>
    ''' Returns 0 for a visible column and 2 for a hidden one. The first column in list order that
    ''' matches decides: single-type columns match by DataType, the others by multiposition in
    ''' ShowMultiplepositions. If that first match is hidden with positions {3, 5}, IsSelected(t, 5)
    ''' returns 2. With no match, the function ends without a Return and yields 0.
    ''' </summary>
    Public Function IsSelected(dataType As Integer, multiposition As Integer) As Integer
        For Each column As SpreadSheetColumn In Columns
            If column.DataType = dataType And column.ShowMultipleDataTypes = False Then
                If column.Visible Then
                    Return 0
                Else
                    Return 2
                End If
            End If
            If column.ShowMultipleDataTypes = True Then
                For Each position In column.ShowMultiplepositions
                    If position = multiposition Then
                        If column.Visible Then
                            Return 0
                        Else
                            Return 2
                        End If
                    End If
                Next
            End If
        Next
    End Function

    ''' <summary>
    ''' Adds to the grid only the columns still flagged NewlyCreated, then clears the flag, so
    ''' repeated calls do not add a column twice. Cells are found by column name, so every column in
    ''' Columns must exist in the grid. Returns the grid it was given.
    ''' </summary>
    Function GetDataGrid(ByRef myTable As DataGridView, selectedAirways() As Integer) As DataGridView

        Dim mystr As String = ""

        Try


            For Each column As SpreadSheetColumn In Columns
                If column.NewlyCreated = True Then
                    myTable.Columns.Add(column.Name, column.Name)

                    column.NewlyCreated = False
                End If

            Next


            'Insert Rows here
            Dim IndexAirwayItemsList()() As Integer = {}
            Dim IndexAirwayItems() As Integer
            Dim IndexAirwayNumbers() As Integer
            For Each theArgumentPolyline As clivgparams In mvarCollectgIt

                Dim myscenarioobjstemp As cScenario = PassScenarioPointer.ScenarioGetPtr(PassScenarioPointer.ScenarioGetIndex(theArgumentPolyline.ScenarioRef))

                If myscenarioobjstemp.collectAirwayObjects.Count > 0 Then

                    IndexAirwayItems = Nothing
                    SubSetThoseThatBelongToScenario(selectedAirways, myscenarioobjstemp, IndexAirwayItems)
                    If IndexAirwayItems.Length > 0 Then
                        IndexAirwayItemsList = IndexAirwayItemsList.Add(IndexAirwayItems)
                        IndexAirwayNumbers = IndexAirwayNumbers.Add(theArgumentPolyline.ScenarioRef)
                    End If
                End If
            Next

            Dim k As Integer
            Dim index As Integer = -1

            For Each IndexAirwayItems In IndexAirwayItemsList
                index += 1
                For Each k In IndexAirwayItems

                    'Let's add a new row

                    Dim row As New DataGridViewRow
                    row.CreateCells(myTable)


                    For Each column As SpreadSheetColumn In Columns

                        If column.Name.ToUpper.Contains("INDEX") Then
                            row.Cells(myTable.Columns(column.Name).Index).Value = defaultSpreadSheetValueAsString(column.Name)
                        Else
                            mystr = DataTypeFunctionsSpreadSheet(GetSpreadSheetOutputString(k, column.Name, IndexAirwayNumbers(index), SpreadSheetInit), column.DataType)
                            row.Cells(myTable.Columns(column.Name).Index).Value = DataTypeFunctionsSpreadSheet(GetSpreadSheetOutputString(k, column.Name, IndexAirwayNumbers(index), SpreadSheetInit), "string")
                        End If

                    Next
                    myTable.Rows.Add(row)

                Next
            Next


            Return myTable


        Finally

        End Try

    End Function




End Class
