<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSurveyDiff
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.txtAirflow = New System.Windows.Forms.TextBox()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.txtPressure = New System.Windows.Forms.TextBox()
        Me.txtResistanceLinear = New System.Windows.Forms.TextBox()
        Me.LblAirflow = New System.Windows.Forms.Label()
        Me.LblPressure = New System.Windows.Forms.Label()
        Me.LblLength = New System.Windows.Forms.Label()
        Me.LblResLinear = New System.Windows.Forms.Label()
        Me.lblFixed = New System.Windows.Forms.Label()
        Me.txtFixed = New System.Windows.Forms.TextBox()
        Me.optLinearR = New System.Windows.Forms.RadioButton()
        Me.optFixedR = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optFixK = New System.Windows.Forms.RadioButton()
        Me.lblFriction = New System.Windows.Forms.Label()
        Me.txtFriction = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtArea = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPerimeter = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(35, 160)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(211, 29)
        Me.TableLayoutPanel1.TabIndex = 16
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(99, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Cancel_Button.Location = New System.Drawing.Point(108, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(100, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'txtAirflow
        '
        Me.txtAirflow.Location = New System.Drawing.Point(106, 12)
        Me.txtAirflow.Name = "txtAirflow"
        Me.txtAirflow.Size = New System.Drawing.Size(138, 20)
        Me.txtAirflow.TabIndex = 0
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(106, 64)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(138, 20)
        Me.txtLength.TabIndex = 2
        '
        'txtPressure
        '
        Me.txtPressure.Location = New System.Drawing.Point(106, 38)
        Me.txtPressure.Name = "txtPressure"
        Me.txtPressure.Size = New System.Drawing.Size(138, 20)
        Me.txtPressure.TabIndex = 1
        '
        'txtResistanceLinear
        '
        Me.txtResistanceLinear.Enabled = False
        Me.txtResistanceLinear.Location = New System.Drawing.Point(105, 99)
        Me.txtResistanceLinear.Name = "txtResistanceLinear"
        Me.txtResistanceLinear.Size = New System.Drawing.Size(138, 20)
        Me.txtResistanceLinear.TabIndex = 5
        '
        'LblAirflow
        '
        Me.LblAirflow.AutoSize = True
        Me.LblAirflow.Location = New System.Drawing.Point(54, 15)
        Me.LblAirflow.Name = "LblAirflow"
        Me.LblAirflow.Size = New System.Drawing.Size(46, 13)
        Me.LblAirflow.TabIndex = 5
        Me.LblAirflow.Text = "Airflow:"
        '
        'LblPressure
        '
        Me.LblPressure.AutoSize = True
        Me.LblPressure.Location = New System.Drawing.Point(49, 41)
        Me.LblPressure.Name = "LblPressure"
        Me.LblPressure.Size = New System.Drawing.Size(51, 13)
        Me.LblPressure.TabIndex = 6
        Me.LblPressure.Text = "Pressure:"
        '
        'LblLength
        '
        Me.LblLength.AutoSize = True
        Me.LblLength.Location = New System.Drawing.Point(48, 67)
        Me.LblLength.Name = "LblLength"
        Me.LblLength.Size = New System.Drawing.Size(52, 13)
        Me.LblLength.TabIndex = 7
        Me.LblLength.Text = "Length m:"
        '
        'LblResLinear
        '
        Me.LblResLinear.AutoSize = True
        Me.LblResLinear.Location = New System.Drawing.Point(42, 101)
        Me.LblResLinear.Name = "LblResLinear"
        Me.LblResLinear.Size = New System.Drawing.Size(58, 13)
        Me.LblResLinear.TabIndex = 8
        Me.LblResLinear.Text = "Resistance: "
        '
        'lblFixed
        '
        Me.lblFixed.AutoSize = True
        Me.lblFixed.Location = New System.Drawing.Point(26, 126)
        Me.lblFixed.Name = "lblFixed"
        Me.lblFixed.Size = New System.Drawing.Size(74, 13)
        Me.lblFixed.TabIndex = 10
        Me.lblFixed.Text = "Fixed Power m:"
        '
        'txtFixed
        '
        Me.txtFixed.Enabled = False
        Me.txtFixed.Location = New System.Drawing.Point(106, 123)
        Me.txtFixed.Name = "txtFixed"
        Me.txtFixed.Size = New System.Drawing.Size(138, 20)
        Me.txtFixed.TabIndex = 6
        '
        'optLinearR
        '
        Me.optLinearR.AutoSize = True
        Me.optLinearR.Checked = True
        Me.optLinearR.Location = New System.Drawing.Point(14, 14)
        Me.optLinearR.Name = "optLinearR"
        Me.optLinearR.Size = New System.Drawing.Size(56, 17)
        Me.optLinearR.TabIndex = 8
        Me.optLinearR.TabStop = True
        Me.optLinearR.Text = "Linear"
        '
        'optFixedR
        '
        Me.optFixedR.AutoSize = True
        Me.optFixedR.Location = New System.Drawing.Point(76, 14)
        Me.optFixedR.Name = "optFixedR"
        Me.optFixedR.Size = New System.Drawing.Size(50, 17)
        Me.optFixedR.TabIndex = 9
        Me.optFixedR.Text = "Fixed"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optFixedR)
        Me.GroupBox1.Controls.Add(Me.optLinearR)
        Me.GroupBox1.Location = New System.Drawing.Point(110, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(134, 40)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'optFixK
        '
        Me.optFixK.Checked = True
        Me.optFixK.Location = New System.Drawing.Point(220, 138)
        Me.optFixK.Name = "optFixK"
        Me.optFixK.Size = New System.Drawing.Size(21, 17)
        Me.optFixK.TabIndex = 10
        Me.optFixK.TabStop = True
        '
        'lblFriction
        '
        Me.lblFriction.AutoSize = True
        Me.lblFriction.Location = New System.Drawing.Point(45, 306)
        Me.lblFriction.Name = "lblFriction"
        Me.lblFriction.Size = New System.Drawing.Size(55, 13)
        Me.lblFriction.TabIndex = 14
        Me.lblFriction.Text = "Friction K:"
        '
        'txtFriction
        '
        Me.txtFriction.Enabled = False
        Me.txtFriction.Location = New System.Drawing.Point(106, 303)
        Me.txtFriction.Name = "txtFriction"
        Me.txtFriction.Size = New System.Drawing.Size(138, 20)
        Me.txtFriction.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 353)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Area m2:"
        '
        'txtArea
        '
        Me.txtArea.Location = New System.Drawing.Point(106, 350)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.Size = New System.Drawing.Size(138, 20)
        Me.txtArea.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Perimete:"
        '
        'txtPerimeter
        '
        Me.txtPerimeter.Location = New System.Drawing.Point(106, 324)
        Me.txtPerimeter.Name = "txtPerimeter"
        Me.txtPerimeter.Size = New System.Drawing.Size(138, 20)
        Me.txtPerimeter.TabIndex = 18
        '
        'frmSurveyDiff
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(287, 391)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPerimeter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtArea)
        Me.Controls.Add(Me.lblFriction)
        Me.Controls.Add(Me.txtFriction)
        Me.Controls.Add(Me.optFixK)
        Me.Controls.Add(Me.GroupBox1)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSurveyDiff"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sticky Branch"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
End Class
