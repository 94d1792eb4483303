<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDynamicSim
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
        Me.btnStep = New System.Windows.Forms.Button()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.timerProgressBarDynamic = New Global.VentsimUI.SmoothProgressBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChkDynaConstrain = New System.Windows.Forms.CheckBox()
        Me.chkDiffusion = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.scrollConstrain = New System.Windows.Forms.TrackBar()
        Me.GroupBox1.SuspendLayout()
        CType(Me.scrollConstrain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnStep
        '
        Me.btnStep.Location = New System.Drawing.Point(58, 18)
        Me.btnStep.Name = "btnStep"
        Me.btnStep.Size = New System.Drawing.Size(75, 23)
        Me.btnStep.TabIndex = 22
        Me.btnStep.Text = "Step"
        Me.btnStep.UseVisualStyleBackColor = True
        '
        'btnPause
        '
        Me.btnPause.Location = New System.Drawing.Point(139, 18)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(75, 23)
        Me.btnPause.TabIndex = 23
        Me.btnPause.Text = "Pause"
        Me.btnPause.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(220, 18)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 32
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'timerProgressBarDynamic
        '
        Me.timerProgressBarDynamic.BackColor = System.Drawing.Color.SteelBlue
        Me.timerProgressBarDynamic.BarColor = System.Drawing.Color.Black
        Me.timerProgressBarDynamic.Location = New System.Drawing.Point(13, 12)
        Me.timerProgressBarDynamic.Name = "timerProgressBarDynamic"
        Me.timerProgressBarDynamic.PercentageView = True
        Me.timerProgressBarDynamic.Size = New System.Drawing.Size(348, 23)
        Me.timerProgressBarDynamic.Step = 1
        Me.timerProgressBarDynamic.TabIndex = 33
        '
        'ChkDynaConstrain
        '
        Me.ChkDynaConstrain.AutoSize = True
        Me.ChkDynaConstrain.Checked = True
        Me.ChkDynaConstrain.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkDynaConstrain.Location = New System.Drawing.Point(173, 101)
        Me.ChkDynaConstrain.Name = "ChkDynaConstrain"
        Me.ChkDynaConstrain.Size = New System.Drawing.Size(88, 17)
        Me.ChkDynaConstrain.TabIndex = 44
        Me.ChkDynaConstrain.Text = "Dyna Airflow"
        Me.ToolTip1.SetToolTip(Me.ChkDynaConstrain, "Calculate airflow constantly for Real Time Gas and Real Time Fan simulations")
        Me.ChkDynaConstrain.UseVisualStyleBackColor = True
        '
        'chkDiffusion
        '
        Me.chkDiffusion.AutoSize = True
        Me.chkDiffusion.Checked = True
        Me.chkDiffusion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDiffusion.Location = New System.Drawing.Point(173, 124)
        Me.chkDiffusion.Name = "chkDiffusion"
        Me.chkDiffusion.Size = New System.Drawing.Size(121, 17)
        Me.chkDiffusion.TabIndex = 43
        Me.chkDiffusion.Text = "Include Gas Diffusion"
        Me.chkDiffusion.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.scrollConstrain)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 102)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Airflow Constraint"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Slow"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Fast"
        '
        'scrollConstrain
        '
        Me.scrollConstrain.Location = New System.Drawing.Point(14, 19)
        Me.scrollConstrain.Maximum = 20
        Me.scrollConstrain.Name = "scrollConstrain"
        Me.scrollConstrain.Size = New System.Drawing.Size(127, 45)
        Me.scrollConstrain.TabIndex = 6
        Me.scrollConstrain.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.scrollConstrain.Value = 10
        '
        'dlgDynamicSim
        '
        Me.AcceptButton = Me.btnStep
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(373, 219)
        Me.Controls.Add(Me.ChkDynaConstrain)
        Me.Controls.Add(Me.chkDiffusion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.timerProgressBarDynamic)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnStep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgDynamicSim"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Dynamic Modelling Progress"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.scrollConstrain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStep As System.Windows.Forms.Button
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents timerProgressBarDynamic As SmoothProgressBar
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ChkDynaConstrain As CheckBox
    Friend WithEvents chkDiffusion As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents scrollConstrain As TrackBar
End Class
