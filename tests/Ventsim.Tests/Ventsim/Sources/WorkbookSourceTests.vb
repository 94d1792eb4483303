Imports System.IO
Imports System.Reflection
Imports NPOI.XSSF.UserModel
Imports Xunit

Namespace Ventsim

    <Collection("MainWindow")>
    Public Class WorkbookSourceTests

        ' The connection status label runs the dialog's connection test; only 0 enables the table buttons.
        Private Shared Function Connected(dlg As frmSourceAccess) As Boolean
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dlg.lblConnectionStatus, {EventArgs.Empty})
            Return dlg.btnTableSource.Enabled
        End Function

        <Fact>
        Public Sub AccessSourceListsTheWorkbookSheetsAndTestsTheChosenOne()
            Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "workbook_source_mine.xlsx")
            Dim wb As New XSSFWorkbook()
            wb.CreateSheet("Readings")
            wb.CreateSheet("Stations")
            Using fs = File.Create(path) : wb.Write(fs) : End Using
            Using dlg As New frmSourceAccess()
                dlg.Show()
                dlg.txt_ExcelFileName.Text = path
                dlg.SaveData()
                dlg.btnAccessTables.PerformClick()
                Assert.Equal({"Readings", "Stations"}, dlg.cmbAccessTables.Items.Cast(Of String)().ToArray())
                ' No sheet chosen yet: red, and the status test does not throw.
                Assert.False(Connected(dlg))
                ' The tables button stores the chosen sheet on the connector before it reloads the list.
                dlg.cmbAccessTables.SelectedItem = "Readings"
                dlg.btnAccessTables.PerformClick()
                Assert.True(Connected(dlg))

                ' The workbook written again without the chosen sheet.
                wb.RemoveSheetAt(0)
                Using fs = File.Create(path) : wb.Write(fs) : End Using
                Assert.False(Connected(dlg))
            End Using
            File.Delete(path)
        End Sub

        ' Reloading the sheet list keeps the chosen sheet, so saving the dialog keeps it too.
        <Fact>
        Public Sub ReloadedSheetListKeepsTheChosenSheet()
            Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "src023_reload.xlsx")
            Dim wb As New XSSFWorkbook()
            wb.CreateSheet("Readings")
            wb.CreateSheet("Stations")
            Using fs = File.Create(path) : wb.Write(fs) : End Using
            Using dlg As New frmSourceAccess()
                dlg.Show()
                dlg.txt_ExcelFileName.Text = path
                dlg.SaveData()
                dlg.btnAccessTables.PerformClick()
                dlg.cmbAccessTables.SelectedItem = "Stations"
                dlg.btnAccessTables.PerformClick()
                Assert.Equal("Stations", dlg.cmbAccessTables.Text)
                dlg.SaveData()
                Assert.True(Connected(dlg))
            End Using
            File.Delete(path)
        End Sub

    End Class

End Namespace
