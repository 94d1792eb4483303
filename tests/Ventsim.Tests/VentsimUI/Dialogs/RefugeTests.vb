Imports System.IO
Imports Xunit
Imports VentsimUI

Namespace Dialogs
    ''' <summary>The refuge chamber questions and layout.</summary>
    Public Class RefugeTests

        ' Fifteen sections in a fixed order; questions are numbered from 1 across sections.
        <Fact>
        Public Sub QuestionPagesAreNumberedInOrder()
            Dim input As New ClsRefugeUserInput()
            input.populateStructrueInit()
            Assert.Equal(15, input.InitSectionslist.Count)
            Dim shelter = input.InitSectionslist(1)
            Assert.Equal("Main Shelter Room Dimensions", shelter.Title)
            Assert.Equal({"Main Shelter Room Length", "Main Shelter Room Width", "Main Shelter Room Height"}, shelter.questions.Select(Function(q) q.Description))
            Assert.Equal({3, 4, 5}, shelter.questions.Select(Function(q) q.Index))
        End Sub

        ' The export writes the version, then each section's header line once and a tab-separated
        ' line per question, which loads back (past the version line) as the same 15 sections and
        ' 54 questions with their descriptions and answers.
        <Fact>
        Public Sub ExportWritesQuestionLinesAndLoaderReadsASection()
            Dim input As New ClsRefugeUserInput()
            input.populateStructrueInit()
            Dim q = input.InitSectionslist(1).questions(0)
            q.Result = 12.5
            input.InitSectionslist(1).questions(0) = q
            Dim lines = input.FileExportMultiflexComma().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal("Version" & vbTab & "Version 2", lines(0))
            Assert.Equal({"Main Shelter Room Dimensions" & vbTab & "Section", "3" & vbTab & "Main Shelter Room Length" & vbTab & "12.5"}, lines.Skip(4).Take(2))
            Dim back As New ClsRefugeUserInput()
            Using sr As New StreamReader(New MemoryStream(System.Text.Encoding.UTF8.GetBytes(input.FileExportMultiflexComma())))
                sr.ReadLine()
                Assert.True(back.FileLoadMultiFlux(sr, vbTab))
            End Using
            Assert.Equal(input.InitSectionslist.Select(Function(x) x.Title), back.InitSectionslist.Select(Function(x) x.Title))
            Assert.Equal(54, back.InitSectionslist.Sum(Function(x) x.questions.Count))
            Assert.Equal(input.InitSectionslist.SelectMany(Function(x) x.questions), back.InitSectionslist.SelectMany(Function(x) x.questions))
        End Sub

        ' Three of the rows are held back for the ellipse: height 300 with 13 rows gives 30.
        <Fact>
        Public Sub LayoutDiameterHoldsBackThreeRows()
            Dim layout As New typerefuge1 With {.Panelheight = 300, .rowsdownScrubber = 13}
            Assert.Equal(30.0, layout.GetDiameter())
        End Sub
    End Class
End Namespace
