<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_AreaCalculator
    Inherits System.Windows.Forms.Form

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
        Me.HeightHeading = New System.Windows.Forms.Label()
        Me.WidthHeading = New System.Windows.Forms.Label()
        Me.SubtractionsHeading = New System.Windows.Forms.Label()
        Me.UnitsSetting = New System.Windows.Forms.ComboBox()
        Me.cancelButton = New System.Windows.Forms.Button()
        Me.okButton = New System.Windows.Forms.Button()
        Me.TotalArea = New System.Windows.Forms.TextBox()
        Me.Subtractions3 = New System.Windows.Forms.TextBox()
        Me.Width3 = New System.Windows.Forms.TextBox()
        Me.Height3 = New System.Windows.Forms.TextBox()
        Me.Subtractions2 = New System.Windows.Forms.TextBox()
        Me.Width2 = New System.Windows.Forms.TextBox()
        Me.Height2 = New System.Windows.Forms.TextBox()
        Me.Subtractions1 = New System.Windows.Forms.TextBox()
        Me.Width1 = New System.Windows.Forms.TextBox()
        Me.Height1 = New System.Windows.Forms.TextBox()
        Me.AverageHeight = New System.Windows.Forms.TextBox()
        Me.AverageWidth = New System.Windows.Forms.TextBox()
        Me.TotalSubtractions = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'HeightHeading
        '
        Me.HeightHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.HeightHeading.Location = New System.Drawing.Point(153, 39)
        Me.HeightHeading.Name = "HeightHeading"
        Me.HeightHeading.Size = New System.Drawing.Size(96, 23)
        Me.HeightHeading.TabIndex = 113
        Me.HeightHeading.Text = "Height:"
        Me.HeightHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WidthHeading
        '
        Me.WidthHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.WidthHeading.Location = New System.Drawing.Point(38, 39)
        Me.WidthHeading.Name = "WidthHeading"
        Me.WidthHeading.Size = New System.Drawing.Size(96, 23)
        Me.WidthHeading.TabIndex = 112
        Me.WidthHeading.Text = "Width:"
        Me.WidthHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SubtractionsHeading
        '
        Me.SubtractionsHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SubtractionsHeading.Location = New System.Drawing.Point(268, 39)
        Me.SubtractionsHeading.Name = "SubtractionsHeading"
        Me.SubtractionsHeading.Size = New System.Drawing.Size(96, 23)
        Me.SubtractionsHeading.TabIndex = 114
        Me.SubtractionsHeading.Text = "Subtractions:"
        Me.SubtractionsHeading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsSetting
        '
        Me.UnitsSetting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.UnitsSetting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitsSetting.FormattingEnabled = True
        Me.UnitsSetting.Items.AddRange(New Object() {"Metric", "English"})
        Me.UnitsSetting.Location = New System.Drawing.Point(152, 7)
        Me.UnitsSetting.Name = "UnitsSetting"
        Me.UnitsSetting.Size = New System.Drawing.Size(211, 21)
        Me.UnitsSetting.Sorted = True
        Me.UnitsSetting.TabIndex = 0
        '
        'cancelButton
        '
        Me.cancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cancelButton.Location = New System.Drawing.Point(287, 227)
        Me.cancelButton.Name = "cancelButton"
        Me.cancelButton.Size = New System.Drawing.Size(76, 33)
        Me.cancelButton.TabIndex = 149
        Me.cancelButton.Text = "Cancel"
        '
        'okButton
        '
        Me.okButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.okButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.okButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.okButton.Location = New System.Drawing.Point(206, 227)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(76, 33)
        Me.okButton.TabIndex = 148
        Me.okButton.Text = "&OK"
        '
        'TotalArea
        '
        Me.TotalArea.Location = New System.Drawing.Point(246, 235)
        Me.TotalArea.MaxLength = 12
        Me.TotalArea.Name = "TotalArea"
        Me.TotalArea.ReadOnly = True
        Me.TotalArea.Size = New System.Drawing.Size(10, 20)
        Me.TotalArea.TabIndex = 150
        Me.TotalArea.TabStop = False
        '
        'Subtractions3
        '
        Me.Subtractions3.Location = New System.Drawing.Point(268, 171)
        Me.Subtractions3.MaxLength = 12
        Me.Subtractions3.Name = "Subtractions3"
        Me.Subtractions3.Size = New System.Drawing.Size(96, 20)
        Me.Subtractions3.TabIndex = 9
        '
        'Width3
        '
        Me.Width3.Location = New System.Drawing.Point(38, 171)
        Me.Width3.MaxLength = 12
        Me.Width3.Name = "Width3"
        Me.Width3.Size = New System.Drawing.Size(96, 20)
        Me.Width3.TabIndex = 6
        '
        'Height3
        '
        Me.Height3.Location = New System.Drawing.Point(153, 171)
        Me.Height3.MaxLength = 12
        Me.Height3.Name = "Height3"
        Me.Height3.Size = New System.Drawing.Size(96, 20)
        Me.Height3.TabIndex = 7
        '
        'Subtractions2
        '
        Me.Subtractions2.Location = New System.Drawing.Point(268, 147)
        Me.Subtractions2.MaxLength = 12
        Me.Subtractions2.Name = "Subtractions2"
        Me.Subtractions2.Size = New System.Drawing.Size(96, 20)
        Me.Subtractions2.TabIndex = 6
        '
        'Width2
        '
        Me.Width2.Location = New System.Drawing.Point(38, 147)
        Me.Width2.MaxLength = 12
        Me.Width2.Name = "Width2"
        Me.Width2.Size = New System.Drawing.Size(96, 20)
        Me.Width2.TabIndex = 3
        '
        'Height2
        '
        Me.Height2.Location = New System.Drawing.Point(153, 147)
        Me.Height2.MaxLength = 12
        Me.Height2.Name = "Height2"
        Me.Height2.Size = New System.Drawing.Size(96, 20)
        Me.Height2.TabIndex = 5
        '
        'Subtractions1
        '
        Me.Subtractions1.Location = New System.Drawing.Point(268, 75)
        Me.Subtractions1.MaxLength = 12
        Me.Subtractions1.Name = "Subtractions1"
        Me.Subtractions1.Size = New System.Drawing.Size(96, 20)
        Me.Subtractions1.TabIndex = 3
        '
        'Width1
        '
        Me.Width1.Location = New System.Drawing.Point(38, 75)
        Me.Width1.MaxLength = 12
        Me.Width1.Name = "Width1"
        Me.Width1.Size = New System.Drawing.Size(96, 20)
        Me.Width1.TabIndex = 0
        '
        'Height1
        '
        Me.Height1.Location = New System.Drawing.Point(153, 75)
        Me.Height1.MaxLength = 12
        Me.Height1.Name = "Height1"
        Me.Height1.Size = New System.Drawing.Size(96, 20)
        Me.Height1.TabIndex = 2
        '
        'AverageHeight
        '
        Me.AverageHeight.Location = New System.Drawing.Point(153, 121)
        Me.AverageHeight.MaxLength = 12
        Me.AverageHeight.Name = "AverageHeight"
        Me.AverageHeight.Size = New System.Drawing.Size(96, 20)
        Me.AverageHeight.TabIndex = 4
        '
        'AverageWidth
        '
        Me.AverageWidth.Location = New System.Drawing.Point(38, 121)
        Me.AverageWidth.MaxLength = 12
        Me.AverageWidth.Name = "AverageWidth"
        Me.AverageWidth.Size = New System.Drawing.Size(96, 20)
        Me.AverageWidth.TabIndex = 1
        '
        'TotalSubtractions
        '
        Me.TotalSubtractions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalSubtractions.Location = New System.Drawing.Point(268, 121)
        Me.TotalSubtractions.MaxLength = 12
        Me.TotalSubtractions.Name = "TotalSubtractions"
        Me.TotalSubtractions.Size = New System.Drawing.Size(96, 20)
        Me.TotalSubtractions.TabIndex = 182
        Me.TotalSubtractions.TabStop = False
        '
        'frm_AreaCalculator
        '
        Me.AcceptButton = Me.okButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        MyBase.CancelButton = Me.cancelButton
        Me.ClientSize = New System.Drawing.Size(374, 272)
        Me.Controls.Add(Me.TotalSubtractions)
        Me.Controls.Add(Me.UnitsSetting)
        Me.Controls.Add(Me.SubtractionsHeading)
        Me.Controls.Add(Me.WidthHeading)
        Me.Controls.Add(Me.HeightHeading)
        Me.Controls.Add(Me.cancelButton)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.TotalArea)
        Me.Controls.Add(Me.Subtractions3)
        Me.Controls.Add(Me.Width3)
        Me.Controls.Add(Me.Height3)
        Me.Controls.Add(Me.Subtractions2)
        Me.Controls.Add(Me.Width2)
        Me.Controls.Add(Me.Height2)
        Me.Controls.Add(Me.Subtractions1)
        Me.Controls.Add(Me.Width1)
        Me.Controls.Add(Me.Height1)
        Me.Controls.Add(Me.AverageHeight)
        Me.Controls.Add(Me.AverageWidth)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 336)
        Me.Name = "frm_AreaCalculator"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Area Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeightHeading As System.Windows.Forms.Label
    Friend WithEvents WidthHeading As System.Windows.Forms.Label
    Friend WithEvents SubtractionsHeading As System.Windows.Forms.Label
    Friend WithEvents UnitsSetting As System.Windows.Forms.ComboBox
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents TotalArea As System.Windows.Forms.TextBox
    Friend WithEvents Subtractions3 As System.Windows.Forms.TextBox
    Friend WithEvents Width3 As System.Windows.Forms.TextBox
    Friend WithEvents Height3 As System.Windows.Forms.TextBox
    Friend WithEvents Subtractions2 As System.Windows.Forms.TextBox
    Friend WithEvents Width2 As System.Windows.Forms.TextBox
    Friend WithEvents Height2 As System.Windows.Forms.TextBox
    Friend WithEvents Subtractions1 As System.Windows.Forms.TextBox
    Friend WithEvents Width1 As System.Windows.Forms.TextBox
    Friend WithEvents Height1 As System.Windows.Forms.TextBox
    Friend WithEvents AverageHeight As System.Windows.Forms.TextBox
    Friend WithEvents AverageWidth As System.Windows.Forms.TextBox
    Friend WithEvents TotalSubtractions As System.Windows.Forms.TextBox

End Class
