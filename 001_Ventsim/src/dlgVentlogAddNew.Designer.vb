<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgVentlogAddNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UpdateArea As System.Windows.Forms.Button
    Friend WithEvents PersonnelPresent As System.Windows.Forms.TextBox
    Friend WithEvents RespiratoryProtection As System.Windows.Forms.ComboBox
    Friend WithEvents SiteStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Activity As System.Windows.Forms.ComboBox
    Friend WithEvents ReasonForReading As System.Windows.Forms.ComboBox
    Friend WithEvents GroupID As System.Windows.Forms.TextBox
    Friend WithEvents StationIDVal As System.Windows.Forms.TextBox
    Friend WithEvents StationName As System.Windows.Forms.TextBox
    Friend WithEvents PickLocation As System.Windows.Forms.Button
    Friend WithEvents lblAreaUnits As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoAddFavourites As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCANCEL As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents AutoWbGT As System.Windows.Forms.CheckBox
    Friend WithEvents PQSurvey As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RecordType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RecordValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Units As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PQ_P As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PQ_Q As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PQ_L As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutoVolume As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_Name As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimeValDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecordUnitsTextBox As System.Windows.Forms.TextBox
End Class
