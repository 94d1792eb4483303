Imports System.ComponentModel
Imports System.Windows.Forms
Imports Xunit
Imports VentsimUI
Imports VentsimData

Namespace UI.DevExpressDialogs
    ''' <summary>The audit report.</summary>
    Public Class AuditTests

        <Fact>
        Public Sub AuditGridShowsTheQuestionsOfTheAudit()
            Using form As New Audit
                ' The grid is found by name anywhere in the form, and its data source is a
                ' BindingList, so rows added to it appear in the view in order.
                Dim grid = DirectCast(form.Controls.Find("GridControl1", True).Single(), DevExpress.XtraGrid.GridControl)
                Dim questions = DirectCast(grid.DataSource, BindingList(Of AuditQuestion))
                questions.Add(New AuditQuestion With {.title = "Fans", .Question = "Are the fans on their curves?"})
                questions.Add(New AuditQuestion With {.title = "Airways", .Question = "Are the airway sizes checked?"})
                Dim view = DirectCast(grid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                Assert.Equal(2, view.RowCount)
                Assert.Equal("Airways", view.GetRowCellValue(1, "title"))
                Assert.Equal("Are the fans on their curves?", view.GetRowCellValue(0, "Question"))
            End Using
        End Sub

        <Fact>
        Public Sub QuestionPageWritesCommentTopicAndResponseBack()
            ' Tickbox_Yes_No must show as radio index 3, and index 0 writes back Yes_No.
            Dim question As New AuditQuestion With {.title = "Fans", .Question = "Fan curves?", .Comment = "old", .responseType = AuditResponseType.Tickbox_Yes_No}
            Using page As New AuditControl(question, New List(Of String) From {"Fans", "Airways"})
                Assert.Equal(3, page.RadioGroup1.SelectedIndex)
                Assert.Equal("Fan curves?", page.lblQuestion.Text)
                page.rtbComment.Text = "checked"
                ' The comment is set to "checked" and then to empty text, and the question keeps
                ' "checked", so empty text does not overwrite it.
                page.rtbComment.Text = ""
                ' Choosing a topic writes it into question.title.
                page.cboTopic.SelectedIndex = page.cboTopic.Items.IndexOf("Airways")
                page.RadioGroup1.SelectedIndex = 0
                Assert.Equal("checked", question.Comment)
                Assert.Equal("Airways", question.title)
                Assert.Equal(AuditResponseType.Yes_No, question.responseType)
            End Using
        End Sub

        <Theory>
        <InlineData("Heading 1", False, True, False)>
        <InlineData("Normal", True, False, True)>
        Public Sub StylesFormOffersTheControlsOfTheChosenStyle(style As String, alignment As Boolean, indentType As Boolean, leftIndent As Boolean)
            Dim styles = HtmlParams.GetDefaultStyles()
            Using form As New AuditStyles(styles)
                ' Selecting "Heading 2" first makes the next assignment a change of value for
                ' either style.
                form.RadioGroup1.EditValue = "Heading 2"
                form.RadioGroup1.EditValue = style
                Assert.Equal(alignment, form.cbeAlignment.Enabled)
                Assert.Equal(indentType, form.cbeIndentType.Enabled)
                Assert.Equal(leftIndent, form.txtLeftIndent.Enabled)
                ' The Normal style's sample is lblTitle, and a heading's sample is lblComment.
                Assert.Same(styles(style).AuditSample, If(style = "Normal", form.lblTitle, form.lblComment))
            End Using
        End Sub

        <Fact>
        Public Sub DocumentTakesTheLastMarginOfTheAudit()
            Dim helper As New AuditHelper
            ' Two margins are added, and the document must use the last one, 120, on all four
            ' sides.
            helper.Margins.Add("narrow", 50)
            helper.Margins.Add("wide", 120)
            Dim server As New DevExpress.XtraRichEdit.RichEditDocumentServer
            Call New AudiDocumentMSWordFormatter().FormatDocument(server, helper)
            Dim margins = server.Document.Sections(0).Margins
            Assert.Equal({120.0F, 120.0F, 120.0F, 120.0F}, {margins.Top, margins.Bottom, margins.Left, margins.Right})
        End Sub

        <Fact>
        Public Sub QuestionPageShowsTheCommentOfEachQuestionGiven()
            Dim first As New AuditQuestion With {.title = "Fans", .Question = "Fan curves?", .Comment = "old"}
            Dim second As New AuditQuestion With {.title = "Airways", .Question = "Sizes checked?", .Comment = "checked"}
            Using page As New AuditControl(first, New List(Of String) From {"Fans", "Airways"})
                ' Assigning a new question replaces the shown comment with that question's own.
                page.Question = second
                Assert.Equal("checked", page.rtbComment.Text)
            End Using
        End Sub

    End Class
End Namespace
