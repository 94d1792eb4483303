' A Windows Forms dialog whose constructor builds its designer-defined controls through
' InitializeComponent. It also keeps a logger shared by every instance, plus per-instance fields
' for a list of spreadsheet column entries, a static/dynamic data connector and a Boolean flag.
Imports QualaTro
Imports ChasmLicensing
Imports DevExpress.Data.Helpers
Imports DevExpress.Utils.StyleConditions
Imports DevExpress.XtraEditors
Imports Microsoft.VisualBasic.ApplicationServices
Public Class dlgStatic
    ''' <summary>
    ''' GetCurrentClassLogger creates this logger once, when the class is first used, and names it
    ''' after this class, so every dialog instance writes to the same logger.
    ''' </summary>
    Private Shared Logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()
    ''' <summary>
    ''' Starts as Nothing, so any code reading it must allow for an unset list.
    ''' </summary>
    Private _spreadSheetColumns As List(Of SpreadSheetColumn)

    ''' <summary>
    ''' Also starts as Nothing until something assigns it.
    ''' </summary>
    Private _dataSource As clsStaticDynamicDataConnector

    ''' <summary>
    ''' Each new dialog instance starts with this flag False.
    ''' </summary>
    Private _ignoreFilters As Boolean = False

    Private Sub cbDataSheet_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub RadioButtons_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub radNative_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub btnFindExcelFile_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ghostButton_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub


    ''' <summary>
    ''' InitializeComponent must run before the form's controls can be used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As System.EventArgs)
    End Sub


    Private Sub lnkSelectAllNone_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub cmbSheetsData_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)


    End Sub

    Private Sub PopulateColumnsCombos()

    End Sub

    Private Sub UpdateColumnNames()

    End Sub

    Private Sub txtInputFiles_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Control_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)

    End Sub

    Private Sub ScriptControls_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub


End Class
