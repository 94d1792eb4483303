<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDrawLineDetails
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnGraphPath = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnHighlightPath = New System.Windows.Forms.Button()
        Me.btnAddTrack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(424, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        '
        'btnGraphPath
        '
        Me.btnGraphPath.Location = New System.Drawing.Point(83, 25)
        Me.btnGraphPath.Name = "btnGraphPath"
        Me.btnGraphPath.Size = New System.Drawing.Size(54, 26)
        Me.btnGraphPath.TabIndex = 0
        Me.btnGraphPath.Text = "Start Drawing"
        Me.btnGraphPath.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(229, 70)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 29)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnHighlightPath
        '
        Me.btnHighlightPath.Location = New System.Drawing.Point(318, 70)
        Me.btnHighlightPath.Name = "btnHighlightPath"
        Me.btnHighlightPath.Size = New System.Drawing.Size(48, 29)
        Me.btnHighlightPath.TabIndex = 2
        Me.btnHighlightPath.Text = "Cancel"
        Me.btnHighlightPath.UseVisualStyleBackColor = True
        '
        'btnAddTrack
        '
        Me.btnAddTrack.Location = New System.Drawing.Point(139, 70)
        Me.btnAddTrack.Name = "btnAddTrack"
        Me.btnAddTrack.Size = New System.Drawing.Size(48, 29)
        Me.btnAddTrack.TabIndex = 3
        Me.btnAddTrack.Text = "Remove"
        Me.btnAddTrack.UseVisualStyleBackColor = True
        '
        'dlgDrawLineDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 177)
        Me.Controls.Add(Me.btnGraphPath)
        Me.Controls.Add(Me.btnAddTrack)
        Me.Controls.Add(Me.btnHighlightPath)
        Me.Controls.Add(Me.Button2)
        Me.Name = "dlgDrawLineDetails"
        Me.Text = "Draw Line"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGraphPath As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnHighlightPath As System.Windows.Forms.Button
    Friend WithEvents btnAddTrack As System.Windows.Forms.Button
End Class
