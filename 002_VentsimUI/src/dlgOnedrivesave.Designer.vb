<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgOnedrivesave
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
        Me.ComboBoxFileType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxFileName = New System.Windows.Forms.TextBox()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxFileType
        '
        Me.ComboBoxFileType.FormattingEnabled = True
        Me.ComboBoxFileType.Items.AddRange(New Object() {"3dvisx", "3dviz", "vsx"})
        Me.ComboBoxFileType.Location = New System.Drawing.Point(62, 61)
        Me.ComboBoxFileType.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxFileType.Name = "ComboBoxFileType"
        Me.ComboBoxFileType.Size = New System.Drawing.Size(88, 21)
        Me.ComboBoxFileType.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Choose a file name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "File:"
        '
        'TextBoxFileName
        '
        Me.TextBoxFileName.Location = New System.Drawing.Point(154, 61)
        Me.TextBoxFileName.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxFileName.Name = "TextBoxFileName"
        Me.TextBoxFileName.Size = New System.Drawing.Size(158, 20)
        Me.TextBoxFileName.TabIndex = 3
        '
        'ButtonNext
        '
        Me.ButtonNext.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonNext.Location = New System.Drawing.Point(232, 128)
        Me.ButtonNext.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(80, 26)
        Me.ButtonNext.TabIndex = 4
        Me.ButtonNext.Text = "Save File"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(-2, 117)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(373, 43)
        Me.Panel1.TabIndex = 0
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(316, 128)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(80, 26)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'dlgOnedrivesave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 165)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.TextBoxFileName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxFileType)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = Global.VentsimUI.My.Resources.Resources.VentsimIcon6
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "dlgOnedrivesave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Save to the Online Drive"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents ComboBoxFileType As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Public WithEvents TextBoxFileName As TextBox
    Friend WithEvents ButtonNext As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButtonCancel As Button
End Class
