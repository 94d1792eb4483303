' Declares a Windows Forms form whose own Load, KeyDown, FormClosing and FormClosed events are
' wired through Handles clauses, while its grid, menu and print handlers only carry the standard
' event signatures. State lives in private fields: a DataSet, BindingSource and DataTable trio,
' several Object arrays, flags, a timestamp and a list of value-and-index pairs. A family of
' getCol overloads picks a DataGridView column type from the static type of its second argument. A
' nested enum gives twelve consecutive integer codes starting at zero.
Option Explicit On
Option Strict On
Imports VentsimObjects.Presets
Imports VentsimData
Imports VentsimGraph

Public Class dlgPresets
    ''' <summary>
    ''' These public fields have no property wrapper or validation, so any caller holding the form
    ''' can set or read them at any time, including before the form is shown.
    ''' </summary>
    Public tabStart As tabTypes
    Public tabIndexer As Int32
    Public selection As Int32
    Public insertNew As Boolean
    Private restore As Boolean
    Private modified As Boolean
    ''' <summary>
    ''' A DataTable normally sits inside a DataSet, and a BindingSource can stand between such a
    ''' table and bound controls; all three fields stay Nothing until assigned.
    ''' </summary>
    Private dsComments As DataSet
    Private bsComments As BindingSource
    Private TableComments As DataTable
    Private bRestoreData As Boolean
    Private fileName As String
    ''' <summary>
    ''' Each Object array can mix value types and references; under Option Strict each element must
    ''' be converted explicitly when read back, and value types are boxed when stored.
    ''' </summary>
    Private arrRestoreData As Object()
    ''' <summary>
    ''' Numeric fields start at zero until assigned.
    ''' </summary>
    Private restoreTabIndex As Single
    Private restoreValue As Double
    ''' <summary>
    ''' An unassigned DateTime holds DateTime.MinValue, so any comparison against this field before
    ''' it is set sees the earliest possible date.
    ''' </summary>
    Private dtLast As DateTime
    Private arrRestorColData As Object()
    Private arrData As Object()
    Private arrRestoreComData As Object()
    Private arrFanData As Object()
    ''' <summary>
    ''' Defaults to 0 until assigned.
    ''' </summary>
    Public SelectedAtClose As Int32

    ''' <summary>
    ''' The list is Nothing until constructed with New, so calling Add or Count on it earlier throws
    ''' a NullReferenceException.
    ''' </summary>
    Private undoredo_comments As List(Of UndoRedoItem)

    ''' <summary>
    ''' Holds untyped items, so readers must cast each element; it is Nothing until constructed.
    ''' </summary>
    Private empCollection As List(Of Object)

    ''' <summary>
    ''' WinForms raises FormClosing first, where closing can still be cancelled, and raises
    ''' FormClosed only after the close has gone through, when cancelling is no longer possible.
    ''' </summary>
    Private Sub dlgPresets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Without a Handles clause this runs only when attached with AddHandler.
    ''' </summary>
    Private Sub dlgPresets_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True here keeps the form open, and e.CloseReason tells a user close
    ''' apart from a shutdown.
    ''' </summary>
    Private Sub dlgPresets_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    ''' <summary>
    ''' A form receives KeyDown while a child control has focus only when its KeyPreview property is
    ''' True.
    ''' </summary>
    Private Sub dlgPresets_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    ''' <summary>
    ''' Load fires once, before the form is first displayed.
    ''' </summary>
    Private Sub dlgPresets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub initializeDisplaySettings()
    End Sub

    Private Sub InitializeFanRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeAirTypeRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeLayerSRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeLayerPRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeRockRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeHeatRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeShockRecord()
    End Sub

    Private Sub InitializeFrictionRecord()
    End Sub

    ''' <summary>
    ''' ByRef lets this method replace the caller's array reference itself; the ByVal array
    ''' parameters elsewhere still share their elements with the caller, but cannot swap in a new
    ''' array.
    ''' </summary>
    Private Sub InitializeResistanceRecord(ByRef columns As Int32())
    End Sub

    Private Sub InitializeGasRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeTunnelRecord()
    End Sub

    Private Sub InitializeProfileRecord()
    End Sub

    Private Sub InitializeSensorRecord()
    End Sub

    Private Sub InitializeLeakageRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeCombustionRecord(ByVal columns As Int32())
    End Sub

    Private Sub InitializeRegulatorRecord(ByVal columns As Int32(), ByVal widths As Int32())
    End Sub

    ''' <summary>
    ''' Overload resolution uses the compile-time type of the second argument to choose the column
    ''' type: String, Single, Double and DateTime give a text box column, Boolean a check box
    ''' column, and Object() a combo box column.
    ''' </summary>
    Public Function getCol(ByVal headerName As String, ByVal overload As String, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewTextBoxColumn
        Return Nothing
    End Function

    Public Function getCol(ByVal headerName As String, ByVal overload As Boolean, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewCheckBoxColumn
        Return Nothing
    End Function

    Public Function getCol(ByVal headerName As String, ByVal overload As Single, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewTextBoxColumn
        Return Nothing
    End Function

    Public Function getCol(ByVal headerName As String, ByVal overload As Double, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewTextBoxColumn
        Return Nothing
    End Function

    Public Function getCol(ByVal headerName As String, ByVal overload As DateTime, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewTextBoxColumn
        Return Nothing
    End Function

    ''' <summary>
    ''' Only this overload takes the extra optional sorted flag, which defaults to True.
    ''' </summary>
    Public Function getCol(ByVal headerName As String, ByVal overload As Object(), ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "", Optional ByVal sorted As Boolean = True) As DataGridViewComboBoxColumn
        Return Nothing
    End Function

    Private Sub InitializeTabs()
    End Sub

    Private Sub SetTab(ByVal index As Int32)
    End Sub

    Private Function GetTabIndex() As Int32
        Return 0
    End Function

    Private Sub InitializeVentFireRecord(ByVal columns As Int32())
    End Sub

    Private Sub nextTab()
    End Sub

    Private Sub SetGridValue(ByVal value As Object, ByVal row As Int32)
    End Sub

    Private Sub prevTab()
    End Sub

    Private Function GetSelectedRow() As Int32
        Return 0
    End Function

    Private Sub presetMenuSettings(ByVal presetType As VentsimObjects.Presets.PresetType)
    End Sub

    Private Sub CreateNewRecord()
    End Sub

    Private Sub DeleteRecord()
    End Sub

    Private Sub RefreshGrid()
    End Sub

    Private Function SavePresets() As Boolean
        Return True
    End Function

    Private Sub LoadPresets()
    End Sub

    Private Sub RestorePresets()
    End Sub

    Private Sub copy_Data()
    End Sub

    Private Sub paste_Data()
    End Sub

    Private Sub UpdateMenuState()
    End Sub

    Private Sub UpdateColumnVisibility()
    End Sub

    Private Sub ApplyUnits()
    End Sub

    Private Sub ValidateAllRows()
    End Sub

    Private Function CheckModified() As Boolean
        Return True
    End Function

    Private Sub ResetModified()
    End Sub

    Private Sub UndoLastChange()
    End Sub

    Private Sub RedoLastChange()
    End Sub

    Private Sub ClearUndoHistory()
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True stops the cell from entering edit mode.
    ''' </summary>
    Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
    End Sub

    Private Sub Grid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    ''' <summary>
    ''' DataGridView raises this when a cell value fails to convert or commit; e.ThrowException
    ''' decides whether the exception is rethrown.
    ''' </summary>
    Private Sub Grid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.IsInputKey to True makes the grid treat a key such as Tab or an arrow as ordinary
    ''' input rather than navigation.
    ''' </summary>
    Private Sub Grid_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
    End Sub

    Private Sub Grid_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
    End Sub

    ''' <summary>
    ''' The grid uses a custom comparison only when the handler sets e.SortResult and e.Handled to
    ''' True, and it raises this event only for grids that are not data-bound.
    ''' </summary>
    Private Sub Grid_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs)
    End Sub

    Private Sub Grid_Sorted(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True keeps the row the user tried to delete.
    ''' </summary>
    Private Sub Grid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
    End Sub

    ''' <summary>
    ''' The optional silent flag defaults to False; the result is an errorTypes value.
    ''' </summary>
    Private Function CheckPresetName(ByVal name As String, ByVal row As Int32, Optional ByVal silent As Boolean = False) As errorTypes
        Return Nothing
    End Function

    Private Sub UpdatePresetUsage(ByVal presetType As VentsimObjects.Presets.PresetType, ByVal index As Int32)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Function GetCurrentTabDGV() As DataGridView
        Return Nothing
    End Function

    Public Sub RestoreToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' MsgBoxResult is the Visual Basic enum returned by MsgBox, such as Yes, No or Cancel.
    ''' </summary>
    Private Function AskSaveChanges() As MsgBoxResult
        Return Nothing
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub InsertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SortByIndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EditPresetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Grid_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub Grid_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub Grid_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub HighlightAirwaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SelectAirwaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HighlightAirwaysToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SelectAirwaysToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' For check box cells, the new value is not committed to the cell until the edit ends, so code
    ''' reading Value during this event can still see the old state.
    ''' </summary>
    Private Sub Grid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub CreateStaticViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub dataGridProfile_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub menuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to True prevents the edit.
    ''' </summary>
    Private Sub dataGridRes_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
    End Sub

    Private Sub dataGridRes_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub menuPrintSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CreateImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CopyImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FindAirwaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FindAirways(ByVal selectionType As Int32)
    End Sub

    Private Sub mnuCamera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PrepareDataGrids()
    End Sub

    ''' <summary>
    ''' Pairs a value with an integer position; as a private nested class, only dlgPresets can
    ''' create or read these items.
    ''' </summary>
    Private Class UndoRedoItem
        Public Value As Object
        Public Index As Int32
    End Class

    ''' <summary>
    ''' The values run from 0 to 11 without gaps, so converting a member with CInt gives a
    ''' zero-based position.
    ''' </summary>
    Public Enum enumSensor As Integer
        Active = 0
        Type = 1
        Location = 2
        AlarmOn = 3
        AlarmHi = 4
        AlarmLow = 5
        Units = 6
        Sim = 7
        ''' <summary>
        ''' X, Y and Z are consecutive at 8, 9 and 10, so they can be reached by adding 0, 1 or 2 to
        ''' X.
        ''' </summary>
        X = 8
        Y = 9
        Z = 10
        Mobile = 11
    End Enum
End Class
