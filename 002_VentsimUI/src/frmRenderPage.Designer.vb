<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRenderPage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try

        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenderPanel = New VentsimUI.RenderControl()
        Me.SuspendLayout()
        '
        'TextColorToolStripMenuItem
        '
        Me.TextColorToolStripMenuItem.Name = "TextColorToolStripMenuItem"
        Me.TextColorToolStripMenuItem.Size = New System.Drawing.Size(69, 13)
        Me.TextColorToolStripMenuItem.Text = "Text Colour"
        '
        'RenderPanel
        '
        Me.RenderPanel.BackColor = System.Drawing.SystemColors.Window
        Me.RenderPanel.cameraControlMode = VentsimUI.CameraControlMode.Move
        Me.RenderPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenderPanel.DrawFillMode = True
        Me.RenderPanel.Location = New System.Drawing.Point(0, 0)
        Me.RenderPanel.Name = "RenderPanel"
        Me.RenderPanel.Size = New System.Drawing.Size(784, 720)
        Me.RenderPanel.TabIndex = 0
        '
        'frmRenderPage
        '
        Me.ClientSize = New System.Drawing.Size(784, 720)
        Me.Controls.Add(Me.RenderPanel)
        Me.HelpButton = True
        Me.MinimumSize = New System.Drawing.Size(16, 16)
        Me.Name = "frmRenderPage"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents TextColorToolStripMenuItem As ToolStripMenuItem
    Public WithEvents RenderPanel As RenderControl
End Class
