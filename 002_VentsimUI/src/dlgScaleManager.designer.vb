<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgScaleManager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgScaleManager))
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuScaleReset = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrackTextSize = New System.Windows.Forms.TrackBar()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.pic6 = New System.Windows.Forms.PictureBox()
        Me.TrackTextDensity = New System.Windows.Forms.TrackBar()
        Me.pic5 = New System.Windows.Forms.PictureBox()
        Me.TrackTextBox = New System.Windows.Forms.TrackBar()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.TrackMessBox = New System.Windows.Forms.TrackBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.TrackBarIconSize = New System.Windows.Forms.TrackBar()
        Me.TrackBarGraphSize = New System.Windows.Forms.TrackBar()
        Me.mnuScaleReset.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackTextSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTextDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackMessBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarIconSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarGraphSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "down.jpg")
        Me.ImageList2.Images.SetKeyName(1, "up.jpg")
        '
        'mnuScaleReset
        '
        Me.mnuScaleReset.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ToolStripMenuItem1, Me.ResetAllToolStripMenuItem})
        Me.mnuScaleReset.Name = "mnuScaleReset"
        Me.mnuScaleReset.Size = New System.Drawing.Size(132, 54)
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(128, 6)
        '
        'ResetAllToolStripMenuItem
        '
        Me.ResetAllToolStripMenuItem.Name = "ResetAllToolStripMenuItem"
        Me.ResetAllToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ResetAllToolStripMenuItem.Text = "Reset All"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrackTextSize)
        Me.GroupBox3.Controls.Add(Me.pic1)
        Me.GroupBox3.Controls.Add(Me.pic6)
        Me.GroupBox3.Controls.Add(Me.TrackTextDensity)
        Me.GroupBox3.Controls.Add(Me.pic5)
        Me.GroupBox3.Controls.Add(Me.TrackTextBox)
        Me.GroupBox3.Controls.Add(Me.pic4)
        Me.GroupBox3.Controls.Add(Me.TrackMessBox)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(295, 85)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Text"
        '
        'TrackTextSize
        '
        Me.TrackTextSize.AutoSize = False
        Me.TrackTextSize.Location = New System.Drawing.Point(127, 16)
        Me.TrackTextSize.Maximum = 160
        Me.TrackTextSize.Minimum = 40
        Me.TrackTextSize.Name = "TrackTextSize"
        Me.TrackTextSize.Size = New System.Drawing.Size(149, 22)
        Me.TrackTextSize.TabIndex = 31
        Me.TrackTextSize.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackTextSize.Value = 100
        '
        'pic1
        '
        Me.pic1.Image = Global.VentsimUI.My.Resources.Resources.letter_t3
        Me.pic1.Location = New System.Drawing.Point(10, 16)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(30, 22)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic1.TabIndex = 30
        Me.pic1.TabStop = False
        '
        'pic6
        '
        Me.pic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic6.Image = Global.VentsimUI.My.Resources.Resources.keys
        Me.pic6.Location = New System.Drawing.Point(46, 16)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(30, 22)
        Me.pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic6.TabIndex = 1
        Me.pic6.TabStop = False
        '
        'TrackTextDensity
        '
        Me.TrackTextDensity.AutoSize = False
        Me.TrackTextDensity.Location = New System.Drawing.Point(127, 51)
        Me.TrackTextDensity.Maximum = 160
        Me.TrackTextDensity.Minimum = 40
        Me.TrackTextDensity.Name = "TrackTextDensity"
        Me.TrackTextDensity.Size = New System.Drawing.Size(149, 16)
        Me.TrackTextDensity.TabIndex = 20
        Me.TrackTextDensity.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackTextDensity.Value = 100
        '
        'pic5
        '
        Me.pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic5.Image = Global.VentsimUI.My.Resources.Resources.arrow_left_right
        Me.pic5.Location = New System.Drawing.Point(46, 51)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(30, 22)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic5.TabIndex = 16
        Me.pic5.TabStop = False
        '
        'TrackTextBox
        '
        Me.TrackTextBox.AutoSize = False
        Me.TrackTextBox.Location = New System.Drawing.Point(127, 54)
        Me.TrackTextBox.Maximum = 160
        Me.TrackTextBox.Minimum = 40
        Me.TrackTextBox.Name = "TrackTextBox"
        Me.TrackTextBox.Size = New System.Drawing.Size(149, 16)
        Me.TrackTextBox.TabIndex = 16
        Me.TrackTextBox.TabStop = False
        Me.TrackTextBox.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackTextBox.Value = 100
        '
        'pic4
        '
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.Image = Global.VentsimUI.My.Resources.Resources.print_buttons3
        Me.pic4.Location = New System.Drawing.Point(10, 51)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(30, 22)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic4.TabIndex = 13
        Me.pic4.TabStop = False
        '
        'TrackMessBox
        '
        Me.TrackMessBox.AutoSize = False
        Me.TrackMessBox.Location = New System.Drawing.Point(127, 48)
        Me.TrackMessBox.Maximum = 160
        Me.TrackMessBox.Minimum = 40
        Me.TrackMessBox.Name = "TrackMessBox"
        Me.TrackMessBox.Size = New System.Drawing.Size(149, 16)
        Me.TrackMessBox.TabIndex = 19
        Me.TrackMessBox.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackMessBox.Value = 100
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pic3)
        Me.GroupBox2.Controls.Add(Me.pic2)
        Me.GroupBox2.Controls.Add(Me.TrackBarIconSize)
        Me.GroupBox2.Controls.Add(Me.TrackBarGraphSize)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 46)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Graphs and Icons"
        '
        'pic3
        '
        Me.pic3.Image = Global.VentsimUI.My.Resources.Resources.Icons
        Me.pic3.Location = New System.Drawing.Point(9, 8)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(30, 22)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic3.TabIndex = 14
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.Image = Global.VentsimUI.My.Resources.Resources.histogram
        Me.pic2.Location = New System.Drawing.Point(10, 14)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(30, 22)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic2.TabIndex = 14
        Me.pic2.TabStop = False
        '
        'TrackBarIconSize
        '
        Me.TrackBarIconSize.AutoSize = False
        Me.TrackBarIconSize.Location = New System.Drawing.Point(126, 14)
        Me.TrackBarIconSize.Maximum = 160
        Me.TrackBarIconSize.Minimum = 40
        Me.TrackBarIconSize.Name = "TrackBarIconSize"
        Me.TrackBarIconSize.Size = New System.Drawing.Size(149, 22)
        Me.TrackBarIconSize.TabIndex = 15
        Me.TrackBarIconSize.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarIconSize.Value = 100
        '
        'TrackBarGraphSize
        '
        Me.TrackBarGraphSize.AutoSize = False
        Me.TrackBarGraphSize.Location = New System.Drawing.Point(41, 11)
        Me.TrackBarGraphSize.Maximum = 160
        Me.TrackBarGraphSize.Minimum = 40
        Me.TrackBarGraphSize.Name = "TrackBarGraphSize"
        Me.TrackBarGraphSize.Size = New System.Drawing.Size(149, 22)
        Me.TrackBarGraphSize.TabIndex = 15
        Me.TrackBarGraphSize.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarGraphSize.Value = 100
        '
        'dlgScaleManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 159)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgScaleManager"
        Me.Text = "Annotation Scale Manager"
        Me.mnuScaleReset.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TrackTextSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTextDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackMessBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarIconSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarGraphSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents mnuScaleReset As ContextMenuStrip
    Friend WithEvents ResetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ResetAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TrackTextSize As TrackBar
    Friend WithEvents pic1 As PictureBox
    Friend WithEvents pic6 As PictureBox
    Friend WithEvents TrackTextDensity As TrackBar
    Friend WithEvents pic5 As PictureBox
    Friend WithEvents TrackTextBox As TrackBar
    Friend WithEvents pic4 As PictureBox
    Friend WithEvents TrackMessBox As TrackBar
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents pic3 As PictureBox
    Friend WithEvents pic2 As PictureBox
    Friend WithEvents TrackBarIconSize As TrackBar
    Friend WithEvents TrackBarGraphSize As TrackBar
End Class
