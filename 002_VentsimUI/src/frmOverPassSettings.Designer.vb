<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOverPassSettings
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nmHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbLeakageResistance = New System.Windows.Forms.ComboBox()
        Me.lengthUnit = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnPreset = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nmHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nmHeight)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbLeakageResistance)
        Me.GroupBox1.Controls.Add(Me.lengthUnit)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 138)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Edit ventilation option"
        '
        'nmHeight
        '
        Me.nmHeight.DecimalPlaces = 2
        Me.nmHeight.Location = New System.Drawing.Point(209, 23)
        Me.nmHeight.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.nmHeight.Name = "nmHeight"
        Me.nmHeight.Size = New System.Drawing.Size(113, 26)
        Me.nmHeight.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(8, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 19)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Height"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.Location = New System.Drawing.Point(8, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 19)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Leakage resistance"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLeakageResistance
        '
        Me.cmbLeakageResistance.Items.AddRange(New Object() {"Calcualte", "Wide seam roof", "Fractured roof", "Full fracturation close to surface", "Fracturation to surface and uncontrollable subsidence"})
        Me.cmbLeakageResistance.Location = New System.Drawing.Point(158, 99)
        Me.cmbLeakageResistance.Name = "cmbLeakageResistance"
        Me.cmbLeakageResistance.Size = New System.Drawing.Size(200, 21)
        Me.cmbLeakageResistance.TabIndex = 11
        '
        'lengthUnit
        '
        Me.lengthUnit.AutoEllipsis = True
        Me.lengthUnit.Location = New System.Drawing.Point(328, 26)
        Me.lengthUnit.Name = "lengthUnit"
        Me.lengthUnit.Size = New System.Drawing.Size(30, 19)
        Me.lengthUnit.TabIndex = 21
        Me.lengthUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(295, 151)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 151)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 25)
        Me.btnOk.TabIndex = 19
        Me.btnOk.Text = "OK"
        '
        'btnPreset
        '
        Me.btnPreset.Location = New System.Drawing.Point(5, 151)
        Me.btnPreset.Name = "btnPreset"
        Me.btnPreset.Size = New System.Drawing.Size(75, 25)
        Me.btnPreset.TabIndex = 30
        Me.btnPreset.Text = "Preset"
        '
        'frmOverPassSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 187)
        Me.Controls.Add(Me.btnPreset)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Name = "frmOverPassSettings"
        Me.Text = "OverPass Settings"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.nmHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nmHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbLeakageResistance As System.Windows.Forms.ComboBox
    Friend WithEvents lengthUnit As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnPreset As System.Windows.Forms.Button
End Class
