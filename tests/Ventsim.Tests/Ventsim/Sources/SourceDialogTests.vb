Imports System.IO
Imports System.Reflection
Imports Xunit

Namespace Ventsim

    <Collection("MainWindow")>
    Public Class SourceDialogTests

        <Fact>
        Public Sub TextSourceReadsTheCsvItNames()
            Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "text_source_fans.csv")
            ' The quoted field "1,250" contains a comma. The test expects it as one Pressure
            ' value, so quotes must stop the split.
            File.WriteAllLines(path, {"Date,Fan,Pressure", "2026-01-02,F1,""1,250""", "2026-01-03,F2,980"})
            Using dlg As New frmSourceText()
                dlg.Show()
                dlg.txtName.Text = "Fans"
                ' With the first row checked, the header gives the column names, leaving two data
                ' rows.
                dlg.chkFirstRow.Checked = True
                dlg.txt_TextFileName.Text = path
                ' OK keeps the typed name: no "Need to name" message, no Source_Text_1.
                dlg.BtnOK.PerformClick()
                Assert.Equal("Fans", dlg.CurrentDataConnector.name)
                ' TestConnection returns 0 for the readable file and 1 once the path names a file
                ' that is not there.
                Assert.Equal(0, dlg.CurrentDataConnector.TestConnection())
                Dim dt As DataTable = dlg.CurrentDataConnector.GetDataRaw()
                Assert.Equal({"Date", "Fan", "Pressure"}, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
                Assert.Equal("1,250", dt.Rows(0)("Pressure"))
                Assert.Equal(2, dt.Rows.Count)

                dlg.txt_TextFileName.Text = path & ".missing"
                ' SaveData copies the typed path onto the connector without OK, so the next test
                ' uses the missing file.
                dlg.SaveData()
                Assert.Equal(1, dlg.CurrentDataConnector.TestConnection())
            End Using
            File.Delete(path)
        End Sub

        <Fact>
        Public Sub AccessSourceShowsTheFailedConnection()
            Using dlg As New frmSourceAccess()
                dlg.Show()
                ' The test never creates this file, so the connection test must fail.
                dlg.txt_ExcelFileName.Text = "/tmp/access-source/mine.accdb"
                dlg.SaveData()
                ' The connection status label runs the dialog's connection test.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dlg.lblConnectionStatus, {EventArgs.Empty})
                ' After the failed test, the icon is hidden, chkOn is cleared and the tables
                ' button is disabled, but the typed path is kept.
                Assert.False(dlg.PictureBox1.Visible)
                Assert.False(dlg.chkOn.Checked)
                Assert.False(dlg.btnTableSource.Enabled)
                Assert.Equal("/tmp/access-source/mine.accdb", dlg.txt_ExcelFileName.Text)
            End Using
        End Sub

    End Class

End Namespace
