<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgRestoreOriginalAndClose
    Inherits VentsimUI.dlgRestoreOriginalModel

    'Form overrides dispose to clean up the component list.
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
        Me.chkRestore = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkRestore
        '
        Me.chkRestore.AutoSize = True
        Me.chkRestore.Checked = True
        Me.chkRestore.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRestore.Location = New System.Drawing.Point(197, 101)
        Me.chkRestore.Name = "chkRestore"
        Me.chkRestore.Size = New System.Drawing.Size(229, 17)
        Me.chkRestore.TabIndex = 0
        Me.chkRestore.Text = "Save to original file name and restore system"
        Me.chkRestore.UseVisualStyleBackColor = True
        '
        'dlgRestoreOriginalAndClose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(902, 386)
        Me.Controls.Add(Me.chkRestore)
        Me.Name = "dlgRestoreOriginalAndClose"
        Me.Text = "For VentZone vent network items, save to original file and restore detached syst" & _
    "em?"
        Me.Controls.SetChildIndex(Me.chkRestore, 0)
        Me.cmdCancel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.PictureBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chkRestore As System.Windows.Forms.CheckBox
End Class
