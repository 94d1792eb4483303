<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserTimeControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TextBoxS1 = New System.Windows.Forms.TextBox()
        Me.TextBoxM1 = New System.Windows.Forms.TextBox()
        Me.TextBoxH1 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'TextBoxS1
        '
        Me.TextBoxS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxS1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxS1.Name = "TextBoxS1"
        Me.TextBoxS1.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxS1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxS1, "Seconds")
        '
        'TextBoxM1
        '
        Me.TextBoxM1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBoxM1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxM1.Name = "TextBoxM1"
        Me.TextBoxM1.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxM1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxM1, "Minutes")
        '
        'TextBoxH1
        '
        Me.TextBoxH1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBoxH1.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxH1.Name = "TextBoxH1"
        Me.TextBoxH1.Size = New System.Drawing.Size(52, 20)
        Me.TextBoxH1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxH1, "Hours")
        '
        'UserTimeControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextBoxH1)
        Me.Controls.Add(Me.TextBoxM1)
        Me.Controls.Add(Me.TextBoxS1)
        Me.Name = "UserTimeControl"
        Me.Size = New System.Drawing.Size(167, 20)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxS1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxH1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
