<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Audit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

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
