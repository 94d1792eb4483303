<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgVentlogAddNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StationIDVal = New System.Windows.Forms.TextBox()
        Me.StationName = New System.Windows.Forms.TextBox()
        Me.PickLocation = New System.Windows.Forms.Button()
        Me.txtArea = New System.Windows.Forms.TextBox()
        Me.lblAreaUnits = New System.Windows.Forms.Label()
        Me.DateTimeValDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.cmb_Name = New System.Windows.Forms.ComboBox()
        Me.ReasonForReading = New System.Windows.Forms.ComboBox()
        Me.Activity = New System.Windows.Forms.ComboBox()
        Me.SiteStatus = New System.Windows.Forms.ComboBox()
        Me.RespiratoryProtection = New System.Windows.Forms.ComboBox()
        Me.PersonnelPresent = New System.Windows.Forms.TextBox()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.StationIDVal.Location = New System.Drawing.Point(12, 12)
        Me.StationIDVal.Name = "StationIDVal"
        Me.StationName.Location = New System.Drawing.Point(140, 12)
        Me.StationName.Name = "StationName"
        Me.PickLocation.Location = New System.Drawing.Point(268, 11)
        Me.PickLocation.Name = "PickLocation"
        Me.PickLocation.Text = "Pick Site"
        Me.txtArea.Location = New System.Drawing.Point(12, 40)
        Me.txtArea.Name = "txtArea"
        Me.lblAreaUnits.Location = New System.Drawing.Point(140, 43)
        Me.lblAreaUnits.Name = "lblAreaUnits"
        Me.DateTimeValDateTimePicker.Location = New System.Drawing.Point(12, 68)
        Me.DateTimeValDateTimePicker.Name = "DateTimeValDateTimePicker"
        Me.DateTimeValDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.cmb_Name.Location = New System.Drawing.Point(268, 68)
        Me.cmb_Name.Name = "cmb_Name"
        Me.ReasonForReading.Location = New System.Drawing.Point(12, 96)
        Me.ReasonForReading.Name = "ReasonForReading"
        Me.Activity.Location = New System.Drawing.Point(140, 96)
        Me.Activity.Name = "Activity"
        Me.SiteStatus.Location = New System.Drawing.Point(268, 96)
        Me.SiteStatus.Name = "SiteStatus"
        Me.RespiratoryProtection.Location = New System.Drawing.Point(12, 124)
        Me.RespiratoryProtection.Name = "RespiratoryProtection"
        Me.PersonnelPresent.Location = New System.Drawing.Point(140, 124)
        Me.PersonnelPresent.Name = "PersonnelPresent"
        Me.CommentsTextBox.Location = New System.Drawing.Point(12, 152)
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(376, 20)
        Me.cmdOK.Location = New System.Drawing.Point(313, 180)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(400, 215)
        Me.Controls.Add(Me.StationIDVal)
        Me.Controls.Add(Me.StationName)
        Me.Controls.Add(Me.PickLocation)
        Me.Controls.Add(Me.DateTimeValDateTimePicker)
        Me.Controls.Add(Me.cmb_Name)
        Me.Controls.Add(Me.ReasonForReading)
        Me.Controls.Add(Me.Activity)
        Me.Controls.Add(Me.SiteStatus)
        Me.Controls.Add(Me.RespiratoryProtection)
        Me.Controls.Add(Me.PersonnelPresent)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "dlgVentlogAddNew"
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
