<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgFanLoss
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.grpExit = New System.Windows.Forms.GroupBox()
        Me.lblUnitQ2 = New System.Windows.Forms.Label()
        Me.lblUnitP2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblUnitP1 = New System.Windows.Forms.Label()
        Me.lblUnitQ1 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtR1 = New System.Windows.Forms.TextBox()
        Me.lblUnitR = New System.Windows.Forms.Label()
        Me.lblUnitR2 = New System.Windows.Forms.Label()
        Me.TxtR2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.nmq2 = New System.Windows.Forms.TextBox()
        Me.nmp2 = New System.Windows.Forms.TextBox()
        Me.nms2 = New System.Windows.Forms.TextBox()
        Me.nmq1 = New System.Windows.Forms.TextBox()
        Me.nmp1 = New System.Windows.Forms.TextBox()
        Me.nms1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MotorTimeConstant = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.MotorTimeConstant, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(823, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 75)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(347, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 69)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 57
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(157, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(62, 69)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 56
        Me.PictureBox3.TabStop = False
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.lblUnitQ2)
        Me.grpExit.Controls.Add(Me.lblUnitP2)
        Me.grpExit.Controls.Add(Me.TextBox3)
        Me.grpExit.Controls.Add(Me.TextBox2)
        Me.grpExit.Controls.Add(Me.TextBox1)
        Me.grpExit.Location = New System.Drawing.Point(58, 29)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(381, 147)
        Me.grpExit.TabIndex = 44
        Me.grpExit.TabStop = False
        Me.grpExit.Text = "Exit Loss Coefficients"
        '
        'lblUnitQ2
        '
        Me.lblUnitQ2.AutoSize = True
        Me.lblUnitQ2.Location = New System.Drawing.Point(227, 98)
        Me.lblUnitQ2.Name = "lblUnitQ2"
        Me.lblUnitQ2.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitQ2.TabIndex = 6
        Me.lblUnitQ2.Text = "Units"
        '
        'lblUnitP2
        '
        Me.lblUnitP2.AutoSize = True
        Me.lblUnitP2.Location = New System.Drawing.Point(227, 74)
        Me.lblUnitP2.Name = "lblUnitP2"
        Me.lblUnitP2.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitP2.TabIndex = 7
        Me.lblUnitP2.Text = "Units"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(124, 95)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(84, 20)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(124, 16)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(84, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(124, 42)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(84, 20)
        Me.TextBox1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnitP1)
        Me.GroupBox1.Controls.Add(Me.lblUnitQ1)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Location = New System.Drawing.Point(58, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 147)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inlet Loss Coefficients"
        '
        'lblUnitP1
        '
        Me.lblUnitP1.AutoSize = True
        Me.lblUnitP1.Location = New System.Drawing.Point(227, 69)
        Me.lblUnitP1.Name = "lblUnitP1"
        Me.lblUnitP1.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitP1.TabIndex = 7
        Me.lblUnitP1.Text = "Units"
        '
        'lblUnitQ1
        '
        Me.lblUnitQ1.AutoSize = True
        Me.lblUnitQ1.Location = New System.Drawing.Point(227, 95)
        Me.lblUnitQ1.Name = "lblUnitQ1"
        Me.lblUnitQ1.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitQ1.TabIndex = 6
        Me.lblUnitQ1.Text = "Units"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(124, 42)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(84, 20)
        Me.TextBox4.TabIndex = 2
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(124, 16)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(84, 20)
        Me.TextBox5.TabIndex = 1
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(124, 92)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(84, 20)
        Me.TextBox6.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Pressure coefficient:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Flow coefficient:"
        '
        'btnCancel
        '
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(532, 271)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 22)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.CausesValidation = False
        Me.btnOK.Location = New System.Drawing.Point(451, 271)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 22)
        Me.btnOK.TabIndex = 14
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(47, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Inlet circle resistance factor:"
        '
        'TxtR1
        '
        Me.TxtR1.Location = New System.Drawing.Point(186, 55)
        Me.TxtR1.MaxLength = 50
        Me.TxtR1.Name = "TxtR1"
        Me.TxtR1.ReadOnly = True
        Me.TxtR1.Size = New System.Drawing.Size(91, 20)
        Me.TxtR1.TabIndex = 57
        '
        'lblUnitR
        '
        Me.lblUnitR.AutoSize = True
        Me.lblUnitR.Location = New System.Drawing.Point(277, 59)
        Me.lblUnitR.Name = "lblUnitR"
        Me.lblUnitR.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitR.TabIndex = 60
        Me.lblUnitR.Text = "Units"
        '
        'lblUnitR2
        '
        Me.lblUnitR2.AutoSize = True
        Me.lblUnitR2.Location = New System.Drawing.Point(277, 59)
        Me.lblUnitR2.Name = "lblUnitR2"
        Me.lblUnitR2.Size = New System.Drawing.Size(28, 13)
        Me.lblUnitR2.TabIndex = 62
        Me.lblUnitR2.Text = "Units"
        '
        'TxtR2
        '
        Me.TxtR2.Location = New System.Drawing.Point(186, 55)
        Me.TxtR2.MaxLength = 50
        Me.TxtR2.Name = "TxtR2"
        Me.TxtR2.ReadOnly = True
        Me.TxtR2.Size = New System.Drawing.Size(91, 20)
        Me.TxtR2.TabIndex = 61
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Outlet circle resistance factor:"
        '
        'nmq2
        '
        Me.nmq2.Location = New System.Drawing.Point(124, 68)
        Me.nmq2.Name = "nmq2"
        Me.nmq2.Size = New System.Drawing.Size(84, 20)
        Me.nmq2.TabIndex = 0
        '
        'nmp2
        '
        Me.nmp2.Location = New System.Drawing.Point(124, 16)
        Me.nmp2.Name = "nmp2"
        Me.nmp2.Size = New System.Drawing.Size(84, 20)
        Me.nmp2.TabIndex = 0
        '
        'nms2
        '
        Me.nms2.Location = New System.Drawing.Point(124, 16)
        Me.nms2.Name = "nms2"
        Me.nms2.Size = New System.Drawing.Size(84, 20)
        Me.nms2.TabIndex = 0
        '
        'nmq1
        '
        Me.nmq1.Location = New System.Drawing.Point(124, 92)
        Me.nmq1.Name = "nmq1"
        Me.nmq1.Size = New System.Drawing.Size(84, 20)
        Me.nmq1.TabIndex = 0
        '
        'nmp1
        '
        Me.nmp1.Location = New System.Drawing.Point(124, 42)
        Me.nmp1.Name = "nmp1"
        Me.nmp1.Size = New System.Drawing.Size(84, 20)
        Me.nmp1.TabIndex = 0
        '
        'nms1
        '
        Me.nms1.Location = New System.Drawing.Point(124, 16)
        Me.nms1.Name = "nms1"
        Me.nms1.Size = New System.Drawing.Size(84, 20)
        Me.nms1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox3, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(6, 81)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(505, 185)
        Me.TableLayoutPanel2.TabIndex = 30
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(499, 86)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Inlet Loss Coefficients"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(3, 95)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(499, 87)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Exit Loss Coefficients"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(47, 73)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(133, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Motor Response Constant:"
        '
        'MotorTimeConstant
        '
        Me.MotorTimeConstant.DecimalPlaces = 1
        Me.MotorTimeConstant.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.MotorTimeConstant.Location = New System.Drawing.Point(186, 69)
        Me.MotorTimeConstant.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.MotorTimeConstant.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MotorTimeConstant.Name = "MotorTimeConstant"
        Me.MotorTimeConstant.Size = New System.Drawing.Size(91, 20)
        Me.MotorTimeConstant.TabIndex = 9
        Me.MotorTimeConstant.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(458, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "s"
        '
        'dlgFanLoss
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(619, 305)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.MotorTimeConstant)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "dlgFanLoss"
        Me.Text = "Fan Loss"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExit.ResumeLayout(False)
        Me.grpExit.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.MotorTimeConstant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents grpExit As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitQ2 As System.Windows.Forms.Label
    Friend WithEvents lblUnitP2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitP1 As System.Windows.Forms.Label
    Friend WithEvents lblUnitQ1 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtR1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitR As System.Windows.Forms.Label
    Friend WithEvents lblUnitR2 As System.Windows.Forms.Label
    Friend WithEvents TxtR2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents nmq2 As System.Windows.Forms.TextBox
    Friend WithEvents nmp2 As System.Windows.Forms.TextBox
    Friend WithEvents nms2 As System.Windows.Forms.TextBox
    Friend WithEvents nmq1 As System.Windows.Forms.TextBox
    Friend WithEvents nmp1 As System.Windows.Forms.TextBox
    Friend WithEvents nms1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MotorTimeConstant As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
