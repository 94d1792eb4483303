<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgStatic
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnTest = New System.Windows.Forms.Button()
        Me.rbSelected = New System.Windows.Forms.RadioButton()
        Me.rbNative = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkSummariseInput = New System.Windows.Forms.CheckBox()
        Me.chkNewWorksheet = New System.Windows.Forms.CheckBox()
        Me.chkResetModel = New System.Windows.Forms.CheckBox()
        Me.chkOutOnlyInAirways = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtOutputFile = New System.Windows.Forms.TextBox()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtOutputPrefix = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lblExcel = New System.Windows.Forms.Label()
        Me.btnFindExcelFile = New System.Windows.Forms.Button()
        Me.txt_ScriptName = New System.Windows.Forms.TextBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.chkSimHeat = New System.Windows.Forms.CheckBox()
        Me.chkSimGases = New System.Windows.Forms.CheckBox()
        Me.chkSimDPM = New System.Windows.Forms.CheckBox()
        Me.chkSimContaminants = New System.Windows.Forms.CheckBox()
        Me.chkSimAirflow = New System.Windows.Forms.CheckBox()
        Me.txtOutputFolder = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.chkExcludeDate = New System.Windows.Forms.CheckBox()
        Me.ageInPicker = New System.Windows.Forms.DateTimePicker()
        Me.HRA1 = New System.Windows.Forms.TextBox()
        Me.lblStaticScriptDisplay = New System.Windows.Forms.Label()
        Me.lblScriptLabel = New System.Windows.Forms.Label()
        Me.listOutput = New System.Windows.Forms.ListBox()
        Me.checkRun = New System.Windows.Forms.CheckBox()
        Me.chkSimDust = New System.Windows.Forms.CheckBox()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.btnTest)
        Me.GroupBox4.Controls.Add(Me.rbSelected)
        Me.GroupBox4.Controls.Add(Me.rbNative)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 361)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(571, 45)
        Me.GroupBox4.TabIndex = 84
        Me.GroupBox4.TabStop = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(468, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "引用"
        Me.ToolTip1.SetToolTip(Me.Button1, "选择文件内的数据源")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnTest
        '
        Me.btnTest.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTest.Location = New System.Drawing.Point(380, 14)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(83, 23)
        Me.btnTest.TabIndex = 10
        Me.btnTest.Text = "测试"
        Me.ToolTip1.SetToolTip(Me.btnTest, "选择文件内的数据源")
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'rbSelected
        '
        Me.rbSelected.AutoSize = True
        Me.rbSelected.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbSelected.Location = New System.Drawing.Point(216, 17)
        Me.rbSelected.Name = "rbSelected"
        Me.rbSelected.Size = New System.Drawing.Size(74, 18)
        Me.rbSelected.TabIndex = 8
        Me.rbSelected.TabStop = True
        Me.rbSelected.Text = "已选模型"
        Me.rbSelected.UseVisualStyleBackColor = True
        '
        'rbNative
        '
        Me.rbNative.AutoSize = True
        Me.rbNative.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbNative.Location = New System.Drawing.Point(19, 17)
        Me.rbNative.Name = "rbNative"
        Me.rbNative.Size = New System.Drawing.Size(182, 18)
        Me.rbNative.TabIndex = 7
        Me.rbNative.TabStop = True
        Me.rbNative.Text = "创建新的"
        Me.rbNative.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkSummariseInput)
        Me.GroupBox2.Controls.Add(Me.chkNewWorksheet)
        Me.GroupBox2.Controls.Add(Me.chkResetModel)
        Me.GroupBox2.Controls.Add(Me.chkOutOnlyInAirways)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtOutputFile)
        Me.GroupBox2.Controls.Add(Me.btnCreate)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(571, 93)
        Me.GroupBox2.TabIndex = 83
        Me.GroupBox2.TabStop = False
        '
        'chkSummariseInput
        '
        Me.chkSummariseInput.Checked = True
        Me.chkSummariseInput.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSummariseInput.Location = New System.Drawing.Point(344, 47)
        Me.chkSummariseInput.Name = "chkSummariseInput"
        Me.chkSummariseInput.Size = New System.Drawing.Size(20, 43)
        Me.chkSummariseInput.TabIndex = 107
        Me.chkSummariseInput.Visible = False
        '
        'chkNewWorksheet
        '
        Me.chkNewWorksheet.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkNewWorksheet.Location = New System.Drawing.Point(19, 47)
        Me.chkNewWorksheet.Name = "chkNewWorksheet"
        Me.chkNewWorksheet.Size = New System.Drawing.Size(305, 43)
        Me.chkNewWorksheet.TabIndex = 105
        Me.chkNewWorksheet.Text = "Create new worksheet rather than overwrite old worksheet"
        '
        'chkResetModel
        '
        Me.chkResetModel.Checked = True
        Me.chkResetModel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkResetModel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkResetModel.Location = New System.Drawing.Point(312, 18)
        Me.chkResetModel.Name = "chkResetModel"
        Me.chkResetModel.Size = New System.Drawing.Size(20, 24)
        Me.chkResetModel.TabIndex = 100
        Me.chkResetModel.Visible = False
        '
        'chkOutOnlyInAirways
        '
        Me.chkOutOnlyInAirways.Checked = True
        Me.chkOutOnlyInAirways.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOutOnlyInAirways.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkOutOnlyInAirways.Location = New System.Drawing.Point(22, 47)
        Me.chkOutOnlyInAirways.Name = "chkOutOnlyInAirways"
        Me.chkOutOnlyInAirways.Size = New System.Drawing.Size(20, 24)
        Me.chkOutOnlyInAirways.TabIndex = 104
        Me.chkOutOnlyInAirways.Text = "Output only in airways"
        Me.chkOutOnlyInAirways.Visible = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(468, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Browse..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label3.Location = New System.Drawing.Point(19, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 18)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Report file"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOutputFile
        '
        Me.txtOutputFile.Location = New System.Drawing.Point(86, 15)
        Me.txtOutputFile.Name = "txtOutputFile"
        Me.txtOutputFile.Size = New System.Drawing.Size(260, 22)
        Me.txtOutputFile.TabIndex = 10
        '
        'btnCreate
        '
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCreate.Location = New System.Drawing.Point(380, 14)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(83, 23)
        Me.btnCreate.TabIndex = 11
        Me.btnCreate.Text = "Create..."
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnShow)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtOutputPrefix)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.lblExcel)
        Me.GroupBox3.Controls.Add(Me.btnFindExcelFile)
        Me.GroupBox3.Controls.Add(Me.txt_ScriptName)
        Me.GroupBox3.Controls.Add(Me.BtnCancel)
        Me.GroupBox3.Controls.Add(Me.BtnOK)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 408)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(571, 94)
        Me.GroupBox3.TabIndex = 85
        Me.GroupBox3.TabStop = False
        '
        'btnShow
        '
        Me.btnShow.Enabled = False
        Me.btnShow.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnShow.Location = New System.Drawing.Point(468, 10)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(89, 23)
        Me.btnShow.TabIndex = 82
        Me.btnShow.Text = "Show DYO File"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Location = New System.Drawing.Point(8, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 18)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "测试脚本编号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtOutputPrefix
        '
        Me.txtOutputPrefix.Location = New System.Drawing.Point(95, 11)
        Me.txtOutputPrefix.Name = "txtOutputPrefix"
        Me.txtOutputPrefix.Size = New System.Drawing.Size(260, 22)
        Me.txtOutputPrefix.TabIndex = 0
        Me.txtOutputPrefix.Text = "静态脚本名"
        Me.txtOutputPrefix.Visible = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 18)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "选择数据源表格"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Visible = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Location = New System.Drawing.Point(486, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 23)
        Me.Button4.TabIndex = 66
        Me.Button4.Text = "Browse..."
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'lblExcel
        '
        Me.lblExcel.BackColor = System.Drawing.SystemColors.Control
        Me.lblExcel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblExcel.Location = New System.Drawing.Point(96, 34)
        Me.lblExcel.Name = "lblExcel"
        Me.lblExcel.Size = New System.Drawing.Size(260, 14)
        Me.lblExcel.TabIndex = 65
        Me.lblExcel.Visible = False
        '
        'btnFindExcelFile
        '
        Me.btnFindExcelFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnFindExcelFile.Location = New System.Drawing.Point(486, 9)
        Me.btnFindExcelFile.Name = "btnFindExcelFile"
        Me.btnFindExcelFile.Size = New System.Drawing.Size(72, 23)
        Me.btnFindExcelFile.TabIndex = 1
        Me.btnFindExcelFile.Text = "测试..."
        Me.btnFindExcelFile.UseVisualStyleBackColor = True
        Me.btnFindExcelFile.Visible = False
        '
        'txt_ScriptName
        '
        Me.txt_ScriptName.Location = New System.Drawing.Point(189, 10)
        Me.txt_ScriptName.Name = "txt_ScriptName"
        Me.txt_ScriptName.Size = New System.Drawing.Size(260, 22)
        Me.txt_ScriptName.TabIndex = 81
        '
        'BtnCancel
        '
        Me.BtnCancel.CausesValidation = False
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancel.Location = New System.Drawing.Point(280, 54)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(60, 24)
        Me.BtnCancel.TabIndex = 69
        Me.BtnCancel.Tag = ""
        Me.BtnCancel.Text = "关闭"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnOK.Location = New System.Drawing.Point(216, 54)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(60, 24)
        Me.BtnOK.TabIndex = 68
        Me.BtnOK.Tag = ""
        Me.BtnOK.Text = "确定"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'chkSimHeat
        '
        Me.chkSimHeat.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimHeat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimHeat.Location = New System.Drawing.Point(90, 72)
        Me.chkSimHeat.Name = "chkSimHeat"
        Me.chkSimHeat.Size = New System.Drawing.Size(26, 19)
        Me.chkSimHeat.TabIndex = 124
        Me.chkSimHeat.Text = "热能"
        Me.chkSimHeat.Visible = False
        '
        'chkSimGases
        '
        Me.chkSimGases.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimGases.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimGases.Location = New System.Drawing.Point(90, 53)
        Me.chkSimGases.Name = "chkSimGases"
        Me.chkSimGases.Size = New System.Drawing.Size(26, 19)
        Me.chkSimGases.TabIndex = 123
        Me.chkSimGases.Text = "气体"
        Me.chkSimGases.Visible = False
        '
        'chkSimDPM
        '
        Me.chkSimDPM.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimDPM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimDPM.Location = New System.Drawing.Point(202, 36)
        Me.chkSimDPM.Name = "chkSimDPM"
        Me.chkSimDPM.Size = New System.Drawing.Size(20, 18)
        Me.chkSimDPM.TabIndex = 122
        Me.chkSimDPM.Text = "PM10"
        Me.chkSimDPM.Visible = False
        '
        'chkSimContaminants
        '
        Me.chkSimContaminants.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimContaminants.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimContaminants.Location = New System.Drawing.Point(90, 17)
        Me.chkSimContaminants.Name = "chkSimContaminants"
        Me.chkSimContaminants.Size = New System.Drawing.Size(26, 19)
        Me.chkSimContaminants.TabIndex = 116
        Me.chkSimContaminants.Text = "污染物"
        Me.chkSimContaminants.Visible = False
        '
        'chkSimAirflow
        '
        Me.chkSimAirflow.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimAirflow.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimAirflow.Location = New System.Drawing.Point(18, 36)
        Me.chkSimAirflow.Name = "chkSimAirflow"
        Me.chkSimAirflow.Size = New System.Drawing.Size(26, 19)
        Me.chkSimAirflow.TabIndex = 120
        Me.chkSimAirflow.Text = "通风"
        Me.chkSimAirflow.Visible = False
        '
        'txtOutputFolder
        '
        Me.txtOutputFolder.Location = New System.Drawing.Point(86, 36)
        Me.txtOutputFolder.Name = "txtOutputFolder"
        Me.txtOutputFolder.Size = New System.Drawing.Size(260, 22)
        Me.txtOutputFolder.TabIndex = 0
        Me.txtOutputFolder.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(571, 88)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.chkExcludeDate, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ageInPicker, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.HRA1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStaticScriptDisplay, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblScriptLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.listOutput, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.checkRun, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 18)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(565, 67)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'chkExcludeDate
        '
        Me.chkExcludeDate.Checked = True
        Me.chkExcludeDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExcludeDate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkExcludeDate.Location = New System.Drawing.Point(4, 4)
        Me.chkExcludeDate.Name = "chkExcludeDate"
        Me.chkExcludeDate.Size = New System.Drawing.Size(72, 16)
        Me.chkExcludeDate.TabIndex = 1
        Me.chkExcludeDate.Text = "截至日期"
        '
        'ageInPicker
        '
        Me.ageInPicker.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.ageInPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Custom]
        Me.ageInPicker.Location = New System.Drawing.Point(93, 3)
        Me.ageInPicker.Name = "ageInPicker"
        Me.ageInPicker.Size = New System.Drawing.Size(120, 22)
        Me.ageInPicker.TabIndex = 0
        Me.ageInPicker.Value = New Date(2022, 8, 25, 12, 0, 0, 0)
        '
        'HRA1
        '
        Me.HRA1.Location = New System.Drawing.Point(219, 3)
        Me.HRA1.Name = "HRA1"
        Me.HRA1.Size = New System.Drawing.Size(260, 22)
        Me.HRA1.TabIndex = 8
        Me.HRA1.Text = "Please select a .dyo file \ This layout is a example to read markup file"
        '
        'lblStaticScriptDisplay
        '
        Me.lblStaticScriptDisplay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblStaticScriptDisplay.Location = New System.Drawing.Point(483, 0)
        Me.lblStaticScriptDisplay.Name = "lblStaticScriptDisplay"
        Me.TableLayoutPanel2.SetRowSpan(Me.lblStaticScriptDisplay, 2)
        Me.lblStaticScriptDisplay.Size = New System.Drawing.Size(95, 46)
        Me.lblStaticScriptDisplay.TabIndex = 9
        '
        'lblScriptLabel
        '
        Me.lblScriptLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblScriptLabel.Location = New System.Drawing.Point(4, 25)
        Me.lblScriptLabel.Name = "lblScriptLabel"
        Me.lblScriptLabel.Size = New System.Drawing.Size(72, 16)
        Me.lblScriptLabel.TabIndex = 10
        Me.lblScriptLabel.Text = "主体脚本"
        Me.lblScriptLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'listOutput
        '
        Me.listOutput.FormattingEnabled = True
        Me.listOutput.ItemHeight = 14
        Me.listOutput.Location = New System.Drawing.Point(93, 53)
        Me.listOutput.Name = "listOutput"
        Me.TableLayoutPanel2.SetRowSpan(Me.listOutput, 2)
        Me.listOutput.Size = New System.Drawing.Size(120, 46)
        Me.listOutput.TabIndex = 12
        '
        'checkRun
        '
        Me.checkRun.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.checkRun.Location = New System.Drawing.Point(93, 28)
        Me.checkRun.Name = "checkRun"
        Me.checkRun.Size = New System.Drawing.Size(120, 16)
        Me.checkRun.TabIndex = 13
        Me.checkRun.Text = "运行脚本"
        '
        'chkSimDust
        '
        Me.chkSimDust.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSimDust.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSimDust.Location = New System.Drawing.Point(202, 54)
        Me.chkSimDust.Name = "chkSimDust"
        Me.chkSimDust.Size = New System.Drawing.Size(20, 17)
        Me.chkSimDust.TabIndex = 125
        Me.chkSimDust.Text = "PM2.5"
        Me.chkSimDust.Visible = False
        '
        'dlgStatic
        '
        Me.ClientSize = New System.Drawing.Size(584, 528)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.chkSimDust)
        Me.Controls.Add(Me.chkSimHeat)
        Me.Controls.Add(Me.chkSimGases)
        Me.Controls.Add(Me.chkSimDPM)
        Me.Controls.Add(Me.chkSimContaminants)
        Me.Controls.Add(Me.chkSimAirflow)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtOutputFolder)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgStatic"
        Me.ShowInTaskbar = False
        Me.Text = "静态脚本"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents rbSelected As System.Windows.Forms.RadioButton
    Friend WithEvents rbNative As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSummariseInput As System.Windows.Forms.CheckBox
    Friend WithEvents chkNewWorksheet As System.Windows.Forms.CheckBox
    Friend WithEvents chkResetModel As System.Windows.Forms.CheckBox
    Friend WithEvents chkOutOnlyInAirways As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOutputFile As System.Windows.Forms.TextBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOutputPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblExcel As System.Windows.Forms.Label
    Friend WithEvents btnFindExcelFile As System.Windows.Forms.Button
    Friend WithEvents txt_ScriptName As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents chkSimHeat As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimGases As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimDPM As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimContaminants As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimAirflow As System.Windows.Forms.CheckBox
    Friend WithEvents txtOutputFolder As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents chkExcludeDate As CheckBox
    Friend WithEvents ageInPicker As DateTimePicker
    Public WithEvents HRA1 As TextBox
    Friend WithEvents lblStaticScriptDisplay As Label
    Friend WithEvents lblScriptLabel As Label
    Friend WithEvents listOutput As ListBox
    Friend WithEvents checkRun As CheckBox
    Friend WithEvents chkSimDust As CheckBox
End Class
