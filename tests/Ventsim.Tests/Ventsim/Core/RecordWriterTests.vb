Imports QualaTro
Imports System.IO
Imports Xunit

Namespace Core
    ''' <summary>Airway records written as delimited lines through v_file, and read back.</summary>
    Public Class RecordWriterTests

        <Theory>
        <InlineData(False)>
        <InlineData(True)>
        Public Sub NumberRecordWrittenToFileAndRead(compareOnly As Boolean)
            Dim rec As New v_number(True)
            rec.unique = 12 : rec.vlNumber = 3 : rec.iterations = 40 : rec.warningKey = 7
            ' The lines go through a real temporary file, which Finally deletes even when an
            ' assertion fails.
            Dim path = IO.Path.GetTempFileName()
            Try
                File.WriteAllLines(path, {rec.ToStringFile(True, compareOnly), rec.ToStringFile(False, compareOnly)})
                Dim lines = File.ReadAllLines(path)
                ' Header and data lines are split on the same delimiter. Columns are looked up by
                ' header name, so only the Iterations check depends on position.
                Dim head = lines(0).Split(v_file.delimiter)
                Dim row = lines(1).Split(v_file.delimiter)
                ' Equal lengths show that each header has exactly one data cell.
                Assert.Equal(head.Length, row.Length)
                Assert.Equal("12", row(Array.IndexOf(head, "Unique")))
                Assert.Equal("3", row(Array.IndexOf(head, "VL Number")))
                ' The compareOnly form leaves Iterations out, so IndexOf gives −1; the full form
                ' has it as the third column.
                Assert.Equal(If(compareOnly, -1, 2), Array.IndexOf(head, "Iterations"))
                ' The GUID cell parses back to a TypeGUID equal to the record's own.
                Assert.Equal(rec.guidID, New TypeGUID(row(Array.IndexOf(head, "GUID"))))
            Finally
                File.Delete(path)
            End Try
        End Sub

        <Fact>
        Public Sub FanAndNameRecordsLineUpWithTheirHeaders()
            Dim fan As New v_fanAirway With {.type = 2, .numbers = 3, .turnedOff = True, .rpm = 980}
            ' The empty log strings still get columns, so the header and row counts must match.
            Dim name As New v_name With {.from = "A1", .too = "B2",
                                         .logName = "", .logData = "", .logComment = "note"}
            Dim path = IO.Path.GetTempFileName()
            Try
                File.WriteAllLines(path, {fan.ToStringFile(True, False), fan.ToStringFile(False, False),
                                          name.ToStringFile(True, False), name.ToStringFile(False, False)})
                Dim cells = File.ReadAllLines(path).Select(Function(l) l.Split(v_file.delimiter)).ToArray()
                Assert.Equal(cells(0).Length, cells(1).Length)
                ' Curve holds the text {staticCurve} even though no curve was set on the fan.
                Assert.Equal("{staticCurve}", cells(1)(Array.IndexOf(cells(0), "Curve")))
                ' True is written as −1, the number Visual Basic gives for a True Boolean.
                Assert.Equal("-1", cells(1)(Array.IndexOf(cells(0), "Off")))
                Assert.Equal(3, fan.ParallelFans())
                Assert.Equal(cells(2).Length, cells(3).Length)
                Assert.Equal("B2", cells(3)(Array.IndexOf(cells(2), "Too")))
                Assert.Equal("note", cells(3)(Array.IndexOf(cells(2), "logComment")))
            Finally
                File.Delete(path)
            End Try
        End Sub

        <Theory>
        <InlineData(1, 1, "fixed time", "gasSource fan")>
        <InlineData(0, 2, "decay rate", "gasSource user/airway")>
        Public Sub SmokeLineNamesOnlyTheFirstKindsOfDispersionAndSource(disType As Integer, source As Integer, dispersion As String, gasSource As String)
            Dim s As New v_smoke With {.sourceConcentration = 2, .dynamicConcentration = 1, .simConcentrationIn = 2, .simConcentrationOut = 4,
                                       .dispersionType = disType, .gassource = source}
            Dim line = s.ToString()
            Assert.Contains("disType " & dispersion, line)
            ' Matching with the trailing " |" pins the whole source name, not just its start.
            Assert.Contains(gasSource & " |", line)
            ' 3 equals sourceConcentration 2 plus dynamicConcentration 1.
            Assert.Equal(3.0F, s.getSourceConcentration)
            ' 3 is the mean of simConcentrationIn 2 and simConcentrationOut 4.
            Assert.Equal(3.0, s.simConcentrationAverage)
        End Sub
    End Class
End Namespace
