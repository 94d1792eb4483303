<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgLiveView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is created in InitializeComponent and owns ToolTip1, so disposing it also
        ' releases the tooltip; the check skips it during finalizer cleanup or if
        ' InitializeComponent never ran.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Starts at 3; the chkAutoUpdate tooltip reads this as the seconds between automatic graphic
    ''' updates.
    ''' </summary>
    Public WithEvents nmGraphicsUpdate As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Starts with the green ball image, which the tooltip ties to sensors being connected.
    ''' </summary>
    Public WithEvents pictOnOff As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Created disabled, so it does nothing until other code enables it.
    ''' </summary>
    Friend WithEvents btnStep As System.Windows.Forms.Button
    Public WithEvents chkAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents btnSound As System.Windows.Forms.Button
    ''' <summary>
    ''' DialogResult is Cancel, so clicking it closes a modally shown dialog with Cancel.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents LiveViewStatus As System.Windows.Forms.Label
    Public WithEvents ConnectStatus As System.Windows.Forms.Label
    Friend WithEvents RefreshSensors As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SesnorStatus As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.nmGraphicsUpdate = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pictOnOff = New System.Windows.Forms.PictureBox()
        Me.btnStep = New System.Windows.Forms.Button()
        Me.chkAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.btnSound = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LiveViewStatus = New System.Windows.Forms.Label()
        Me.ConnectStatus = New System.Windows.Forms.Label()
        Me.RefreshSensors = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SesnorStatus = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.nmGraphicsUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RefreshSensors.SuspendLayout()
        Me.SuspendLayout()
        '
        'nmGraphicsUpdate
        '
        Me.nmGraphicsUpdate.Location = New System.Drawing.Point(80, 114)
        Me.nmGraphicsUpdate.Name = "nmGraphicsUpdate"
        Me.nmGraphicsUpdate.Size = New System.Drawing.Size(50, 20)
        Me.nmGraphicsUpdate.TabIndex = 86
        Me.nmGraphicsUpdate.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'pictOnOff
        '
        Me.pictOnOff.Image = Global.VentsimUI.My.Resources.Resources1.greenball4
        Me.pictOnOff.Location = New System.Drawing.Point(11, 21)
        Me.pictOnOff.Name = "pictOnOff"
        Me.pictOnOff.Size = New System.Drawing.Size(32, 32)
        Me.pictOnOff.TabIndex = 87
        Me.pictOnOff.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pictOnOff, "Sensor Diode status;  Green Dot means Sensor are connected")
        '
        'btnStep
        '
        Me.btnStep.Enabled = False
        Me.btnStep.Location = New System.Drawing.Point(42, 143)
        Me.btnStep.Name = "btnStep"
        Me.btnStep.Size = New System.Drawing.Size(46, 23)
        Me.btnStep.TabIndex = 89
        Me.btnStep.Text = "Step"
        Me.ToolTip1.SetToolTip(Me.btnStep, "Starts your simulation without changing the contents of your model. ")
        Me.btnStep.UseVisualStyleBackColor = True
        '
        'chkAutoUpdate
        '
        Me.chkAutoUpdate.AutoSize = True
        Me.chkAutoUpdate.Checked = True
        Me.chkAutoUpdate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoUpdate.Location = New System.Drawing.Point(10, 116)
        Me.chkAutoUpdate.Name = "chkAutoUpdate"
        Me.chkAutoUpdate.Size = New System.Drawing.Size(66, 17)
        Me.chkAutoUpdate.TabIndex = 90
        Me.chkAutoUpdate.Text = "Auto Up"
        Me.ToolTip1.SetToolTip(Me.chkAutoUpdate, "Auto update the graphic based upon number of seconds in box to the right")
        Me.chkAutoUpdate.UseVisualStyleBackColor = True
        '
        'btnSound
        '
        Me.btnSound.Location = New System.Drawing.Point(80, 33)
        Me.btnSound.Name = "btnSound"
        Me.btnSound.Size = New System.Drawing.Size(50, 26)
        Me.btnSound.TabIndex = 91
        Me.btnSound.Text = "Sound Off"
        Me.ToolTip1.SetToolTip(Me.btnSound, "Click to turn on or off the 'beep' when a sensor crosses an on / off threshold f" &
        "rom the viewed model/sensor data file")
        Me.btnSound.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(90, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 23)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LiveViewStatus
        '
        Me.LiveViewStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LiveViewStatus.Location = New System.Drawing.Point(11, 71)
        Me.LiveViewStatus.Name = "LiveViewStatus"
        Me.LiveViewStatus.Size = New System.Drawing.Size(119, 26)
        Me.LiveViewStatus.TabIndex = 123
        Me.ToolTip1.SetToolTip(Me.LiveViewStatus, "Current status of the live editing dialog")
        '
        'ConnectStatus
        '
        Me.ConnectStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ConnectStatus.Location = New System.Drawing.Point(54, 31)
        Me.ConnectStatus.Name = "ConnectStatus"
        Me.ConnectStatus.Size = New System.Drawing.Size(21, 34)
        Me.ConnectStatus.TabIndex = 100
        Me.ToolTip1.SetToolTip(Me.ConnectStatus, "Status of sensor data input")
        '
        'RefreshSensors
        '
        Me.RefreshSensors.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RefreshSensors.Controls.Add(Me.Label1)
        Me.RefreshSensors.Controls.Add(Me.SesnorStatus)
        Me.RefreshSensors.Controls.Add(Me.ConnectStatus)
        Me.RefreshSensors.Controls.Add(Me.pictOnOff)
        Me.RefreshSensors.Controls.Add(Me.LiveViewStatus)
        Me.RefreshSensors.Controls.Add(Me.chkAutoUpdate)
        Me.RefreshSensors.Controls.Add(Me.btnSound)
        Me.RefreshSensors.Controls.Add(Me.nmGraphicsUpdate)
        Me.RefreshSensors.Controls.Add(Me.btnStep)
        Me.RefreshSensors.Controls.Add(Me.Button1)
        Me.RefreshSensors.Cursor = System.Windows.Forms.Cursors.Default
        Me.RefreshSensors.Location = New System.Drawing.Point(29, 10)
        Me.RefreshSensors.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RefreshSensors.Name = "RefreshSensors"
        Me.RefreshSensors.Padding = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.RefreshSensors.Size = New System.Drawing.Size(143, 170)
        Me.RefreshSensors.TabIndex = 2
        Me.RefreshSensors.TabStop = False
        Me.RefreshSensors.Text = "Simulation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Inp."
        '
        'SesnorStatus
        '
        Me.SesnorStatus.Enabled = False
        Me.SesnorStatus.Location = New System.Drawing.Point(6, 10)
        Me.SesnorStatus.Name = "SesnorStatus"
        Me.SesnorStatus.Size = New System.Drawing.Size(47, 55)
        Me.SesnorStatus.TabIndex = 102
        Me.SesnorStatus.TabStop = False
        Me.SesnorStatus.Text = "Sensors"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Location = New System.Drawing.Point(91, 143)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(42, 23)
        Me.Button4.TabIndex = 83
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Location = New System.Drawing.Point(91, 143)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 23)
        Me.Button3.TabIndex = 83
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'dlgLiveView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 190)
        Me.Controls.Add(Me.RefreshSensors)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "dlgLiveView"
        Me.ShowInTaskbar = False
        Me.Text = "Live Updating"
        CType(Me.nmGraphicsUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RefreshSensors.ResumeLayout(False)
        Me.RefreshSensors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
