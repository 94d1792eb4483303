<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_AreaCalculator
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HeightHeading = New System.Windows.Forms.Label()
        Me.WidthHeading = New System.Windows.Forms.Label()
        Me.SubtractionsHeading = New System.Windows.Forms.Label()
        Me.UnitsSetting = New System.Windows.Forms.ComboBox()
        Me.btnCancel = New System.Windows.Forms.Button()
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
        Me.HeightHeading.AutoSize = True
        Me.HeightHeading.Location = New System.Drawing.Point(121, 29)
        Me.HeightHeading.Name = "HeightHeading"
        Me.HeightHeading.Size = New System.Drawing.Size(38, 13)
        Me.HeightHeading.TabIndex = 0
        Me.HeightHeading.Text = "Height"
        '
        'WidthHeading
        '
        Me.WidthHeading.AutoSize = True
        Me.WidthHeading.Location = New System.Drawing.Point(202, 29)
        Me.WidthHeading.Name = "WidthHeading"
        Me.WidthHeading.Size = New System.Drawing.Size(35, 13)
        Me.WidthHeading.TabIndex = 1
        Me.WidthHeading.Text = "Width"
        '
        'SubtractionsHeading
        '
        Me.SubtractionsHeading.AutoSize = True
        Me.SubtractionsHeading.Location = New System.Drawing.Point(273, 29)
        Me.SubtractionsHeading.Name = "SubtractionsHeading"
        Me.SubtractionsHeading.Size = New System.Drawing.Size(74, 13)
        Me.SubtractionsHeading.TabIndex = 2
        Me.SubtractionsHeading.Text = "Subtractions"
        '
        'UnitsSetting
        '
        Me.UnitsSetting.FormattingEnabled = True
        Me.UnitsSetting.Location = New System.Drawing.Point(27, 25)
        Me.UnitsSetting.Name = "UnitsSetting"
        Me.UnitsSetting.Size = New System.Drawing.Size(75, 21)
        Me.UnitsSetting.TabIndex = 3
        Me.UnitsSetting.Text = "Meters"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(343, 293)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(262, 293)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(75, 23)
        Me.okButton.TabIndex = 8
        Me.okButton.Text = "OK"
        '
        'TotalArea
        '
        Me.TotalArea.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TotalArea.Location = New System.Drawing.Point(365, 249)
        Me.TotalArea.Name = "TotalArea"
        Me.TotalArea.ReadOnly = True
        Me.TotalArea.Size = New System.Drawing.Size(53, 20)
        Me.TotalArea.TabIndex = 39
        '
        'Subtractions3
        '
        Me.Subtractions3.Location = New System.Drawing.Point(273, 205)
        Me.Subtractions3.Name = "Subtractions3"
        Me.Subtractions3.Size = New System.Drawing.Size(53, 20)
        Me.Subtractions3.TabIndex = 5
        '
        'Width3
        '
        Me.Width3.Location = New System.Drawing.Point(202, 205)
        Me.Width3.Name = "Width3"
        Me.Width3.Size = New System.Drawing.Size(53, 20)
        Me.Width3.TabIndex = 4
        '
        'Height3
        '
        Me.Height3.Location = New System.Drawing.Point(121, 205)
        Me.Height3.Name = "Height3"
        Me.Height3.Size = New System.Drawing.Size(53, 20)
        Me.Height3.TabIndex = 3
        '
        'Subtractions2
        '
        Me.Subtractions2.Location = New System.Drawing.Point(273, 171)
        Me.Subtractions2.Name = "Subtractions2"
        Me.Subtractions2.Size = New System.Drawing.Size(53, 20)
        Me.Subtractions2.TabIndex = 2
        '
        'Width2
        '
        Me.Width2.Location = New System.Drawing.Point(202, 171)
        Me.Width2.Name = "Width2"
        Me.Width2.Size = New System.Drawing.Size(53, 20)
        Me.Width2.TabIndex = 1
        '
        'Height2
        '
        Me.Height2.Location = New System.Drawing.Point(121, 171)
        Me.Height2.Name = "Height2"
        Me.Height2.Size = New System.Drawing.Size(53, 20)
        Me.Height2.TabIndex = 0
        '
        'Subtractions1
        '
        Me.Subtractions1.Location = New System.Drawing.Point(273, 137)
        Me.Subtractions1.Name = "Subtractions1"
        Me.Subtractions1.Size = New System.Drawing.Size(53, 20)
        Me.Subtractions1.TabIndex = 32
        '
        'Width1
        '
        Me.Width1.Location = New System.Drawing.Point(202, 137)
        Me.Width1.Name = "Width1"
        Me.Width1.Size = New System.Drawing.Size(53, 20)
        Me.Width1.TabIndex = 31
        '
        'Height1
        '
        Me.Height1.Location = New System.Drawing.Point(121, 137)
        Me.Height1.Name = "Height1"
        Me.Height1.Size = New System.Drawing.Size(53, 20)
        Me.Height1.TabIndex = 30
        '
        'AverageHeight
        '
        Me.AverageHeight.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AverageHeight.Location = New System.Drawing.Point(121, 249)
        Me.AverageHeight.Name = "AverageHeight"
        Me.AverageHeight.ReadOnly = True
        Me.AverageHeight.Size = New System.Drawing.Size(53, 20)
        Me.AverageHeight.TabIndex = 38
        '
        'AverageWidth
        '
        Me.AverageWidth.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AverageWidth.Location = New System.Drawing.Point(202, 249)
        Me.AverageWidth.Name = "AverageWidth"
        Me.AverageWidth.ReadOnly = True
        Me.AverageWidth.Size = New System.Drawing.Size(53, 20)
        Me.AverageWidth.TabIndex = 37
        '
        'TotalSubtractions
        '
        Me.TotalSubtractions.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TotalSubtractions.Location = New System.Drawing.Point(273, 249)
        Me.TotalSubtractions.Name = "TotalSubtractions"
        Me.TotalSubtractions.ReadOnly = True
        Me.TotalSubtractions.Size = New System.Drawing.Size(53, 20)
        Me.TotalSubtractions.TabIndex = 36
        '
        'frm_AreaCalculator
        '
        Me.AcceptButton = Me.okButton
        Me.ClientSize = New System.Drawing.Size(430, 328)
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
        Me.Controls.Add(Me.TotalSubtractions)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.UnitsSetting)
        Me.Controls.Add(Me.SubtractionsHeading)
        Me.Controls.Add(Me.WidthHeading)
        Me.Controls.Add(Me.HeightHeading)
        Me.Name = "frm_AreaCalculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeightHeading As System.Windows.Forms.Label
    Friend WithEvents WidthHeading As System.Windows.Forms.Label
    Friend WithEvents SubtractionsHeading As System.Windows.Forms.Label
    Friend WithEvents UnitsSetting As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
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
