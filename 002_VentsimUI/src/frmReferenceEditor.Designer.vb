<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReferenceEditor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdSecondary As System.Windows.Forms.Button
    Public WithEvents cmbPrimary As ComboBoxSeperator
    Public WithEvents cmbSecondary As ComboBoxSeperator
    Friend WithEvents cmdPrimary As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelColour As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TrackTransparency As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCANCEL As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents grpLayers As System.Windows.Forms.GroupBox
    Friend WithEvents btnSplit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnResetS As System.Windows.Forms.Button
    Friend WithEvents btnResetP As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbLayerNames As Windows.Forms.TextBox
    Friend WithEvents btnMerge As Windows.Forms.Button
    Friend WithEvents StageControl As StageControl
    Friend WithEvents Label2 As Label
    Friend WithEvents txtOriginFile As TextBox
    Public WithEvents lblOriginFile As Label
End Class
