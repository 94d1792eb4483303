<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DynamicSimSettings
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
        Me.dynamicSimSettingsControl = New VentsimUI.DynamicSimSettingsControl()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'dynamicSimSettingsControl
        '
        Me.dynamicSimSettingsControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.dynamicSimSettingsControl.Location = New System.Drawing.Point(0, 0)
        Me.dynamicSimSettingsControl.Name = "dynamicSimSettingsControl"
        Me.dynamicSimSettingsControl.Size = New System.Drawing.Size(482, 676)
        Me.dynamicSimSettingsControl.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(419, 3)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(60, 22)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Ok"
        '
        'DynamicSimSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 708)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.dynamicSimSettingsControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "DynamicSimSettings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dynamicSimSettingsControl As DynamicSimSettingsControl
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
End Class
