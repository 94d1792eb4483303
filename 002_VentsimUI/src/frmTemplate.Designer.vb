<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemplate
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
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.chkUnits = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkPresets = New System.Windows.Forms.CheckBox
        Me.chkFinancials = New System.Windows.Forms.CheckBox
        Me.chkColour = New System.Windows.Forms.CheckBox
        Me.chkLayers = New System.Windows.Forms.CheckBox
        Me.chkLevels = New System.Windows.Forms.CheckBox
        Me.chkSettings = New System.Windows.Forms.CheckBox
        Me.chkFan = New System.Windows.Forms.CheckBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChkSensors = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(170, 286)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'chkUnits
        '
        Me.chkUnits.AutoSize = True
        Me.chkUnits.Checked = True
        Me.chkUnits.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUnits.Location = New System.Drawing.Point(140, 30)
        Me.chkUnits.Name = "chkUnits"
        Me.chkUnits.Size = New System.Drawing.Size(52, 17)
        Me.chkUnits.TabIndex = 0
        Me.chkUnits.Text = "Units"
        Me.chkUnits.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 22)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "The following settings are set to default, but can be changed in your VMS System:" & _
            ""
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPresets
        '
        Me.chkPresets.AutoSize = True
        Me.chkPresets.Checked = True
        Me.chkPresets.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPresets.Location = New System.Drawing.Point(140, 49)
        Me.chkPresets.Name = "chkPresets"
        Me.chkPresets.Size = New System.Drawing.Size(67, 17)
        Me.chkPresets.TabIndex = 1
        Me.chkPresets.Text = "Presets"
        Me.chkPresets.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkPresets.UseVisualStyleBackColor = True
        '
        'chkFinancials
        '
        Me.chkFinancials.AutoSize = True
        Me.chkFinancials.Checked = True
        Me.chkFinancials.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFinancials.Location = New System.Drawing.Point(140, 68)
        Me.chkFinancials.Name = "chkFinancials"
        Me.chkFinancials.Size = New System.Drawing.Size(77, 17)
        Me.chkFinancials.TabIndex = 2
        Me.chkFinancials.Text = "Financials"
        Me.chkFinancials.UseVisualStyleBackColor = True
        '
        'chkColour
        '
        Me.chkColour.AutoSize = True
        Me.chkColour.Checked = True
        Me.chkColour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkColour.Location = New System.Drawing.Point(140, 87)
        Me.chkColour.Name = "chkColour"
        Me.chkColour.Size = New System.Drawing.Size(57, 17)
        Me.chkColour.TabIndex = 3
        Me.chkColour.Text = "Colour"
        Me.chkColour.UseVisualStyleBackColor = True
        '
        'chkLayers
        '
        Me.chkLayers.AutoSize = True
        Me.chkLayers.Checked = True
        Me.chkLayers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLayers.Location = New System.Drawing.Point(140, 106)
        Me.chkLayers.Name = "chkLayers"
        Me.chkLayers.Size = New System.Drawing.Size(59, 17)
        Me.chkLayers.TabIndex = 4
        Me.chkLayers.Text = "Layers"
        Me.chkLayers.UseVisualStyleBackColor = True
        '
        'chkLevels
        '
        Me.chkLevels.AutoSize = True
        Me.chkLevels.Checked = True
        Me.chkLevels.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLevels.Location = New System.Drawing.Point(140, 125)
        Me.chkLevels.Name = "chkLevels"
        Me.chkLevels.Size = New System.Drawing.Size(57, 17)
        Me.chkLevels.TabIndex = 5
        Me.chkLevels.Text = "Levels"
        Me.chkLevels.UseVisualStyleBackColor = True
        '
        'chkSettings
        '
        Me.chkSettings.AutoSize = True
        Me.chkSettings.Checked = True
        Me.chkSettings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSettings.Location = New System.Drawing.Point(140, 144)
        Me.chkSettings.Name = "chkSettings"
        Me.chkSettings.Size = New System.Drawing.Size(62, 17)
        Me.chkSettings.TabIndex = 6
        Me.chkSettings.Text = "Settings"
        Me.chkSettings.UseVisualStyleBackColor = True
        '
        'chkFan
        '
        Me.chkFan.AutoSize = True
        Me.chkFan.Checked = True
        Me.chkFan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFan.Location = New System.Drawing.Point(140, 163)
        Me.chkFan.Name = "chkFan"
        Me.chkFan.Size = New System.Drawing.Size(47, 17)
        Me.chkFan.TabIndex = 7
        Me.chkFan.Text = "Fan"
        Me.chkFan.UseVisualStyleBackColor = True
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(6, 182)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(310, 98)
        Me.txtNote.TabIndex = 8
        '
        'ChkSensors
        '
        Me.ChkSensors.AutoSize = True
        Me.ChkSensors.Checked = True
        Me.ChkSensors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSensors.Location = New System.Drawing.Point(141, 181)
        Me.ChkSensors.Name = "ChkSensors"
        Me.ChkSensors.Size = New System.Drawing.Size(66, 17)
        Me.ChkSensors.TabIndex = 9
        Me.ChkSensors.Text = "Sensors"
        Me.ChkSensors.UseVisualStyleBackColor = True
        '
        'frmTemplate
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoSize = True
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(320, 327)
        Me.Controls.Add(Me.ChkSensors)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.chkFan)
        Me.Controls.Add(Me.chkSettings)
        Me.Controls.Add(Me.chkLevels)
        Me.Controls.Add(Me.chkLayers)
        Me.Controls.Add(Me.chkColour)
        Me.Controls.Add(Me.chkFinancials)
        Me.Controls.Add(Me.chkPresets)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkUnits)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(336, 365)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(336, 365)
        Me.Name = "frmTemplate"
        Me.Text = "Save Template"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents chkUnits As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkPresets As System.Windows.Forms.CheckBox
    Friend WithEvents chkFinancials As System.Windows.Forms.CheckBox
    Friend WithEvents chkColour As System.Windows.Forms.CheckBox
    Friend WithEvents chkLayers As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevels As System.Windows.Forms.CheckBox
    Friend WithEvents chkSettings As System.Windows.Forms.CheckBox
    Friend WithEvents chkFan As System.Windows.Forms.CheckBox
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ChkSensors As System.Windows.Forms.CheckBox

End Class
