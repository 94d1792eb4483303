Imports System.IO
Imports Xunit

Namespace Core
    ''' <summary>J38: airway records written as delimited lines through v_file, and read back.</summary>
    Public Class RecordWriterTests

        <Theory>
        <InlineData(False)>
        <InlineData(True)>
        Public Sub NumberRecordWrittenToFileAndRead(compareOnly As Boolean)
            Dim rec As New v_number(True)
            rec.unique = 12 : rec.vlNumber = 3 : rec.iterations = 40 : rec.warningKey = 7
            Dim path = IO.Path.GetTempFileName()
            Try
                File.WriteAllLines(path, {rec.ToStringFile(True, compareOnly), rec.ToStringFile(False, compareOnly)})
                Dim lines = File.ReadAllLines(path)
                Dim head = lines(0).Split(v_file.delimiter)
                Dim row = lines(1).Split(v_file.delimiter)
                Assert.Equal(head.Length, row.Length)
                Assert.Equal("12", row(Array.IndexOf(head, "Unique")))
                Assert.Equal("3", row(Array.IndexOf(head, "VL Number")))
                Assert.Equal(If(compareOnly, -1, 2), Array.IndexOf(head, "Iterations"))
                Assert.Equal(rec.guidID, New TypeGUID(row(Array.IndexOf(head, "GUID"))))
            Finally
                File.Delete(path)
            End Try
        End Sub
    End Class
End Namespace
