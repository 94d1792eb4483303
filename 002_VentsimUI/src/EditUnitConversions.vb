''' <summary>
''' Column order from the designer fixes grid indices 0 to 7: Used, Unit Name, Symbol, Decimal Pts,
''' Multiplier, Offset, Currency, Test.
''' </summary>
Public Class EditUnitConversions
    ' Create LogFile
    Private Shared logfile As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    ' Must keep track if we started editing a cell
    Private _StartingEdit As Boolean
    'Determines if we have changed the value of a cell or if it still reads "Invalid Value"
    Private _valueChanged As Boolean
    ' Keeps track of the decimal points that are to be rounded
    Private _decimalPointsValue As Integer
    ' Used for testing values that are edited manually
    Private _testValue As Single

    Private _hasModified As Boolean = False
    ''' <summary>
    ''' InitializeComponent must run before any control is touched, because it creates the grid, its
    ''' columns and the buttons.
    ''' </summary>
    Public Sub New(UnitValue As Integer)

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub EditUnits_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        Exit Sub
    End Sub

    Private Sub SaveUnits(ByVal UnitValue As Integer)

    End Sub

    Private Sub BindUnitConversionTable()

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Exit Sub

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        Exit Sub

    End Sub

    ''' <summary>
    ''' Returning without setting e.Cancel lets every cell edit proceed.
    ''' </summary>
    Private Sub DataGrid_Conversions_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGrid_Conversions.CellBeginEdit

        Return

    End Sub

    Private Sub DataGrid_Conversions_CellEndEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid_Conversions.CellEndEdit
        Return

    End Sub

    Private Sub DataGrid_Conversions_RowDirtyStateNeeded(ByVal sender As Object, ByVal e As System.EventArgs)
        Exit Sub

    End Sub

    Private Sub DataGrid_Conversions_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)

    End Sub

    Private Sub DataGrid_Conversions_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs)
        Return

    End Sub

    ''' <summary>
    ''' Because a DataError handler is attached, the grid shows no default error dialog for a bad
    ''' value, and e.ThrowException stays False.
    ''' </summary>
    Private Sub DataGrid_Conversions_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGrid_Conversions.DataError
        If e.Exception IsNot Nothing Then
            logfile.Warn("Invalid value in row " & e.RowIndex & ", column " & e.ColumnIndex & ": " & e.Exception.Message)
            MessageBox.Show(e.Exception.Message, "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        Exit Sub

    End Sub

    Private Sub DataGrid_Conversions_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGrid_Conversions.RowsAdded
        Exit Sub

    End Sub

    Private Sub DataGrid_Conversions_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid_Conversions.KeyUp
        Exit Sub

    End Sub
End Class
