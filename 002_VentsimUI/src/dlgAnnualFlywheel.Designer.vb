<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgAnnualFlywheel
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
        components = New System.ComponentModel.Container()
        ProgressBar1 = New ProgressBar()
        lblMonth = New Label()
        Cancel_Button = New Button()
        lblRun = New Label()
        SuspendLayout()
        ' 
        ' ProgressBar1
        ' 
        ProgressBar1.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        ProgressBar1.Location = New Point(4, 32)
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New Size(328, 28)
        ProgressBar1.TabIndex = 2
        ' 
        ' lblMonth
        ' 
        lblMonth.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        lblMonth.AutoSize = True
        lblMonth.Location = New Point(4, 68)
        lblMonth.Name = "lblMonth"
        lblMonth.Size = New Size(86, 17)
        lblMonth.TabIndex = 3
        lblMonth.Text = "Test month:"
        ' 
        ' Cancel_Button
        ' 
        Cancel_Button.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Cancel_Button.DialogResult = DialogResult.Cancel
        Cancel_Button.Location = New Point(257, 100)
        Cancel_Button.Name = "Cancel_Button"
        Cancel_Button.Size = New Size(75, 28)
        Cancel_Button.TabIndex = 5
        Cancel_Button.Text = "Cancel"
        ' 
        ' lblRun
        ' 
        lblRun.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        lblRun.AutoSize = True
        lblRun.Location = New Point(4, 9)
        lblRun.Name = "lblRun"
        lblRun.Size = New Size(58, 17)
        lblRun.TabIndex = 6
        lblRun.Text = "Running:"
        ' 
        ' dlgAnnualFlywheel
        ' 
        ClientSize = New Size(336, 132)
        Controls.Add(lblRun)
        Controls.Add(Cancel_Button)
        Controls.Add(lblMonth)
        Controls.Add(ProgressBar1)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Name = "dlgAnnualFlywheel"
        Text = "Annual Flywheel"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents ProgressBar1 As Windows.Forms.ProgressBar
    Public WithEvents lblMonth As Windows.Forms.Label
    Friend WithEvents Cancel_Button As Windows.Forms.Button
    Public WithEvents lblRun As Windows.Forms.Label
End Class
