<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgText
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.foreColorBox = New System.Windows.Forms.PictureBox()
        Me.nmSize = New System.Windows.Forms.NumericUpDown()
        Me.backColorBox = New System.Windows.Forms.PictureBox()
        Me.lblForeColor = New System.Windows.Forms.Label()
        Me.lblBackColor = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.chkBackground = New System.Windows.Forms.CheckBox()
        Me.chkScaleable = New System.Windows.Forms.CheckBox()
        Me.lblDemo = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.chkBorder = New System.Windows.Forms.CheckBox()
        Me.chkFront = New System.Windows.Forms.CheckBox()
        Me.st24 = New System.Windows.Forms.PictureBox()
        Me.st23 = New System.Windows.Forms.PictureBox()
        Me.st22 = New System.Windows.Forms.PictureBox()
        Me.st21 = New System.Windows.Forms.PictureBox()
        Me.st20 = New System.Windows.Forms.PictureBox()
        Me.st19 = New System.Windows.Forms.PictureBox()
        Me.st18 = New System.Windows.Forms.PictureBox()
        Me.st17 = New System.Windows.Forms.PictureBox()
        Me.st16 = New System.Windows.Forms.PictureBox()
        Me.st15 = New System.Windows.Forms.PictureBox()
        Me.st14 = New System.Windows.Forms.PictureBox()
        Me.st13 = New System.Windows.Forms.PictureBox()
        Me.st12 = New System.Windows.Forms.PictureBox()
        Me.st11 = New System.Windows.Forms.PictureBox()
        Me.st10 = New System.Windows.Forms.PictureBox()
        Me.st9 = New System.Windows.Forms.PictureBox()
        Me.st8 = New System.Windows.Forms.PictureBox()
        Me.st7 = New System.Windows.Forms.PictureBox()
        Me.st6 = New System.Windows.Forms.PictureBox()
        Me.st5 = New System.Windows.Forms.PictureBox()
        Me.st4 = New System.Windows.Forms.PictureBox()
        Me.st3 = New System.Windows.Forms.PictureBox()
        Me.st2 = New System.Windows.Forms.PictureBox()
        Me.st1 = New System.Windows.Forms.PictureBox()
        Me.btnCopyStages = New System.Windows.Forms.Button()
        Me.btnSetStages = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkFirstLine = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtX = New System.Windows.Forms.TextBox()
        Me.TxtZ = New System.Windows.Forms.TextBox()
        Me.LblPos = New System.Windows.Forms.Label()
        Me.TxtY = New System.Windows.Forms.TextBox()
        Me.chkFixLocation = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.foreColorBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backColorBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.st1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(311, 403)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(167, 27)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(76, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Location = New System.Drawing.Point(87, 3)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(77, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'foreColorBox
        '
        Me.foreColorBox.BackColor = System.Drawing.SystemColors.ControlText
        Me.foreColorBox.Location = New System.Drawing.Point(126, 32)
        Me.foreColorBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.foreColorBox.Name = "foreColorBox"
        Me.foreColorBox.Size = New System.Drawing.Size(48, 40)
        Me.foreColorBox.TabIndex = 46
        Me.foreColorBox.TabStop = False
        '
        'nmSize
        '
        Me.nmSize.Location = New System.Drawing.Point(486, 32)
        Me.nmSize.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.nmSize.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nmSize.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nmSize.Name = "nmSize"
        Me.nmSize.Size = New System.Drawing.Size(60, 22)
        Me.nmSize.TabIndex = 41
        Me.nmSize.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'backColorBox
        '
        Me.backColorBox.BackColor = System.Drawing.SystemColors.Control
        Me.backColorBox.Location = New System.Drawing.Point(13, 32)
        Me.backColorBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.backColorBox.Name = "backColorBox"
        Me.backColorBox.Size = New System.Drawing.Size(48, 40)
        Me.backColorBox.TabIndex = 45
        Me.backColorBox.TabStop = False
        '
        'lblForeColor
        '
        Me.lblForeColor.AutoSize = True
        Me.lblForeColor.Location = New System.Drawing.Point(76, 11)
        Me.lblForeColor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblForeColor.Name = "lblForeColor"
        Me.lblForeColor.Size = New System.Drawing.Size(49, 17)
        Me.lblForeColor.TabIndex = 43
        Me.lblForeColor.Text = "Border"
        '
        'lblBackColor
        '
        Me.lblBackColor.AutoSize = True
        Me.lblBackColor.Location = New System.Drawing.Point(5, 11)
        Me.lblBackColor.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBackColor.Name = "lblBackColor"
        Me.lblBackColor.Size = New System.Drawing.Size(40, 17)
        Me.lblBackColor.TabIndex = 44
        Me.lblBackColor.Text = "Back"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(483, 11)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Size"
        '
        'chkBackground
        '
        Me.chkBackground.AutoSize = True
        Me.chkBackground.Checked = True
        Me.chkBackground.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBackground.Location = New System.Drawing.Point(31, 81)
        Me.chkBackground.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkBackground.Name = "chkBackground"
        Me.chkBackground.Size = New System.Drawing.Size(102, 21)
        Me.chkBackground.TabIndex = 51
        Me.chkBackground.Text = "Background"
        '
        'chkScaleable
        '
        Me.chkScaleable.AutoSize = True
        Me.chkScaleable.Checked = True
        Me.chkScaleable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkScaleable.Location = New System.Drawing.Point(339, 47)
        Me.chkScaleable.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkScaleable.Name = "chkScaleable"
        Me.chkScaleable.Size = New System.Drawing.Size(106, 21)
        Me.chkScaleable.TabIndex = 52
        Me.chkScaleable.Text = "Scaleable"
        '
        'lblDemo
        '
        Me.lblDemo.AutoSize = True
        Me.lblDemo.BackColor = System.Drawing.Color.White
        Me.lblDemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDemo.Location = New System.Drawing.Point(192, 10)
        Me.lblDemo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(129, 21)
        Me.lblDemo.TabIndex = 53
        Me.lblDemo.Text = "Click for colour"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(7, 103)
        Me.txtMessage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(500, 156)
        Me.txtMessage.TabIndex = 54
        '
        'chkBorder
        '
        Me.chkBorder.AutoSize = True
        Me.chkBorder.Checked = True
        Me.chkBorder.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBorder.Location = New System.Drawing.Point(389, 11)
        Me.chkBorder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(57, 21)
        Me.chkBorder.TabIndex = 55
        Me.chkBorder.Text = "Box"
        '
        'chkFront
        '
        Me.chkFront.AutoSize = True
        Me.chkFront.Checked = True
        Me.chkFront.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFront.Location = New System.Drawing.Point(31, 47)
        Me.chkFront.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.chkFront.Name = "chkFront"
        Me.chkFront.Size = New System.Drawing.Size(68, 21)
        Me.chkFront.TabIndex = 50
        Me.chkFront.Text = "Border"
        '
        'st24
        '
        Me.st24.BackColor = System.Drawing.Color.White
        Me.st24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st24.Location = New System.Drawing.Point(471, 269)
        Me.st24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st24.Name = "st24"
        Me.st24.Size = New System.Drawing.Size(20, 20)
        Me.st24.TabIndex = 65
        Me.st24.TabStop = False
        '
        'st23
        '
        Me.st23.BackColor = System.Drawing.Color.White
        Me.st23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st23.Location = New System.Drawing.Point(426, 269)
        Me.st23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st23.Name = "st23"
        Me.st23.Size = New System.Drawing.Size(20, 20)
        Me.st23.TabIndex = 64
        Me.st23.TabStop = False
        '
        'st22
        '
        Me.st22.BackColor = System.Drawing.Color.White
        Me.st22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st22.Location = New System.Drawing.Point(381, 269)
        Me.st22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st22.Name = "st22"
        Me.st22.Size = New System.Drawing.Size(20, 20)
        Me.st22.TabIndex = 63
        Me.st22.TabStop = False
        '
        'st21
        '
        Me.st21.BackColor = System.Drawing.Color.White
        Me.st21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st21.Location = New System.Drawing.Point(336, 269)
        Me.st21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st21.Name = "st21"
        Me.st21.Size = New System.Drawing.Size(20, 20)
        Me.st21.TabIndex = 62
        Me.st21.TabStop = False
        '
        'st20
        '
        Me.st20.BackColor = System.Drawing.Color.White
        Me.st20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st20.Location = New System.Drawing.Point(291, 269)
        Me.st20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st20.Name = "st20"
        Me.st20.Size = New System.Drawing.Size(20, 20)
        Me.st20.TabIndex = 61
        Me.st20.TabStop = False
        '
        'st19
        '
        Me.st19.BackColor = System.Drawing.Color.White
        Me.st19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st19.Location = New System.Drawing.Point(471, 248)
        Me.st19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st19.Name = "st19"
        Me.st19.Size = New System.Drawing.Size(20, 20)
        Me.st19.TabIndex = 60
        Me.st19.TabStop = False
        '
        'st18
        '
        Me.st18.BackColor = System.Drawing.Color.White
        Me.st18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st18.Location = New System.Drawing.Point(426, 248)
        Me.st18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st18.Name = "st18"
        Me.st18.Size = New System.Drawing.Size(20, 20)
        Me.st18.TabIndex = 59
        Me.st18.TabStop = False
        '
        'st17
        '
        Me.st17.BackColor = System.Drawing.Color.White
        Me.st17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st17.Location = New System.Drawing.Point(381, 248)
        Me.st17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st17.Name = "st17"
        Me.st17.Size = New System.Drawing.Size(20, 20)
        Me.st17.TabIndex = 58
        Me.st17.TabStop = False
        '
        'st16
        '
        Me.st16.BackColor = System.Drawing.Color.White
        Me.st16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st16.Location = New System.Drawing.Point(336, 248)
        Me.st16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st16.Name = "st16"
        Me.st16.Size = New System.Drawing.Size(20, 20)
        Me.st16.TabIndex = 57
        Me.st16.TabStop = False
        '
        'st15
        '
        Me.st15.BackColor = System.Drawing.Color.White
        Me.st15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st15.Location = New System.Drawing.Point(291, 248)
        Me.st15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st15.Name = "st15"
        Me.st15.Size = New System.Drawing.Size(20, 20)
        Me.st15.TabIndex = 56
        Me.st15.TabStop = False
        '
        'st14
        '
        Me.st14.BackColor = System.Drawing.Color.White
        Me.st14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st14.Location = New System.Drawing.Point(471, 226)
        Me.st14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st14.Name = "st14"
        Me.st14.Size = New System.Drawing.Size(20, 20)
        Me.st14.TabIndex = 55
        Me.st14.TabStop = False
        '
        'st13
        '
        Me.st13.BackColor = System.Drawing.Color.White
        Me.st13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st13.Location = New System.Drawing.Point(426, 226)
        Me.st13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st13.Name = "st13"
        Me.st13.Size = New System.Drawing.Size(20, 20)
        Me.st13.TabIndex = 54
        Me.st13.TabStop = False
        '
        'st12
        '
        Me.st12.BackColor = System.Drawing.Color.White
        Me.st12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st12.Location = New System.Drawing.Point(381, 226)
        Me.st12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st12.Name = "st12"
        Me.st12.Size = New System.Drawing.Size(20, 20)
        Me.st12.TabIndex = 53
        Me.st12.TabStop = False
        '
        'st11
        '
        Me.st11.BackColor = System.Drawing.Color.White
        Me.st11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st11.Location = New System.Drawing.Point(336, 226)
        Me.st11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st11.Name = "st11"
        Me.st11.Size = New System.Drawing.Size(20, 20)
        Me.st11.TabIndex = 52
        Me.st11.TabStop = False
        '
        'st10
        '
        Me.st10.BackColor = System.Drawing.Color.White
        Me.st10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st10.Location = New System.Drawing.Point(291, 226)
        Me.st10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st10.Name = "st10"
        Me.st10.Size = New System.Drawing.Size(20, 20)
        Me.st10.TabIndex = 51
        Me.st10.TabStop = False
        '
        'st9
        '
        Me.st9.BackColor = System.Drawing.Color.White
        Me.st9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st9.Location = New System.Drawing.Point(471, 204)
        Me.st9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st9.Name = "st9"
        Me.st9.Size = New System.Drawing.Size(20, 20)
        Me.st9.TabIndex = 50
        Me.st9.TabStop = False
        '
        'st8
        '
        Me.st8.BackColor = System.Drawing.Color.White
        Me.st8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st8.Location = New System.Drawing.Point(426, 204)
        Me.st8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st8.Name = "st8"
        Me.st8.Size = New System.Drawing.Size(20, 20)
        Me.st8.TabIndex = 49
        Me.st8.TabStop = False
        '
        'st7
        '
        Me.st7.BackColor = System.Drawing.Color.White
        Me.st7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st7.Location = New System.Drawing.Point(381, 204)
        Me.st7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st7.Name = "st7"
        Me.st7.Size = New System.Drawing.Size(20, 20)
        Me.st7.TabIndex = 48
        Me.st7.TabStop = False
        '
        'st6
        '
        Me.st6.BackColor = System.Drawing.Color.White
        Me.st6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st6.Location = New System.Drawing.Point(336, 204)
        Me.st6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st6.Name = "st6"
        Me.st6.Size = New System.Drawing.Size(20, 20)
        Me.st6.TabIndex = 47
        Me.st6.TabStop = False
        '
        'st5
        '
        Me.st5.BackColor = System.Drawing.Color.White
        Me.st5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st5.Location = New System.Drawing.Point(291, 204)
        Me.st5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st5.Name = "st5"
        Me.st5.Size = New System.Drawing.Size(20, 20)
        Me.st5.TabIndex = 46
        Me.st5.TabStop = False
        '
        'st4
        '
        Me.st4.BackColor = System.Drawing.Color.White
        Me.st4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st4.Location = New System.Drawing.Point(471, 183)
        Me.st4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st4.Name = "st4"
        Me.st4.Size = New System.Drawing.Size(20, 20)
        Me.st4.TabIndex = 45
        Me.st4.TabStop = False
        '
        'st3
        '
        Me.st3.BackColor = System.Drawing.Color.White
        Me.st3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st3.Location = New System.Drawing.Point(426, 183)
        Me.st3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st3.Name = "st3"
        Me.st3.Size = New System.Drawing.Size(20, 20)
        Me.st3.TabIndex = 44
        Me.st3.TabStop = False
        '
        'st2
        '
        Me.st2.BackColor = System.Drawing.Color.White
        Me.st2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st2.Location = New System.Drawing.Point(381, 183)
        Me.st2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st2.Name = "st2"
        Me.st2.Size = New System.Drawing.Size(20, 20)
        Me.st2.TabIndex = 43
        Me.st2.TabStop = False
        '
        'st1
        '
        Me.st1.BackColor = System.Drawing.Color.White
        Me.st1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.st1.Location = New System.Drawing.Point(336, 183)
        Me.st1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(20, 20)
        Me.st1.TabIndex = 42
        Me.st1.TabStop = False
        '
        'btnCopyStages
        '
        Me.btnCopyStages.Location = New System.Drawing.Point(310, 224)
        Me.btnCopyStages.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCopyStages.Name = "btnCopyStages"
        Me.btnCopyStages.Size = New System.Drawing.Size(20, 26)
        Me.btnCopyStages.TabIndex = 63
        Me.btnCopyStages.Text = "<<"
        Me.ToolTip1.SetToolTip(Me.btnCopyStages, "Copy the edit box values to all stages")
        Me.btnCopyStages.UseVisualStyleBackColor = True
        '
        'btnSetStages
        '
        Me.btnSetStages.Location = New System.Drawing.Point(338, 156)
        Me.btnSetStages.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSetStages.Name = "btnSetStages"
        Me.btnSetStages.Size = New System.Drawing.Size(170, 22)
        Me.btnSetStages.TabIndex = 64
        Me.btnSetStages.Text = "Set Values Via Formula"
        Me.ToolTip1.SetToolTip(Me.btnSetStages, "Copy edit box expression to all stages, with the current stage replaced by ""i"" (e." & _
        "g. ""(i+1)"")")
        Me.btnSetStages.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(356, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 17)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Set All Stages To..."
        '
        'chkFirstLine
        '
        Me.chkFirstLine.AutoSize = True
        Me.chkFirstLine.Location = New System.Drawing.Point(558, 70)
        Me.chkFirstLine.Name = "chkFirstLine"
        Me.chkFirstLine.Size = New System.Drawing.Size(15, 14)
        Me.chkFirstLine.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.chkFirstLine, "Colour & size relate to first and last lines (ctrl clicking increases or decreas" & _
        "es the font size)")
        Me.chkFirstLine.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 200
        '
        'TxtX
        '
        Me.TxtX.Location = New System.Drawing.Point(367, 77)
        Me.TxtX.Name = "TxtX"
        Me.TxtX.Size = New System.Drawing.Size(50, 22)
        Me.TxtX.TabIndex = 68
        '
        'TxtZ
        '
        Me.TxtZ.Location = New System.Drawing.Point(433, 77)
        Me.TxtZ.Name = "TxtZ"
        Me.TxtZ.Size = New System.Drawing.Size(50, 22)
        Me.TxtZ.TabIndex = 69
        '
        'LblPos
        '
        Me.LblPos.AutoSize = True
        Me.LblPos.Location = New System.Drawing.Point(362, 63)
        Me.LblPos.Name = "LblPos"
        Me.LblPos.Size = New System.Drawing.Size(104, 17)
        Me.LblPos.TabIndex = 70
        Me.LblPos.Text = "Display Position"
        '
        'TxtY
        '
        Me.TxtY.Location = New System.Drawing.Point(400, 77)
        Me.TxtY.Name = "TxtY"
        Me.TxtY.Size = New System.Drawing.Size(26, 22)
        Me.TxtY.TabIndex = 73
        '
        'chkFixLocation
        '
        Me.chkFixLocation.AutoSize = True
        Me.chkFixLocation.Location = New System.Drawing.Point(399, 48)
        Me.chkFixLocation.Name = "chkFixLocation"
        Me.chkFixLocation.Size = New System.Drawing.Size(106, 21)
        Me.chkFixLocation.TabIndex = 74
        Me.chkFixLocation.Text = "Fix Location"
        Me.chkFixLocation.UseVisualStyleBackColor = True
        '
        'dlgText
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 448)
        Me.Controls.Add(Me.chkFixLocation)
        Me.Controls.Add(Me.TxtY)
        Me.Controls.Add(Me.LblPos)
        Me.Controls.Add(Me.TxtZ)
        Me.Controls.Add(Me.TxtX)
        Me.Controls.Add(Me.chkFirstLine)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnSetStages)
        Me.Controls.Add(Me.btnCopyStages)
        Me.Controls.Add(Me.st24)
        Me.Controls.Add(Me.st23)
        Me.Controls.Add(Me.st22)
        Me.Controls.Add(Me.st21)
        Me.Controls.Add(Me.st20)
        Me.Controls.Add(Me.st19)
        Me.Controls.Add(Me.st18)
        Me.Controls.Add(Me.st17)
        Me.Controls.Add(Me.st16)
        Me.Controls.Add(Me.st15)
        Me.Controls.Add(Me.st14)
        Me.Controls.Add(Me.st13)
        Me.Controls.Add(Me.st12)
        Me.Controls.Add(Me.st11)
        Me.Controls.Add(Me.st10)
        Me.Controls.Add(Me.st9)
        Me.Controls.Add(Me.st8)
        Me.Controls.Add(Me.st7)
        Me.Controls.Add(Me.st6)
        Me.Controls.Add(Me.st5)
        Me.Controls.Add(Me.st4)
        Me.Controls.Add(Me.st3)
        Me.Controls.Add(Me.st2)
        Me.Controls.Add(Me.st1)
        Me.Controls.Add(Me.chkBorder)
        Me.Controls.Add(Me.chkFront)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.lblDemo)
        Me.Controls.Add(Me.chkScaleable)
        Me.Controls.Add(Me.chkBackground)
        Me.Controls.Add(Me.backColorBox)
        Me.Controls.Add(Me.lblBackColor)
        Me.Controls.Add(Me.foreColorBox)
        Me.Controls.Add(Me.lblForeColor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.nmSize)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgText"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Font"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.foreColorBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backColorBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.st1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents foreColorBox As System.Windows.Forms.PictureBox
    Friend WithEvents nmSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents backColorBox As System.Windows.Forms.PictureBox
    Friend WithEvents lblForeColor As System.Windows.Forms.Label
    Friend WithEvents lblBackColor As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents chkBackground As System.Windows.Forms.CheckBox
    Friend WithEvents chkScaleable As System.Windows.Forms.CheckBox
    Friend WithEvents lblDemo As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkBorder As System.Windows.Forms.CheckBox
    Friend WithEvents chkFront As System.Windows.Forms.CheckBox
    Friend WithEvents st24 As System.Windows.Forms.PictureBox
    Friend WithEvents st23 As System.Windows.Forms.PictureBox
    Friend WithEvents st22 As System.Windows.Forms.PictureBox
    Friend WithEvents st21 As System.Windows.Forms.PictureBox
    Friend WithEvents st20 As System.Windows.Forms.PictureBox
    Friend WithEvents st19 As System.Windows.Forms.PictureBox
    Friend WithEvents st18 As System.Windows.Forms.PictureBox
    Friend WithEvents st17 As System.Windows.Forms.PictureBox
    Friend WithEvents st16 As System.Windows.Forms.PictureBox
    Friend WithEvents st15 As System.Windows.Forms.PictureBox
    Friend WithEvents st14 As System.Windows.Forms.PictureBox
    Friend WithEvents st13 As System.Windows.Forms.PictureBox
    Friend WithEvents st12 As System.Windows.Forms.PictureBox
    Friend WithEvents st11 As System.Windows.Forms.PictureBox
    Friend WithEvents st10 As System.Windows.Forms.PictureBox
    Friend WithEvents st9 As System.Windows.Forms.PictureBox
    Friend WithEvents st8 As System.Windows.Forms.PictureBox
    Friend WithEvents st7 As System.Windows.Forms.PictureBox
    Friend WithEvents st6 As System.Windows.Forms.PictureBox
    Friend WithEvents st5 As System.Windows.Forms.PictureBox
    Friend WithEvents st4 As System.Windows.Forms.PictureBox
    Friend WithEvents st3 As System.Windows.Forms.PictureBox
    Friend WithEvents st2 As System.Windows.Forms.PictureBox
    Friend WithEvents st1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCopyStages As System.Windows.Forms.Button
    Friend WithEvents btnSetStages As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkFirstLine As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TxtX As System.Windows.Forms.TextBox
    Friend WithEvents TxtZ As System.Windows.Forms.TextBox
    Friend WithEvents LblPos As System.Windows.Forms.Label
    Friend WithEvents TxtY As System.Windows.Forms.TextBox
    Friend WithEvents chkFixLocation As System.Windows.Forms.CheckBox

End Class
