' Defines the constructors and members of a Windows Forms dialog that presents preset data on a
' tab control, one tab per PresetType value. Construction runs InitializeComponent first and then
' calls SetPresetTab with the requested PresetType converted to an integer. LastPresetTab converts
' the selected tab back into a PresetType. Both directions treat tab position and PresetType
' numbering as the same sequence, so reordering either the tabs or the enum members changes which
' tab maps to which preset kind. The getCol overloads build DataGridView columns, and the
' compile-time type of their second argument decides which column class is returned.
Option Strict On
Option Explicit On

Imports VentsimConnect
Imports QualaTro
Imports VentsimGraph
Imports VentsimData
Imports VentsimObjects
Imports VentsimObjects.Presets
Imports VentsimObjects.CoreObjects
Imports VentsimSimulation
Imports CyreVan.Viewer3D.Geometry



Partial Public Class dlgPresets
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Delegates to the full constructor with PresetType.Ventilation, so the optional rowIndex and
    ''' item take their defaults of -1 and an empty string.
    ''' </summary>
    Public Sub New()
        Me.New(PresetType.Ventilation)
    End Sub


    ''' <summary>
    ''' The optional rowIndex defaults to -1, which lies below every valid zero-based row index, and
    ''' item defaults to an empty string.
    ''' </summary>
    Public Sub New(ByVal preset As PresetType, Optional ByVal rowIndex As Integer = -1, Optional ByVal item As String = "")

        InitializeComponent()
        ' Runs after InitializeComponent so the designer-created controls exist before a tab is
        ' selected. CInt turns the enum member into its underlying number; for example, a member
        ' with value 2 asks for the third tab.
        SetPresetTab(CInt(preset))
    End Sub

    Public Sub SetPresetTab(ByVal tabIndex As Integer)

    End Sub

    Private Sub OnDialogFormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    Public ReadOnly Property LastPresetTab() As PresetType
        Get
            ' CType to an enum performs no range check. An index with no matching member passes
            ' through as an unnamed PresetType value, and this includes -1, which TabControl
            ' reports when no tab is selected.
            Return CType(tabPresets.SelectedIndex, PresetType)
        End Get
    End Property



    Private Sub OnTabDrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)



    End Sub

    Private Sub OnDialogFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

    End Sub


    Private Sub OnGridKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub OnSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub LoadPresets()

    End Sub

    Private Sub RefreshGrids(Optional ByVal refreshAll As Boolean = True)

    End Sub


    Private Sub UpdatePresetRow(ByVal index As Integer, ByVal enabled As Boolean)

    End Sub


    Private Sub UpdateStageRow(ByVal index As Integer, ByVal enabled As Boolean)

    End Sub

    Private Sub UpdateUsageRow(ByVal index As Integer, ByVal enabled As Boolean)

    End Sub

    Public Sub AddPresetToCount(ByVal list() As Tuple(Of Integer, Integer), ByVal presetIndex As Integer, ByVal instage As Boolean, Optional ByVal maximum As Integer = 0, Optional ByVal count As Integer = 1)

    End Sub


    ''' <summary>
    ''' The column is passed in as a DataGridViewTextBoxColumn, the same type that getCol returns
    ''' for text-valued columns, and the result is a String rather than a number.
    ''' </summary>
    Public Function GetInUseCount(ByVal list() As Tuple(Of Integer, Integer), ByVal presetIndex As Integer, ByVal column As DataGridViewTextBoxColumn) As String
        Return Nothing

    End Function


    Private Sub CountPresetsInUse()


    End Sub

    Private Sub FillResistanceGrid()

    End Sub

    Private Sub FillFrictionGrid()


    End Sub

    Private Function ScaleTextureImage(ByVal source As System.Drawing.Image) As System.Drawing.Image
        Return Nothing
    End Function

    Private Sub FillShapeGrid()

    End Sub

    Private Function ParseShapeValue(ByVal value As System.Object) As Tuple(Of DRIVESHAPE, Integer)
        Return Nothing

    End Function


    Private Function GetShapeIndex(ByVal shape As DRIVESHAPE, ByVal index As Integer) As Integer
        Return Nothing

    End Function

    Friend Function GetShapeRowIndex(ByVal shape As DRIVESHAPE, ByVal index As Integer) As Integer
        Return Nothing

    End Function

    Private Sub FillFanGrid()


    End Sub

    Private Sub FillHeatGrid()


    End Sub

    Private Sub FillGasGrid()


    End Sub

    Private Sub FillFuelGrid()

    End Sub

    Private Sub FillCombustionGrid()


    End Sub

    Private Sub FillBatteryGrid()


    End Sub

    Private Sub FillFireGrid()


    End Sub

    Private Sub FillLayerGrid()

    End Sub

    Private Sub BuildIndexMap(ByRef indexMap() As Integer)


    End Sub

    Private Sub ApplyIndexMap(ByRef indexMap() As Integer)

    End Sub

    Private Sub SaveResistanceGrid()


    End Sub

    Private Sub SaveFrictionGrid()


    End Sub

    Private Sub SaveShapeGrid()


    End Sub

    Private Sub SaveFanGrid()

    End Sub

    Private Sub SaveHeatGrid()


    End Sub

    Private Sub SaveGasGrid()


    End Sub

    Private Sub SaveFuelGrid()


    End Sub

    Private Sub SaveCombustionGrid()


    End Sub

    Private Sub SaveBatteryGrid()


    End Sub

    Private Sub SaveFireGrid()


    End Sub

    Private Sub SaveLayerGrid()


    End Sub

    Private Sub UpdateStageSelection()


    End Sub

    ''' <summary>
    ''' The getCol overloads differ in the type of the second parameter and in the column class they
    ''' return. String, Single, Double and Date produce a DataGridViewTextBoxColumn, and Boolean
    ''' produces a DataGridViewCheckBoxColumn. An Object array or a TypeComboPair sequence produces
    ''' a DataGridViewComboBoxColumn. The compiler chooses the overload from the argument's declared
    ''' type, so passing False rather than "" changes the column kind.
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

    Public Function getCol(ByVal headerName As String, ByVal overload As Date, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "") As DataGridViewTextBoxColumn

        Return Nothing
    End Function

    ''' <summary>
    ''' Only the two combo-box overloads accept the extra optional sorted flag, and it defaults to
    ''' True. Callers that need the items kept in their given order must pass False explicitly.
    ''' </summary>
    Public Function getCol(ByVal headerName As String, ByVal overload() As Object, ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "", Optional ByVal sorted As Boolean = True) As DataGridViewComboBoxColumn



        Return Nothing
    End Function

    Public Function getCol(ByVal headerName As String, ByVal typeCombos As IEnumerable(Of TypeComboPair), ByVal isReadOnly As Boolean, Optional ByVal columnName As String = "", Optional ByVal sorted As Boolean = True) As DataGridViewComboBoxColumn

        Return Nothing
    End Function


    Private Sub ApplyChanges()

    End Sub

    Private Sub CancelChanges()

    End Sub

    ''' <summary>
    ''' Read-only, so the value can only be read from outside the dialog, typically after it closes.
    ''' It cannot be set by callers.
    ''' </summary>
    Public ReadOnly Property SelectedTag() As Integer
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property NewItem() As String
        Get
            Return Nothing
        End Get
    End Property


    Private Sub AddPreset()


    End Sub

    Private Sub DeletePreset()


    End Sub

    Private Sub CopyPreset()


    End Sub

    Private Sub SelectPresetRow(ByVal grid As Object, ByVal rowIndex As Integer)


    End Sub

    Private Sub ClearSelection()

    End Sub

    Private Function GetSelectedRowIndex() As Integer
        Return 0

    End Function

    ''' <summary>
    ''' Takes a PresetType rather than a raw integer, the same enum that the constructor converts
    ''' into a tab index.
    ''' </summary>
    Private Sub ShowPresetTab(ByVal presetKind As PresetType)


    End Sub

    Private Sub ImportPresets()

    End Sub

    Private Sub ExportPresets()


    End Sub

End Class
