Namespace NoteUI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteGraph
    Inherits Global.VentsimNoteForms.EditForms.VentsimNotesForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub

    Private WithEvents VentsimNoteGraph As System.Windows.Forms.DataVisualization.Charting.Chart

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetChartType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetColumnChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetLineChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetAreaChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditColoursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundLowerColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultColoursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimaryAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryAxisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomaticToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetSecondaryScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ShowPointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HidePointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineSizeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ColumnWidthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnWidth As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents AutomaticToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents pictureBox1 As PictureBox
    Private WithEvents recordTypeFilter As DevExpress.XtraEditors.LookUpEdit
    Private WithEvents labelControl6 As DevExpress.XtraEditors.LabelControl
    Private WithEvents ClearReason As DevExpress.XtraEditors.SimpleButton
    Private WithEvents clearRecordedBy As DevExpress.XtraEditors.SimpleButton
    Private WithEvents clearDateTo As DevExpress.XtraEditors.SimpleButton
    Private WithEvents clearDateFrom As DevExpress.XtraEditors.SimpleButton
    Private WithEvents labelControl8 As DevExpress.XtraEditors.LabelControl
    Private WithEvents labelControl2 As DevExpress.XtraEditors.LabelControl
    Private WithEvents labelControl4 As DevExpress.XtraEditors.LabelControl
    Private WithEvents labelControl5 As DevExpress.XtraEditors.LabelControl
    Private WithEvents reasonFilter As DevExpress.XtraEditors.LookUpEdit
    Private WithEvents dateEndFilter As DevExpress.XtraEditors.DateEdit
    Private WithEvents dateStartFilter As DevExpress.XtraEditors.DateEdit
    Private WithEvents personRecordingFilter As DevExpress.XtraEditors.LookUpEdit
    Private WithEvents ChartTitle As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
