<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDynamicScript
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSimHeat = New System.Windows.Forms.CheckBox()
        Me.chkSimGases = New System.Windows.Forms.CheckBox()
        Me.chkSimDPM = New System.Windows.Forms.CheckBox()
        Me.chkSimContaminants = New System.Windows.Forms.CheckBox()
        Me.chkSimAirflow = New System.Windows.Forms.CheckBox()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.lblExcel = New System.Windows.Forms.Label()
        Me.btnFindExcelFile = New System.Windows.Forms.Button()
        Me.txt_ExcelFileName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nmMonitorFrequency = New System.Windows.Forms.NumericUpDown()
        Me.chkInterpolate = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.chkSimDust = New System.Windows.Forms.CheckBox()
        Me.btnEditSensors = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nmMonitorFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(510, 315)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(70, 30)
        Me.BtnCancel.TabIndex = 31
        Me.BtnCancel.Text = "Cancel"
        '
        'BtnOK
        '
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(430, 315)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(70, 30)
        Me.BtnOK.TabIndex = 30
        Me.BtnOK.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSimHeat)
        Me.GroupBox1.Controls.Add(Me.chkSimGases)
        Me.GroupBox1.Controls.Add(Me.chkSimDPM)
        Me.GroupBox1.Controls.Add(Me.chkSimContaminants)
        Me.GroupBox1.Controls.Add(Me.chkSimAirflow)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 229)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Simulation"
        '
        'chkSimHeat
        '
        Me.chkSimHeat.Enabled = False
        Me.chkSimHeat.Location = New System.Drawing.Point(3, 114)
        Me.chkSimHeat.Name = "chkSimHeat"
        Me.chkSimHeat.Size = New System.Drawing.Size(169, 23)
        Me.chkSimHeat.TabIndex = 4
        Me.chkSimHeat.Text = "Simulate Heat"
        Me.chkSimHeat.UseVisualStyleBackColor = True
        '
        'chkSimGases
        '
        Me.chkSimGases.Enabled = False
        Me.chkSimGases.Location = New System.Drawing.Point(3, 91)
        Me.chkSimGases.Name = "chkSimGases"
        Me.chkSimGases.Size = New System.Drawing.Size(169, 23)
        Me.chkSimGases.TabIndex = 3
        Me.chkSimGases.Text = "Simulate Gases"
        Me.chkSimGases.UseVisualStyleBackColor = True
        '
        'chkSimDPM
        '
        Me.chkSimDPM.Enabled = False
        Me.chkSimDPM.Location = New System.Drawing.Point(3, 68)
        Me.chkSimDPM.Name = "chkSimDPM"
        Me.chkSimDPM.Size = New System.Drawing.Size(169, 23)
        Me.chkSimDPM.TabIndex = 2
        Me.chkSimDPM.Text = "Simulate DPM"
        Me.chkSimDPM.UseVisualStyleBackColor = True
        '
        'chkSimContaminants
        '
        Me.chkSimContaminants.Location = New System.Drawing.Point(3, 45)
        Me.chkSimContaminants.Name = "chkSimContaminants"
        Me.chkSimContaminants.Size = New System.Drawing.Size(169, 23)
        Me.chkSimContaminants.TabIndex = 1
        Me.chkSimContaminants.Text = "Simulate Contaminants"
        Me.chkSimContaminants.UseVisualStyleBackColor = True
        '
        'chkSimAirflow
        '
        Me.chkSimAirflow.Location = New System.Drawing.Point(3, 22)
        Me.chkSimAirflow.Name = "chkSimAirflow"
        Me.chkSimAirflow.Size = New System.Drawing.Size(169, 23)
        Me.chkSimAirflow.TabIndex = 0
        Me.chkSimAirflow.Text = "Simulate Airflow"
        Me.chkSimAirflow.UseVisualStyleBackColor = True
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(11, 3)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(132, 46)
        Me.btnCreate.TabIndex = 35
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(304, 3)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(132, 46)
        Me.btnRun.TabIndex = 36
        Me.btnRun.Text = "Run"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(3, 3)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(95, 46)
        Me.btnTest.TabIndex = 37
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(102, 3)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(95, 46)
        Me.btnShow.TabIndex = 38
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'lblExcel
        '
        Me.lblExcel.AutoSize = True
        Me.lblExcel.Location = New System.Drawing.Point(0, 15)
        Me.lblExcel.Name = "lblExcel"
        Me.lblExcel.Size = New System.Drawing.Size(112, 13)
        Me.lblExcel.TabIndex = 39
        Me.lblExcel.Text = "Excel File Name (csv)"
        '
        'btnFindExcelFile
        '
        Me.btnFindExcelFile.Location = New System.Drawing.Point(577, 9)
        Me.btnFindExcelFile.Name = "btnFindExcelFile"
        Me.btnFindExcelFile.Size = New System.Drawing.Size(64, 20)
        Me.btnFindExcelFile.TabIndex = 40
        Me.btnFindExcelFile.Text = "Find..."
        Me.btnFindExcelFile.UseVisualStyleBackColor = True
        '
        'txt_ExcelFileName
        '
        Me.txt_ExcelFileName.Location = New System.Drawing.Point(143, 8)
        Me.txt_ExcelFileName.Name = "txt_ExcelFileName"
        Me.txt_ExcelFileName.Size = New System.Drawing.Size(426, 20)
        Me.txt_ExcelFileName.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(305, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Monitor Sensor Frequency (Minutes)"
        '
        'nmMonitorFrequency
        '
        Me.nmMonitorFrequency.Location = New System.Drawing.Point(488, 31)
        Me.nmMonitorFrequency.Name = "nmMonitorFrequency"
        Me.nmMonitorFrequency.Size = New System.Drawing.Size(46, 20)
        Me.nmMonitorFrequency.TabIndex = 46
        '
        'chkInterpolate
        '
        Me.chkInterpolate.Location = New System.Drawing.Point(304, 68)
        Me.chkInterpolate.Name = "chkInterpolate"
        Me.chkInterpolate.Size = New System.Drawing.Size(286, 23)
        Me.chkInterpolate.TabIndex = 47
        Me.chkInterpolate.Text = "Interpolate frequency all Sensors"
        Me.chkInterpolate.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnTest, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnCreate, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnRun, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 243)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(440, 52)
        Me.TableLayoutPanel2.TabIndex = 76
        '
        'chkSimDust
        '
        Me.chkSimDust.Enabled = False
        Me.chkSimDust.Location = New System.Drawing.Point(304, 91)
        Me.chkSimDust.Name = "chkSimDust"
        Me.chkSimDust.Size = New System.Drawing.Size(169, 23)
        Me.chkSimDust.TabIndex = 77
        Me.chkSimDust.Text = "Simulate Dust"
        Me.chkSimDust.UseVisualStyleBackColor = True
        '
        'btnEditSensors
        '
        Me.btnEditSensors.Location = New System.Drawing.Point(304, 118)
        Me.btnEditSensors.Name = "btnEditSensors"
        Me.btnEditSensors.Size = New System.Drawing.Size(132, 46)
        Me.btnEditSensors.TabIndex = 78
        Me.btnEditSensors.Text = "Edit Sensors"
        Me.btnEditSensors.UseVisualStyleBackColor = True
        '
        'dlgDynamicScript
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 360)
        Me.Controls.Add(Me.btnEditSensors)
        Me.Controls.Add(Me.chkSimDust)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.chkInterpolate)
        Me.Controls.Add(Me.nmMonitorFrequency)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_ExcelFileName)
        Me.Controls.Add(Me.btnFindExcelFile)
        Me.Controls.Add(Me.lblExcel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.Name = "dlgDynamicScript"
        Me.Text = "Dynamic Script"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.nmMonitorFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BtnCancel As Button
    Friend WithEvents BtnOK As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents chkSimHeat As CheckBox
    Friend WithEvents chkSimGases As CheckBox
    Friend WithEvents chkSimDPM As CheckBox
    Friend WithEvents chkSimContaminants As CheckBox
    Friend WithEvents chkSimAirflow As CheckBox
    Friend WithEvents btnCreate As Button
    Friend WithEvents btnRun As Button
    Friend WithEvents btnTest As Button
    Friend WithEvents btnShow As Button
    Friend WithEvents lblExcel As Label
    Friend WithEvents btnFindExcelFile As Button
    Friend WithEvents txt_ExcelFileName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents nmMonitorFrequency As NumericUpDown
    Friend WithEvents chkInterpolate As CheckBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents chkSimDust As CheckBox
    Friend WithEvents btnEditSensors As Button
End Class
