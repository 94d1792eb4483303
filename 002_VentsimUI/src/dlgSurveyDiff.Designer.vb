<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSurveyDiff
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.txtAirflow = New System.Windows.Forms.TextBox
        Me.txtLength = New System.Windows.Forms.TextBox
        Me.txtPressure = New System.Windows.Forms.TextBox
        Me.txtResistanceLinear = New System.Windows.Forms.TextBox
        Me.LblAirflow = New System.Windows.Forms.Label
        Me.LblPressure = New System.Windows.Forms.Label
        Me.LblLength = New System.Windows.Forms.Label
        Me.LblResLinear = New System.Windows.Forms.Label
        Me.lblFixed = New System.Windows.Forms.Label
        Me.txtFixed = New System.Windows.Forms.TextBox
        Me.optLinearR = New System.Windows.Forms.RadioButton
        Me.optFixedR = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optFixK = New System.Windows.Forms.RadioButton
        Me.lblFriction = New System.Windows.Forms.Label
        Me.txtFriction = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtArea = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPerimeter = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optPQ = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDarcyWeisbach = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRoughness = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(186, 271)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'txtAirflow
        '
        Me.txtAirflow.Location = New System.Drawing.Point(100, 146)
        Me.txtAirflow.Name = "txtAirflow"
        Me.txtAirflow.Size = New System.Drawing.Size(89, 20)
        Me.txtAirflow.TabIndex = 1
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(100, 172)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(89, 20)
        Me.txtLength.TabIndex = 2
        '
        'txtPressure
        '
        Me.txtPressure.Location = New System.Drawing.Point(269, 146)
        Me.txtPressure.Name = "txtPressure"
        Me.txtPressure.Size = New System.Drawing.Size(89, 20)
        Me.txtPressure.TabIndex = 3
        '
        'txtResistanceLinear
        '
        Me.txtResistanceLinear.Location = New System.Drawing.Point(100, 198)
        Me.txtResistanceLinear.Name = "txtResistanceLinear"
        Me.txtResistanceLinear.Size = New System.Drawing.Size(89, 20)
        Me.txtResistanceLinear.TabIndex = 4
        '
        'LblAirflow
        '
        Me.LblAirflow.Location = New System.Drawing.Point(32, 150)
        Me.LblAirflow.Name = "LblAirflow"
        Me.LblAirflow.Size = New System.Drawing.Size(100, 13)
        Me.LblAirflow.TabIndex = 5
        Me.LblAirflow.Text = "Airflow"
        '
        'LblPressure
        '
        Me.LblPressure.Location = New System.Drawing.Point(200, 151)
        Me.LblPressure.Name = "LblPressure"
        Me.LblPressure.Size = New System.Drawing.Size(100, 13)
        Me.LblPressure.TabIndex = 6
        Me.LblPressure.Text = "Pressure"
        '
        'LblLength
        '
        Me.LblLength.Location = New System.Drawing.Point(32, 176)
        Me.LblLength.Name = "LblLength"
        Me.LblLength.Size = New System.Drawing.Size(100, 13)
        Me.LblLength.TabIndex = 7
        Me.LblLength.Text = "Length"
        '
        'LblResLinear
        '
        Me.LblResLinear.Location = New System.Drawing.Point(32, 202)
        Me.LblResLinear.Name = "LblResLinear"
        Me.LblResLinear.Size = New System.Drawing.Size(100, 13)
        Me.LblResLinear.TabIndex = 8
        Me.LblResLinear.Text = "Linear Resistance"
        '
        'lblFixed
        '
        Me.lblFixed.Location = New System.Drawing.Point(200, 202)
        Me.lblFixed.Name = "lblFixed"
        Me.lblFixed.Size = New System.Drawing.Size(100, 13)
        Me.lblFixed.TabIndex = 10
        Me.lblFixed.Text = "Fixed Resistance"
        '
        'txtFixed
        '
        Me.txtFixed.Enabled = False
        Me.txtFixed.Location = New System.Drawing.Point(271, 198)
        Me.txtFixed.Name = "txtFixed"
        Me.txtFixed.Size = New System.Drawing.Size(89, 20)
        Me.txtFixed.TabIndex = 9
        '
        'optLinearR
        '
        Me.optLinearR.AutoSize = True
        Me.optLinearR.Checked = True
        Me.optLinearR.Location = New System.Drawing.Point(6, 8)
        Me.optLinearR.Name = "optLinearR"
        Me.optLinearR.Size = New System.Drawing.Size(116, 17)
        Me.optLinearR.TabIndex = 11
        Me.optLinearR.TabStop = True
        Me.optLinearR.Text = "Linear Resistance"
        Me.optLinearR.UseVisualStyleBackColor = True
        '
        'optFixedR
        '
        Me.optFixedR.AutoSize = True
        Me.optFixedR.Location = New System.Drawing.Point(129, 8)
        Me.optFixedR.Name = "optFixedR"
        Me.optFixedR.Size = New System.Drawing.Size(104, 17)
        Me.optFixedR.TabIndex = 12
        Me.optFixedR.Text = "Fixed Resistance"
        Me.optFixedR.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optFixK)
        Me.GroupBox1.Controls.Add(Me.lblFriction)
        Me.GroupBox1.Controls.Add(Me.txtFriction)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtArea)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtPerimeter)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(371, 71)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'optFixK
        '
        Me.optFixK.AutoSize = True
        Me.optFixK.Location = New System.Drawing.Point(268, 17)
        Me.optFixK.Name = "optFixK"
        Me.optFixK.Size = New System.Drawing.Size(86, 17)
        Me.optFixK.TabIndex = 38
        Me.optFixK.Text = "Fixed K Value"
        Me.optFixK.UseVisualStyleBackColor = True
        '
        'lblFriction
        '
        Me.lblFriction.Location = New System.Drawing.Point(16, 46)
        Me.lblFriction.Name = "lblFriction"
        Me.lblFriction.Size = New System.Drawing.Size(107, 13)
        Me.lblFriction.TabIndex = 37
        Me.lblFriction.Text = "Friction K-Value"
        '
        'txtFriction
        '
        Me.txtFriction.Enabled = False
        Me.txtFriction.Location = New System.Drawing.Point(126, 45)
        Me.txtFriction.Name = "txtFriction"
        Me.txtFriction.Size = New System.Drawing.Size(119, 20)
        Me.txtFriction.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Are"
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(43, 19)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.Size = New System.Drawing.Size(102, 20)
        Me.txtArea.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(161, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Perimeter"
        '
        'txtPerimeter
        '
        Me.txtPerimeter.Location = New System.Drawing.Point(213, 19)
        Me.txtPerimeter.Name = "txtPerimeter"
        Me.txtPerimeter.Size = New System.Drawing.Size(48, 20)
        Me.txtPerimeter.TabIndex = 27
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optPQ)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtDarcyWeisbach)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtRoughness)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(369, 38)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'optPQ
        '
        Me.optPQ.AutoSize = True
        Me.optPQ.Location = New System.Drawing.Point(325, 12)
        Me.optPQ.Name = "optPQ"
        Me.optPQ.Size = New System.Drawing.Size(41, 17)
        Me.optPQ.TabIndex = 14
        Me.optPQ.Text = "P/Q"
        Me.optPQ.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 23)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Darcy-Weisbach"
        '
        'txtDarcyWeisbach
        '
        Me.txtDarcyWeisbach.Enabled = False
        Me.txtDarcyWeisbach.Location = New System.Drawing.Point(117, 11)
        Me.txtDarcyWeisbach.Name = "txtDarcyWeisbach"
        Me.txtDarcyWeisbach.Size = New System.Drawing.Size(101, 20)
        Me.txtDarcyWeisbach.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(223, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 18)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Roughness"
        '
        'txtRoughness
        '
        Me.txtRoughness.Enabled = False
        Me.txtRoughness.Location = New System.Drawing.Point(286, 11)
        Me.txtRoughness.Name = "txtRoughness"
        Me.txtRoughness.Size = New System.Drawing.Size(34, 20)
        Me.txtRoughness.TabIndex = 5
        '
        'dlgSurveyDiff
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 304)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.optFixedR)
        Me.Controls.Add(Me.optLinearR)
        Me.Controls.Add(Me.lblFixed)
        Me.Controls.Add(Me.txtFixed)
        Me.Controls.Add(Me.LblResLinear)
        Me.Controls.Add(Me.LblLength)
        Me.Controls.Add(Me.LblPressure)
        Me.Controls.Add(Me.LblAirflow)
        Me.Controls.Add(Me.txtResistanceLinear)
        Me.Controls.Add(Me.txtPressure)
        Me.Controls.Add(Me.txtLength)
        Me.Controls.Add(Me.txtAirflow)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgSurveyDiff"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Differential Survey"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents txtAirflow As System.Windows.Forms.TextBox
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure As System.Windows.Forms.TextBox
    Friend WithEvents txtResistanceLinear As System.Windows.Forms.TextBox
    Friend WithEvents LblAirflow As System.Windows.Forms.Label
    Friend WithEvents LblPressure As System.Windows.Forms.Label
    Friend WithEvents LblLength As System.Windows.Forms.Label
    Friend WithEvents LblResLinear As System.Windows.Forms.Label
    Friend WithEvents lblFixed As System.Windows.Forms.Label
    Friend WithEvents txtFixed As System.Windows.Forms.TextBox
    Friend WithEvents optLinearR As System.Windows.Forms.RadioButton
    Friend WithEvents optFixedR As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optFixK As System.Windows.Forms.RadioButton
    Friend WithEvents lblFriction As System.Windows.Forms.Label
    Friend WithEvents txtFriction As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtArea As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPerimeter As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optPQ As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDarcyWeisbach As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRoughness As System.Windows.Forms.TextBox

End Class
