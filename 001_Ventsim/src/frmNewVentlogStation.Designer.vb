<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewVentlogStation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordedByCombo = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboAreaUnits = New System.Windows.Forms.ComboBox()
        Me.AreaTextBox = New System.Windows.Forms.TextBox()
        Me.TempVal = New System.Windows.Forms.CheckBox()
        Me.StopeVal = New System.Windows.Forms.TextBox()
        Me.GridVal = New System.Windows.Forms.TextBox()
        Me.DriveVal = New System.Windows.Forms.TextBox()
        Me.cmdCANCEL = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.NewLocation = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NewStationName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NewLevel = New System.Windows.Forms.ComboBox()
        Me.NewDescription = New System.Windows.Forms.TextBox()
        Me.NewGroup = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 125
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 122
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 124
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 55
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 125
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'RecordedByCombo
        '
        Me.RecordedByCombo.Location = New System.Drawing.Point(570, 327)
        Me.RecordedByCombo.Name = "RecordedByCombo"
        Me.RecordedByCombo.Size = New System.Drawing.Size(118, 21)
        Me.RecordedByCombo.Sorted = True
        Me.RecordedByCombo.TabIndex = 195
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(312, 327)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(247, 19)
        Me.Label7.TabIndex = 194
        Me.Label7.Text = "Recorded By:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(56, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(504, 18)
        Me.Label5.TabIndex = 193
        Me.Label5.Text = "Area"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(647, 491)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(17, 18)
        Me.Button1.TabIndex = 194
        Me.Button1.Text = "..."
        '
        'ComboAreaUnits
        '
        Me.ComboAreaUnits.Location = New System.Drawing.Point(570, 218)
        Me.ComboAreaUnits.Name = "ComboAreaUnits"
        Me.ComboAreaUnits.Size = New System.Drawing.Size(118, 21)
        Me.ComboAreaUnits.Sorted = True
        Me.ComboAreaUnits.TabIndex = 192
        '
        'AreaTextBox
        '
        Me.AreaTextBox.Location = New System.Drawing.Point(562, 218)
        Me.AreaTextBox.Name = "AreaTextBox"
        Me.AreaTextBox.Size = New System.Drawing.Size(160, 20)
        Me.AreaTextBox.TabIndex = 191
        '
        'TempVal
        '
        Me.TempVal.Appearance = System.Windows.Forms.Appearance.Button
        Me.TempVal.Location = New System.Drawing.Point(398, 371)
        Me.TempVal.Name = "TempVal"
        Me.TempVal.Size = New System.Drawing.Size(61, 24)
        Me.TempVal.TabIndex = 202
        Me.TempVal.Text = "Temp."
        '
        'StopeVal
        '
        Me.StopeVal.Location = New System.Drawing.Point(170, 371)
        Me.StopeVal.Multiline = True
        Me.StopeVal.Name = "StopeVal"
        Me.StopeVal.Size = New System.Drawing.Size(112, 24)
        Me.StopeVal.TabIndex = 203
        Me.StopeVal.WordWrap = False
        '
        'GridVal
        '
        Me.GridVal.Location = New System.Drawing.Point(289, 371)
        Me.GridVal.Multiline = True
        Me.GridVal.Name = "GridVal"
        Me.GridVal.Size = New System.Drawing.Size(104, 24)
        Me.GridVal.TabIndex = 200
        '
        'DriveVal
        '
        Me.DriveVal.Location = New System.Drawing.Point(60, 371)
        Me.DriveVal.Multiline = True
        Me.DriveVal.Name = "DriveVal"
        Me.DriveVal.Size = New System.Drawing.Size(104, 24)
        Me.DriveVal.TabIndex = 199
        '
        'cmdCANCEL
        '
        Me.cmdCANCEL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCANCEL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdCANCEL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCANCEL.Location = New System.Drawing.Point(672, 490)
        Me.cmdCANCEL.Name = "cmdCANCEL"
        Me.cmdCANCEL.Size = New System.Drawing.Size(96, 24)
        Me.cmdCANCEL.TabIndex = 197
        Me.cmdCANCEL.Text = "&Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(329, 490)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(192, 24)
        Me.cmdOK.TabIndex = 196
        Me.cmdOK.Text = "&Save && Exit"
        '
        'NewLocation
        '
        Me.NewLocation.Location = New System.Drawing.Point(627, 328)
        Me.NewLocation.Name = "NewLocation"
        Me.NewLocation.Size = New System.Drawing.Size(96, 20)
        Me.NewLocation.TabIndex = 206
        Me.NewLocation.WordWrap = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(56, 351)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(504, 18)
        Me.Label6.TabIndex = 205
        Me.Label6.Text = "Location"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(256, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 18)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "Description:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(56, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 18)
        Me.Label4.TabIndex = 189
        Me.Label4.Text = "Station Name:"
        '
        'NewStationName
        '
        Me.NewStationName.Location = New System.Drawing.Point(60, 285)
        Me.NewStationName.Name = "NewStationName"
        Me.NewStationName.Size = New System.Drawing.Size(144, 20)
        Me.NewStationName.TabIndex = 207
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(56, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(504, 18)
        Me.Label3.TabIndex = 188
        Me.Label3.Text = "Group"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(316, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(504, 18)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "Level"
        '
        'NewLevel
        '
        Me.NewLevel.Location = New System.Drawing.Point(320, 185)
        Me.NewLevel.Name = "NewLevel"
        Me.NewLevel.Size = New System.Drawing.Size(248, 21)
        Me.NewLevel.Sorted = True
        Me.NewLevel.TabIndex = 192
        '
        'NewDescription
        '
        Me.NewDescription.Location = New System.Drawing.Point(254, 285)
        Me.NewDescription.Name = "NewDescription"
        Me.NewDescription.Size = New System.Drawing.Size(489, 20)
        Me.NewDescription.TabIndex = 208
        Me.NewDescription.WordWrap = False
        '
        'NewGroup
        '
        Me.NewGroup.Location = New System.Drawing.Point(60, 185)
        Me.NewGroup.Name = "NewGroup"
        Me.NewGroup.Size = New System.Drawing.Size(248, 21)
        Me.NewGroup.Sorted = True
        Me.NewGroup.TabIndex = 191
        '
        'frmNewVentlogStation
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(840, 527)
        Me.Controls.Add(Me.RecordedByCombo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboAreaUnits)
        Me.Controls.Add(Me.AreaTextBox)
        Me.Controls.Add(Me.TempVal)
        Me.Controls.Add(Me.StopeVal)
        Me.Controls.Add(Me.GridVal)
        Me.Controls.Add(Me.DriveVal)
        Me.Controls.Add(Me.cmdCANCEL)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.NewLocation)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NewStationName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NewLevel)
        Me.Controls.Add(Me.NewDescription)
        Me.Controls.Add(Me.NewGroup)
        Me.Name = "frmNewVentlogStation"
        Me.Text = "Edit New Ventlog Station"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordedByCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboAreaUnits As System.Windows.Forms.ComboBox
    Friend WithEvents AreaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TempVal As System.Windows.Forms.CheckBox
    Friend WithEvents StopeVal As System.Windows.Forms.TextBox
    Friend WithEvents GridVal As System.Windows.Forms.TextBox
    Friend WithEvents DriveVal As System.Windows.Forms.TextBox
    Friend WithEvents cmdCANCEL As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents NewLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NewStationName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NewLevel As System.Windows.Forms.ComboBox
    Friend WithEvents NewDescription As System.Windows.Forms.TextBox
    Friend WithEvents NewGroup As System.Windows.Forms.ComboBox
End Class
