<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgAdvancedSelect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.AddtoSelectionCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.SelectNextButton2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ExistingTextComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.findTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FindComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CancelButton1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.VentFireCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FindNextButton = New System.Windows.Forms.Button()
        Me.AddtoSelectionCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.InvertSelectionButton6 = New System.Windows.Forms.Button()
        Me.BothLooseEndsCheckBox8 = New System.Windows.Forms.CheckBox()
        Me.SingleLooseEndsCheckBox7 = New System.Windows.Forms.CheckBox()
        Me.MessageBoxCheckBox6 = New System.Windows.Forms.CheckBox()
        Me.SaveValueComboBox4 = New System.Windows.Forms.ComboBox()
        Me.SameTypeComboBox3 = New System.Windows.Forms.ComboBox()
        Me.SameCheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ConnectonTypeComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ConnectedCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SelectNextButton5 = New System.Windows.Forms.Button()
        Me.SelectAllButton4 = New System.Windows.Forms.Button()
        Me.ClearButton3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SelectionTypeComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 704)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(968, 25)
        Me.StatusStrip1.TabIndex = 1
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(143, 20)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(965, 704)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(957, 671)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Find"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.AddtoSelectionCheckBox2)
        Me.Panel1.Controls.Add(Me.SelectNextButton2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ExistingTextComboBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.findTextBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.FindComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CancelButton1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(951, 665)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(233, 237)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 36)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Next All Types"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(128, 236)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 36)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Next"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'AddtoSelectionCheckBox2
        '
        Me.AddtoSelectionCheckBox2.Location = New System.Drawing.Point(6, 199)
        Me.AddtoSelectionCheckBox2.Name = "AddtoSelectionCheckBox2"
        Me.AddtoSelectionCheckBox2.Size = New System.Drawing.Size(328, 25)
        Me.AddtoSelectionCheckBox2.TabIndex = 19
        Me.AddtoSelectionCheckBox2.Text = "Add to current selection"
        Me.AddtoSelectionCheckBox2.UseVisualStyleBackColor = True
        '
        'SelectNextButton2
        '
        Me.SelectNextButton2.BackColor = System.Drawing.Color.Transparent
        Me.SelectNextButton2.Location = New System.Drawing.Point(17, 236)
        Me.SelectNextButton2.Name = "SelectNextButton2"
        Me.SelectNextButton2.Size = New System.Drawing.Size(105, 36)
        Me.SelectNextButton2.TabIndex = 18
        Me.SelectNextButton2.Text = "Select All"
        Me.SelectNextButton2.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 20)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Existing Text on:"
        '
        'ExistingTextComboBox1
        '
        Me.ExistingTextComboBox1.FormattingEnabled = True
        Me.ExistingTextComboBox1.Location = New System.Drawing.Point(6, 109)
        Me.ExistingTextComboBox1.Name = "ExistingTextComboBox1"
        Me.ExistingTextComboBox1.Size = New System.Drawing.Size(342, 28)
        Me.ExistingTextComboBox1.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(255, 169)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 24)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Previous"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'findTextBox1
        '
        Me.findTextBox1.Location = New System.Drawing.Point(6, 169)
        Me.findTextBox1.Name = "findTextBox1"
        Me.findTextBox1.Size = New System.Drawing.Size(242, 26)
        Me.findTextBox1.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Find any text that includes:"
        '
        'FindComboBox1
        '
        Me.FindComboBox1.FormattingEnabled = True
        Me.FindComboBox1.Location = New System.Drawing.Point(6, 8)
        Me.FindComboBox1.Name = "FindComboBox1"
        Me.FindComboBox1.Size = New System.Drawing.Size(342, 28)
        Me.FindComboBox1.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Find Items of:"
        '
        'CancelButton1
        '
        Me.CancelButton1.AccessibleDescription = ""
        Me.CancelButton1.AutoSize = True
        Me.CancelButton1.Location = New System.Drawing.Point(17, 598)
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.Size = New System.Drawing.Size(131, 41)
        Me.CancelButton1.TabIndex = 6
        Me.CancelButton1.Text = "Close"
        Me.CancelButton1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(957, 671)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Advanced"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.VentFireCheckBox1)
        Me.Panel2.Controls.Add(Me.FindNextButton)
        Me.Panel2.Controls.Add(Me.AddtoSelectionCheckBox1)
        Me.Panel2.Controls.Add(Me.InvertSelectionButton6)
        Me.Panel2.Controls.Add(Me.BothLooseEndsCheckBox8)
        Me.Panel2.Controls.Add(Me.SingleLooseEndsCheckBox7)
        Me.Panel2.Controls.Add(Me.MessageBoxCheckBox6)
        Me.Panel2.Controls.Add(Me.SaveValueComboBox4)
        Me.Panel2.Controls.Add(Me.SameTypeComboBox3)
        Me.Panel2.Controls.Add(Me.SameCheckBox2)
        Me.Panel2.Controls.Add(Me.ConnectonTypeComboBox2)
        Me.Panel2.Controls.Add(Me.ConnectedCheckBox1)
        Me.Panel2.Controls.Add(Me.SelectNextButton5)
        Me.Panel2.Controls.Add(Me.SelectAllButton4)
        Me.Panel2.Controls.Add(Me.ClearButton3)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.SelectionTypeComboBox1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(951, 665)
        Me.Panel2.TabIndex = 0
        '
        'VentFireCheckBox1
        '
        Me.VentFireCheckBox1.Location = New System.Drawing.Point(4, 175)
        Me.VentFireCheckBox1.Name = "VentFireCheckBox1"
        Me.VentFireCheckBox1.Size = New System.Drawing.Size(207, 45)
        Me.VentFireCheckBox1.TabIndex = 24
        Me.VentFireCheckBox1.Text = "Fixed Flow Branches Added by Tracer Module"
        Me.VentFireCheckBox1.UseVisualStyleBackColor = True
        '
        'FindNextButton
        '
        Me.FindNextButton.AutoSize = True
        Me.FindNextButton.Location = New System.Drawing.Point(788, 10)
        Me.FindNextButton.Name = "FindNextButton"
        Me.FindNextButton.Size = New System.Drawing.Size(123, 97)
        Me.FindNextButton.TabIndex = 0
        Me.FindNextButton.Text = "Find Next ^"
        Me.FindNextButton.UseVisualStyleBackColor = True
        '
        'AddtoSelectionCheckBox1
        '
        Me.AddtoSelectionCheckBox1.Location = New System.Drawing.Point(4, 114)
        Me.AddtoSelectionCheckBox1.Name = "AddtoSelectionCheckBox1"
        Me.AddtoSelectionCheckBox1.Size = New System.Drawing.Size(207, 45)
        Me.AddtoSelectionCheckBox1.TabIndex = 19
        Me.AddtoSelectionCheckBox1.Text = "Add to current selection"
        Me.AddtoSelectionCheckBox1.UseVisualStyleBackColor = True
        '
        'InvertSelectionButton6
        '
        Me.InvertSelectionButton6.Location = New System.Drawing.Point(214, 161)
        Me.InvertSelectionButton6.Name = "InvertSelectionButton6"
        Me.InvertSelectionButton6.Size = New System.Drawing.Size(131, 41)
        Me.InvertSelectionButton6.TabIndex = 22
        Me.InvertSelectionButton6.Text = "Invert Selection"
        Me.InvertSelectionButton6.UseVisualStyleBackColor = True
        '
        'BothLooseEndsCheckBox8
        '
        Me.BothLooseEndsCheckBox8.AutoSize = True
        Me.BothLooseEndsCheckBox8.Location = New System.Drawing.Point(73, 298)
        Me.BothLooseEndsCheckBox8.Name = "BothLooseEndsCheckBox8"
        Me.BothLooseEndsCheckBox8.Size = New System.Drawing.Size(128, 24)
        Me.BothLooseEndsCheckBox8.TabIndex = 28
        Me.BothLooseEndsCheckBox8.Text = "Both loose ends"
        Me.BothLooseEndsCheckBox8.UseVisualStyleBackColor = True
        '
        'SingleLooseEndsCheckBox7
        '
        Me.SingleLooseEndsCheckBox7.AutoSize = True
        Me.SingleLooseEndsCheckBox7.Location = New System.Drawing.Point(73, 273)
        Me.SingleLooseEndsCheckBox7.Name = "SingleLooseEndsCheckBox7"
        Me.SingleLooseEndsCheckBox7.Size = New System.Drawing.Size(160, 24)
        Me.SingleLooseEndsCheckBox7.TabIndex = 27
        Me.SingleLooseEndsCheckBox7.Text = "Single loose end(s)"
        Me.SingleLooseEndsCheckBox7.UseVisualStyleBackColor = True
        '
        'MessageBoxCheckBox6
        '
        Me.MessageBoxCheckBox6.Location = New System.Drawing.Point(4, 213)
        Me.MessageBoxCheckBox6.Name = "MessageBoxCheckBox6"
        Me.MessageBoxCheckBox6.Size = New System.Drawing.Size(207, 45)
        Me.MessageBoxCheckBox6.TabIndex = 26
        Me.MessageBoxCheckBox6.Text = "Display MessageBox when less than 2 fans"
        Me.MessageBoxCheckBox6.UseVisualStyleBackColor = True
        '
        'SaveValueComboBox4
        '
        Me.SaveValueComboBox4.FormattingEnabled = True
        Me.SaveValueComboBox4.Location = New System.Drawing.Point(22, 624)
        Me.SaveValueComboBox4.Name = "SaveValueComboBox4"
        Me.SaveValueComboBox4.Size = New System.Drawing.Size(915, 28)
        Me.SaveValueComboBox4.TabIndex = 25
        '
        'SameTypeComboBox3
        '
        Me.SameTypeComboBox3.FormattingEnabled = True
        Me.SameTypeComboBox3.Location = New System.Drawing.Point(22, 573)
        Me.SameTypeComboBox3.Name = "SameTypeComboBox3"
        Me.SameTypeComboBox3.Size = New System.Drawing.Size(915, 28)
        Me.SameTypeComboBox3.TabIndex = 24
        '
        'SameCheckBox2
        '
        Me.SameCheckBox2.AutoSize = True
        Me.SameCheckBox2.Location = New System.Drawing.Point(4, 548)
        Me.SameCheckBox2.Name = "SameCheckBox2"
        Me.SameCheckBox2.Size = New System.Drawing.Size(239, 24)
        Me.SameCheckBox2.TabIndex = 23
        Me.SameCheckBox2.Text = "Same(must be used with select all)"
        Me.SameCheckBox2.UseVisualStyleBackColor = True
        '
        'ConnectonTypeComboBox2
        '
        Me.ConnectonTypeComboBox2.FormattingEnabled = True
        Me.ConnectonTypeComboBox2.Location = New System.Drawing.Point(22, 512)
        Me.ConnectonTypeComboBox2.Name = "ConnectonTypeComboBox2"
        Me.ConnectonTypeComboBox2.Size = New System.Drawing.Size(915, 28)
        Me.ConnectonTypeComboBox2.TabIndex = 22
        '
        'ConnectedCheckBox1
        '
        Me.ConnectedCheckBox1.AutoSize = True
        Me.ConnectedCheckBox1.Location = New System.Drawing.Point(4, 487)
        Me.ConnectedCheckBox1.Name = "ConnectedCheckBox1"
        Me.ConnectedCheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.ConnectedCheckBox1.TabIndex = 21
        Me.ConnectedCheckBox1.Text = "Connected"
        Me.ConnectedCheckBox1.UseVisualStyleBackColor = True
        '
        'SelectNextButton5
        '
        Me.SelectNextButton5.Location = New System.Drawing.Point(788, 113)
        Me.SelectNextButton5.Name = "SelectNextButton5"
        Me.SelectNextButton5.Size = New System.Drawing.Size(123, 97)
        Me.SelectNextButton5.TabIndex = 5
        Me.SelectNextButton5.Text = "Select Next Round"
        Me.SelectNextButton5.UseVisualStyleBackColor = True
        '
        'SelectAllButton4
        '
        Me.SelectAllButton4.Location = New System.Drawing.Point(788, 224)
        Me.SelectAllButton4.Name = "SelectAllButton4"
        Me.SelectAllButton4.Size = New System.Drawing.Size(123, 97)
        Me.SelectAllButton4.TabIndex = 4
        Me.SelectAllButton4.Text = "Select All"
        Me.SelectAllButton4.UseVisualStyleBackColor = True
        '
        'ClearButton3
        '
        Me.ClearButton3.Location = New System.Drawing.Point(788, 332)
        Me.ClearButton3.Name = "ClearButton3"
        Me.ClearButton3.Size = New System.Drawing.Size(123, 41)
        Me.ClearButton3.TabIndex = 3
        Me.ClearButton3.Text = "Clear"
        Me.ClearButton3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(4, 385)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(943, 86)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 349)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Standard Select"
        '
        'SelectionTypeComboBox1
        '
        Me.SelectionTypeComboBox1.FormattingEnabled = True
        Me.SelectionTypeComboBox1.Location = New System.Drawing.Point(4, 10)
        Me.SelectionTypeComboBox1.Name = "SelectionTypeComboBox1"
        Me.SelectionTypeComboBox1.Size = New System.Drawing.Size(341, 28)
        Me.SelectionTypeComboBox1.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 569)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 20)
        Me.Label1.TabIndex = 9
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(244, 208)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 36)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Next All Types"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(139, 207)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 36)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Next"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'dlgAdvancedSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 729)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "dlgAdvancedSelect"
        Me.Text = "Advanced Select"
        Me.TopMost = True
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents AddtoSelectionCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectNextButton2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ExistingTextComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents findTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FindComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents VentFireCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FindNextButton As System.Windows.Forms.Button
    Friend WithEvents AddtoSelectionCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents InvertSelectionButton6 As System.Windows.Forms.Button
    Friend WithEvents BothLooseEndsCheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents SingleLooseEndsCheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents MessageBoxCheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents SaveValueComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents SameTypeComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents SameCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectonTypeComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ConnectedCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectNextButton5 As System.Windows.Forms.Button
    Friend WithEvents SelectAllButton4 As System.Windows.Forms.Button
    Friend WithEvents ClearButton3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SelectionTypeComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
