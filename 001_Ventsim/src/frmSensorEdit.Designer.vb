<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorEdit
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
        Me.components = New System.ComponentModel.Container()
        Me.cmbMappedAirway = New System.Windows.Forms.ComboBox()
        Me.cmbEquipType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkActivate = New System.Windows.Forms.CheckBox()
        Me.chkAlarmHigh = New System.Windows.Forms.CheckBox()
        Me.txtAlarmHigh = New System.Windows.Forms.TextBox()
        Me.txtAlarmLow = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkAlarmLow = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDefault = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnFind = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbSensorType = New System.Windows.Forms.ComboBox()
        Me.LblNumber = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkSimulate = New System.Windows.Forms.CheckBox()
        Me.cmbSensorID = New System.Windows.Forms.ComboBox()
        Me.cmbMetricImperial = New System.Windows.Forms.ComboBox()
        Me.cmbUnitType = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtComment = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbMappedAirway
        '
        Me.cmbMappedAirway.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMappedAirway.Location = New System.Drawing.Point(22, 145)
        Me.cmbMappedAirway.Name = "cmbMappedAirway"
        Me.cmbMappedAirway.Size = New System.Drawing.Size(240, 21)
        Me.cmbMappedAirway.TabIndex = 128
        '
        'cmbEquipType
        '
        Me.cmbEquipType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEquipType.Location = New System.Drawing.Point(22, 43)
        Me.cmbEquipType.Name = "cmbEquipType"
        Me.cmbEquipType.Size = New System.Drawing.Size(240, 21)
        Me.cmbEquipType.TabIndex = 126
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Machine ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "Mapped Airway"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 309)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Sensor Activated"
        '
        'chkActivate
        '
        Me.chkActivate.AutoSize = True
        Me.chkActivate.Location = New System.Drawing.Point(22, 325)
        Me.chkActivate.Name = "chkActivate"
        Me.chkActivate.Size = New System.Drawing.Size(15, 14)
        Me.chkActivate.TabIndex = 131
        Me.chkActivate.UseVisualStyleBackColor = True
        '
        'chkAlarmHigh
        '
        Me.chkAlarmHigh.AutoSize = True
        Me.chkAlarmHigh.Location = New System.Drawing.Point(25, 362)
        Me.chkAlarmHigh.Name = "chkAlarmHigh"
        Me.chkAlarmHigh.Size = New System.Drawing.Size(15, 14)
        Me.chkAlarmHigh.TabIndex = 133
        Me.chkAlarmHigh.UseVisualStyleBackColor = True
        '
        'txtAlarmHigh
        '
        Me.txtAlarmHigh.Location = New System.Drawing.Point(83, 360)
        Me.txtAlarmHigh.Name = "txtAlarmHigh"
        Me.txtAlarmHigh.ReadOnly = True
        Me.txtAlarmHigh.Size = New System.Drawing.Size(100, 20)
        Me.txtAlarmHigh.TabIndex = 134
        '
        'txtAlarmLow
        '
        Me.txtAlarmLow.Location = New System.Drawing.Point(83, 392)
        Me.txtAlarmLow.Name = "txtAlarmLow"
        Me.txtAlarmLow.ReadOnly = True
        Me.txtAlarmLow.Size = New System.Drawing.Size(100, 20)
        Me.txtAlarmLow.TabIndex = 135
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(46, 364)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "High"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 349)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Alarm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(46, 396)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Low"
        '
        'chkAlarmLow
        '
        Me.chkAlarmLow.AutoSize = True
        Me.chkAlarmLow.Location = New System.Drawing.Point(25, 394)
        Me.chkAlarmLow.Name = "chkAlarmLow"
        Me.chkAlarmLow.Size = New System.Drawing.Size(15, 14)
        Me.chkAlarmLow.TabIndex = 139
        Me.chkAlarmLow.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 247)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 140
        Me.Label8.Text = "Sensor Description"
        '
        'txtDescription
        '
        Me.txtDescription.AcceptsReturn = True
        Me.txtDescription.AcceptsTab = True
        Me.txtDescription.BackColor = System.Drawing.SystemColors.Window
        Me.txtDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescription.Location = New System.Drawing.Point(22, 262)
        Me.txtDescription.MaxLength = 2048
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(390, 38)
        Me.txtDescription.TabIndex = 141
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDefault)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 337)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 83)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Default Simulation Value"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(56, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 144
        Me.Label9.Text = "Default Reading"
        '
        'txtDefault
        '
        Me.txtDefault.Location = New System.Drawing.Point(44, 52)
        Me.txtDefault.Name = "txtDefault"
        Me.txtDefault.ReadOnly = True
        Me.txtDefault.Size = New System.Drawing.Size(100, 20)
        Me.txtDefault.TabIndex = 143
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(312, 436)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(101, 25)
        Me.btnCancel.TabIndex = 145
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(205, 437)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(101, 25)
        Me.btnOK.TabIndex = 146
        Me.btnOK.Text = "Save and Close"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(12, 13)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(22, 21)
        Me.btnPrevious.TabIndex = 147
        Me.btnPrevious.Text = "/"
        Me.btnPrevious.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(170, 13)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(22, 21)
        Me.btnNext.TabIndex = 148
        Me.btnNext.Text = "\"
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(448, 180)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(45, 22)
        Me.btnFind.TabIndex = 149
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Sensor Type"
        '
        'cmbSensorType
        '
        Me.cmbSensorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSensorType.Location = New System.Drawing.Point(22, 103)
        Me.cmbSensorType.Name = "cmbSensorType"
        Me.cmbSensorType.Size = New System.Drawing.Size(240, 21)
        Me.cmbSensorType.TabIndex = 151
        '
        'LblNumber
        '
        Me.LblNumber.AutoSize = True
        Me.LblNumber.Location = New System.Drawing.Point(37, 16)
        Me.LblNumber.Name = "LblNumber"
        Me.LblNumber.Size = New System.Drawing.Size(19, 13)
        Me.LblNumber.TabIndex = 152
        Me.LblNumber.Text = "ID,"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(254, 309)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 154
        Me.Label10.Text = "Simulate in future"
        '
        'chkSimulate
        '
        Me.chkSimulate.AutoSize = True
        Me.chkSimulate.Location = New System.Drawing.Point(257, 325)
        Me.chkSimulate.Name = "chkSimulate"
        Me.chkSimulate.Size = New System.Drawing.Size(15, 14)
        Me.chkSimulate.TabIndex = 153
        Me.chkSimulate.UseVisualStyleBackColor = True
        '
        'cmbSensorID
        '
        Me.cmbSensorID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSensorID.FormattingEnabled = True
        Me.cmbSensorID.Location = New System.Drawing.Point(298, 86)
        Me.cmbSensorID.Name = "cmbSensorID"
        Me.cmbSensorID.Size = New System.Drawing.Size(115, 21)
        Me.cmbSensorID.TabIndex = 155
        '
        'cmbMetricImperial
        '
        Me.cmbMetricImperial.FormattingEnabled = True
        Me.cmbMetricImperial.Items.AddRange(New Object() {"Metric", "Imperial"})
        Me.cmbMetricImperial.Location = New System.Drawing.Point(308, 27)
        Me.cmbMetricImperial.Name = "cmbMetricImperial"
        Me.cmbMetricImperial.Size = New System.Drawing.Size(49, 21)
        Me.cmbMetricImperial.TabIndex = 156
        '
        'cmbUnitType
        '
        Me.cmbUnitType.Location = New System.Drawing.Point(363, 29)
        Me.cmbUnitType.Name = "cmbUnitType"
        Me.cmbUnitType.ReadOnly = True
        Me.cmbUnitType.Size = New System.Drawing.Size(49, 20)
        Me.cmbUnitType.TabIndex = 157
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(159, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 13)
        Me.Label11.TabIndex = 158
        Me.Label11.Text = "Default Units of Measurement"
        '
        'txtComment
        '
        Me.txtComment.AcceptsReturn = True
        Me.txtComment.AcceptsTab = True
        Me.txtComment.BackColor = System.Drawing.SystemColors.Window
        Me.txtComment.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtComment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtComment.Location = New System.Drawing.Point(22, 203)
        Me.txtComment.MaxLength = 2048
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.ReadOnly = True
        Me.txtComment.Size = New System.Drawing.Size(390, 38)
        Me.txtComment.TabIndex = 159
        '
        'frmSensorEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 477)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbUnitType)
        Me.Controls.Add(Me.cmbMetricImperial)
        Me.Controls.Add(Me.cmbSensorID)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.chkSimulate)
        Me.Controls.Add(Me.LblNumber)
        Me.Controls.Add(Me.cmbSensorType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.chkAlarmLow)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtAlarmLow)
        Me.Controls.Add(Me.txtAlarmHigh)
        Me.Controls.Add(Me.chkAlarmHigh)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkActivate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbEquipType)
        Me.Controls.Add(Me.cmbMappedAirway)
        Me.Name = "frmSensorEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sensor Properties"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmbMappedAirway As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEquipType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkActivate As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlarmHigh As System.Windows.Forms.CheckBox
    Friend WithEvents txtAlarmHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtAlarmLow As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkAlarmLow As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDefault As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSensorType As System.Windows.Forms.ComboBox
    Friend WithEvents LblNumber As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkSimulate As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSensorID As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMetricImperial As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUnitType As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtComment As System.Windows.Forms.TextBox

End Class
