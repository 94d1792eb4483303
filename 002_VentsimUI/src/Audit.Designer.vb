<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Audit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Topic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Title = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Result = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PassFail = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(784, 461)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'GridView
        '
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Topic, Me.Title, Me.Result, Me.PassFail})
        Me.GridView.GridControl = Me.GridControl1
        Me.GridView.Name = "GridView"
        Me.Topic.Caption = "Topic"
        Me.Topic.FieldName = "title"
        Me.Topic.Name = "Topic"
        Me.Topic.Visible = True
        Me.Topic.VisibleIndex = 0
        Me.Title.Caption = "Question"
        Me.Title.FieldName = "Question"
        Me.Title.Name = "Title"
        Me.Title.Visible = True
        Me.Title.VisibleIndex = 1
        Me.Result.Caption = "Comment"
        Me.Result.FieldName = "Comment"
        Me.Result.Name = "Result"
        Me.Result.Visible = True
        Me.Result.VisibleIndex = 2
        Me.PassFail.Caption = "Response"
        Me.PassFail.FieldName = "responseType"
        Me.PassFail.Name = "PassFail"
        Me.PassFail.Visible = True
        Me.PassFail.VisibleIndex = 3
        '
        'Audit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "Audit"
        Me.Text = "Audit Report"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents AuditControl1 As AuditControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents AuditQuestionBindingSource As BindingSource
    Private WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Private WithEvents StartPage As DevExpress.XtraWizard.WelcomeWizardPage
    Private WithEvents SummaryPage As DevExpress.XtraWizard.CompletionWizardPage
    Private WithEvents Fans As DevExpress.XtraEditors.CheckEdit
    Private WithEvents VentDucts As DevExpress.XtraEditors.CheckEdit
    Private WithEvents Airway As DevExpress.XtraEditors.CheckEdit
    Private WithEvents AirSizeOpt As DevExpress.XtraEditors.CheckEdit
    Private WithEvents StrInt As DevExpress.XtraEditors.CheckEdit
    Private WithEvents Therm As DevExpress.XtraEditors.CheckEdit
    Private WithEvents SimParam As DevExpress.XtraEditors.CheckEdit
    Private WithEvents EnvParam As DevExpress.XtraEditors.CheckEdit
    Private WithEvents btnLoadFile As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnDefaultData As DevExpress.XtraEditors.SimpleButton
    Private WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Private WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Private WithEvents Topic As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents Title As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents RepositoryItemColorEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Private WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Private WithEvents Result As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents PassFail As DevExpress.XtraGrid.Columns.GridColumn
    Private WithEvents btnExportDoc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStartPage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFontSetting As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStartNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Private WithEvents btnNewAudit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents btnSaveAs As DevExpress.XtraEditors.SimpleButton
End Class
