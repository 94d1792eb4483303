<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmError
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
        Me.btnClose = New System.Windows.Forms.Button()
        Me.errorList = New System.Windows.Forms.ListBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btnSimulate = New System.Windows.Forms.Button()
        Me.BtnHighlight = New System.Windows.Forms.Button()
        Me.BtnSelect = New System.Windows.Forms.Button()
        Me.btnSim = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Location = New System.Drawing.Point(440, 544)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 29)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'errorList
        '
        Me.errorList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.errorList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.errorList.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.errorList.FormattingEnabled = True
        Me.errorList.Location = New System.Drawing.Point(0, 0)
        Me.errorList.Name = "errorList"
        Me.errorList.ScrollAlwaysVisible = True
        Me.errorList.Size = New System.Drawing.Size(884, 538)
        Me.errorList.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(12, 544)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Show Errors in view"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'btnSimulate
        '
        Me.btnSimulate.Enabled = False
        Me.btnSimulate.Location = New System.Drawing.Point(209, 540)
        Me.btnSimulate.Name = "btnSimulate"
        Me.btnSimulate.Size = New System.Drawing.Size(99, 23)
        Me.btnSimulate.TabIndex = 3
        Me.btnSimulate.Text = "Preview"
        Me.btnSimulate.UseVisualStyleBackColor = True
        '
        'BtnHighlight
        '
        Me.BtnHighlight.Location = New System.Drawing.Point(323, 541)
        Me.BtnHighlight.Name = "BtnHighlight"
        Me.BtnHighlight.Size = New System.Drawing.Size(88, 23)
        Me.BtnHighlight.TabIndex = 4
        Me.BtnHighlight.Text = "Highlight Errors"
        Me.BtnHighlight.UseVisualStyleBackColor = True
        '
        'BtnSelect
        '
        Me.BtnSelect.Location = New System.Drawing.Point(323, 518)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(88, 23)
        Me.BtnSelect.TabIndex = 5
        Me.BtnSelect.Text = "Select Errors"
        Me.BtnSelect.UseVisualStyleBackColor = True
        '
        'btnSim
        '
        Me.btnSim.Location = New System.Drawing.Point(209, 514)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(99, 23)
        Me.btnSim.TabIndex = 6
        Me.btnSim.Text = "Simulate"
        Me.btnSim.UseVisualStyleBackColor = True
        '
        'frmError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 584)
        Me.Controls.Add(Me.btnSim)
        Me.Controls.Add(Me.BtnSelect)
        Me.Controls.Add(Me.BtnHighlight)
        Me.Controls.Add(Me.btnSimulate)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.errorList)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmError"
        Me.Text = "frmError"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents errorList As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnSimulate As System.Windows.Forms.Button
    Friend WithEvents BtnHighlight As System.Windows.Forms.Button
    Friend WithEvents BtnSelect As System.Windows.Forms.Button
    Friend WithEvents btnSim As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
