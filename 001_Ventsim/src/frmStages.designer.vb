<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStages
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub
    Friend WithEvents Datagrid As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TxtDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteStageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertStageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MergeWithPreviousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MergeWithNextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DuplicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents clnSurfaceWB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InUse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnUnique As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StageNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stageName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnSimAir As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnSimHeat As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clnWB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnSimulationYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnStartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clnEndDate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
