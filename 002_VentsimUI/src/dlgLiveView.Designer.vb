<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgLiveView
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
        Me.nmGraphicsUpdate = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtStatus = New System.Windows.Forms.Label()
        Me.pictOnOff = New System.Windows.Forms.PictureBox()
        Me.btnStep = New System.Windows.Forms.Button()
        Me.chkAutoUpdate = New System.Windows.Forms.CheckBox()
        Me.btnSound = New System.Windows.Forms.Button()
        CType(Me.nmGraphicsUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nmGraphicsUpdate
        '
        Me.nmGraphicsUpdate.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nmGraphicsUpdate.Location = New System.Drawing.Point(223, 37)
        Me.nmGraphicsUpdate.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nmGraphicsUpdate.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nmGraphicsUpdate.Name = "nmGraphicsUpdate"
        Me.nmGraphicsUpdate.Size = New System.Drawing.Size(60, 20)
        Me.ToolTip1.SetToolTip(Me.nmGraphicsUpdate, "Time between graphic updates - used when 'AutoUpdate' is checked")
        Me.nmGraphicsUpdate.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(218, 4)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(69, 28)
        Me.ToolTip1.SetToolTip(Me.txtStatus, "Status of Ventsim (green = stopped; red = running")
        '
        'pictOnOff
        '
        Me.pictOnOff.Location = New System.Drawing.Point(170, 5)
        Me.pictOnOff.Name = "pictOnOff"
        Me.pictOnOff.Size = New System.Drawing.Size(42, 46)
        Me.pictOnOff.TabIndex = 1
        Me.pictOnOff.TabStop = False
        '
        'btnStep
        '
        Me.btnStep.Location = New System.Drawing.Point(2, 5)
        Me.btnStep.Name = "btnStep"
        Me.btnStep.Size = New System.Drawing.Size(55, 46)
        Me.btnStep.TabIndex = 1
        Me.btnStep.TabStop = False
        Me.btnStep.Text = "Step"
        Me.btnStep.UseVisualStyleBackColor = True
        '
        'chkAutoUpdate
        '
        Me.chkAutoUpdate.Location = New System.Drawing.Point(63, 3)
        Me.chkAutoUpdate.Name = "chkAutoUpdate"
        Me.chkAutoUpdate.Size = New System.Drawing.Size(101, 48)
        Me.chkAutoUpdate.TabIndex = 0
        Me.chkAutoUpdate.TabStop = False
        Me.chkAutoUpdate.Text = "Auto Update Graphics "
        Me.chkAutoUpdate.UseVisualStyleBackColor = True
        '
        'btnSound
        '
        Me.btnSound.Location = New System.Drawing.Point(290, 5)
        Me.btnSound.Name = "btnSound"
        Me.btnSound.Size = New System.Drawing.Size(62, 46)
        Me.btnSound.TabIndex = 1
        Me.btnSound.TabStop = False
        Me.btnSound.Text = "Play Sound"
        Me.btnSound.UseVisualStyleBackColor = True
        '
        'dlgLiveView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 55)
        Me.Controls.Add(Me.btnSound)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.pictOnOff)
        Me.Controls.Add(Me.btnStep)
        Me.Controls.Add(Me.chkAutoUpdate)
        Me.Controls.Add(Me.nmGraphicsUpdate)
        Me.DoubleBuffered = True
        Me.Name = "dlgLiveView"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Live View"
        CType(Me.nmGraphicsUpdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nmGraphicsUpdate As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtStatus As System.Windows.Forms.Label
    Friend WithEvents pictOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents btnStep As System.Windows.Forms.Button
    Friend WithEvents chkAutoUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents btnSound As System.Windows.Forms.Button
End Class
