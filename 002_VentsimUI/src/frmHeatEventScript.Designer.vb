<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeatEventScript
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

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GrpFire As System.Windows.Forms.GroupBox
    Friend WithEvents btnEventUp As System.Windows.Forms.Button
    Friend WithEvents btnEventDown As System.Windows.Forms.Button
    Friend WithEvents EventList As System.Windows.Forms.ListBox
    Friend WithEvents cmbVentFirePresets As System.Windows.Forms.ComboBox
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents btnNewPreset As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuEventList As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InsertEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveEventToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoveUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAddEvent As System.Windows.Forms.Button
    Friend WithEvents btnRemovePreset As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCopyPreset As System.Windows.Forms.Button
    Friend WithEvents btn_CopytoClipBoard As System.Windows.Forms.Button
    Friend WithEvents btn_PasteFromClipboard As System.Windows.Forms.Button
    Friend WithEvents btnEventsToTable As System.Windows.Forms.Button
    Friend WithEvents btnDuplicate As System.Windows.Forms.Button
    Friend WithEvents btnEditEvent As System.Windows.Forms.Button
    Friend WithEvents btnFireWizard As System.Windows.Forms.Button
    Friend WithEvents btnGagWizard As System.Windows.Forms.Button

End Class
