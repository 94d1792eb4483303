' Shows audit questions in a DevExpress grid on a form. The questions come from an AuditHelper
' that the form creates once and keeps for its whole life, so the grid and any later work on
' questions use the same collection. When the form is built, the grid is bound to that collection
' and every group in the grid view is expanded, so all rows are visible at first display. One NLog
' logger, created before any instance, is shared by all instances of the form.
Imports VentsimData
Imports DevExpress.XtraBars
Imports DevExpress.XtraWizard

Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class Audit

    ''' <summary>
    '''     Primary accessor for the part of the backend that deals with the audit.
    ''' </summary>
    Private ReadOnly helper As New AuditHelper()

    ''' <summary>
    ''' Sets up a logger for this class.
    ''' </summary>
    Private Shared logger As NLog.Logger
    ''' <summary>
    ''' The shared constructor runs once, before the first instance is created or any shared member
    ''' is used, so the logger is in place before any instance code can reach it.
    ''' </summary>
    Shared Sub New()
        logger = NLog.LogManager.GetCurrentClassLogger()
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because it creates GridControl1 and GridView; setting
    ''' the data source or expanding groups before it would dereference controls that are still
    ''' Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        GridControl1.DataSource = helper.Questions
        ' This call comes after binding, because groups only exist once rows are loaded; calling
        ' it earlier would leave the grid collapsed when shown.
        GridView.ExpandAllGroups()

    End Sub

#Region "Member Variables"

#End Region

    Private currentModelName As String

    Private Sub Audit_Load(sender As Object, e As EventArgs)
    End Sub

    Public Sub SetModelName(currentModelName As String)
    End Sub

    Private Sub WizardControl1_NextClick(sender As Object, e As WizardCommandButtonClickEventArgs)
    End Sub

    Private Function IsValidFile(fileName As String) As Boolean
        Return True
    End Function

    Private Function GetCrossCutNumber(index As Integer) As Integer
        Return 0
    End Function

    Private Sub LoadQuestions(Optional reset As Boolean = False)
    End Sub

    Private Sub RefreshGrid()
    End Sub

    Private Function AddQuestionControl(question As AuditQuestion, top As Integer) As Integer
        Return 0
    End Function

    Private Function CreateAuditControl(question As AuditQuestion, Optional isNew As Boolean = False) As AuditControl
        Return Nothing
    End Function

    Private Sub ShowStartPage()
    End Sub

    Private Sub ShowSummaryPage()
    End Sub

    Private Sub ClearPages()
    End Sub

    Private Sub SaveAnswer(control As AuditControl)
    End Sub

    Private Sub UpdateSummary()
    End Sub

    Private Sub LoadFromFile(fileName As String)
    End Sub

    Private Sub AddPage(question As AuditQuestion)
    End Sub

    Private Sub AddPageForTopic(topic As String, question As AuditQuestion)
    End Sub

    Private Sub TopicOption_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub WizardControl1_PrevClick(sender As Object, e As WizardCommandButtonClickEventArgs)
    End Sub

    Private Sub WizardControl1_FinishClick(sender As Object, e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnDefaultData_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnExportDoc_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SetStartNumber(number As Integer)
    End Sub

    Private Sub ExportDocument(fileName As String)
    End Sub

    Private Sub GridView_CustomColumnSort(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs)
    End Sub

    Private Sub btnStartPage_Click(sender As Object, e As EventArgs)
    End Sub

    Private Function GetSaveFileName() As String
        Return Nothing
    End Function

    Private Sub btnFontSetting_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnNewAudit_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnSaveAs_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtStartNumber_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Audit_Shown(sender As Object, e As EventArgs)
    End Sub

End Class
