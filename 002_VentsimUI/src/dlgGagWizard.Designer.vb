<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgGagWizard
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
        Me.components = New System.ComponentModel.Container()
        Me.cmbGasList1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdGasType2 = New HyperLinkStyleLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nmQuantity = New System.Windows.Forms.NumericUpDown()
        Me.nmTemperature = New System.Windows.Forms.NumericUpDown()
        Me.lblUnitsQuantity = New System.Windows.Forms.Label()
        Me.lblUnitsTemperature = New System.Windows.Forms.Label()
        Me.gasListComp = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.delayH = New System.Windows.Forms.TextBox()
        Me.delayM = New System.Windows.Forms.TextBox()
        Me.delayS = New System.Windows.Forms.TextBox()
        Me.durationS = New System.Windows.Forms.TextBox()
        Me.durationM = New System.Windows.Forms.TextBox()
        Me.durationH = New System.Windows.Forms.TextBox()
        CType(Me.nmQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmTemperature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbGasList1
        '
        Me.cmbGasList1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGasList1.Location = New System.Drawing.Point(136, 9)
        Me.cmbGasList1.Name = "cmbGasList1"
        Me.cmbGasList1.Size = New System.Drawing.Size(192, 21)
        Me.cmbGasList1.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(9, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Starting time delay after start injection:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Duration of Injection:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Rate of Liberation:"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(251, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 21)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Close"
        '
        'ToolTip1
        '
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 0
        '
        'cmdGasType2
        '
        Me.cmdGasType2.AutoSize = True
        Me.cmdGasType2.Location = New System.Drawing.Point(328, 15)
        Me.cmdGasType2.Name = "cmdGasType2"
        Me.cmdGasType2.Size = New System.Drawing.Size(31, 13)
        Me.cmdGasType2.TabIndex = 41
        Me.cmdGasType2.Text = "Add"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 0
        '
        'nmQuantity
        '
        Me.nmQuantity.Location = New System.Drawing.Point(152, 84)
        Me.nmQuantity.Name = "nmQuantity"
        Me.nmQuantity.Size = New System.Drawing.Size(136, 20)
        Me.nmQuantity.TabIndex = 46
        '
        'nmTemperature
        '
        Me.nmTemperature.Location = New System.Drawing.Point(152, 129)
        Me.nmTemperature.Name = "nmTemperature"
        Me.nmTemperature.Size = New System.Drawing.Size(136, 20)
        Me.nmTemperature.TabIndex = 47
        '
        'lblUnitsQuantity
        '
        Me.lblUnitsQuantity.Location = New System.Drawing.Point(296, 84)
        Me.lblUnitsQuantity.Name = "lblUnitsQuantity"
        Me.lblUnitsQuantity.Size = New System.Drawing.Size(100, 16)
        Me.lblUnitsQuantity.TabIndex = 55
        '
        'lblUnitsTemperature
        '
        Me.lblUnitsTemperature.Location = New System.Drawing.Point(296, 129)
        Me.lblUnitsTemperature.Name = "lblUnitsTemperature"
        Me.lblUnitsTemperature.Size = New System.Drawing.Size(40, 18)
        Me.lblUnitsTemperature.TabIndex = 54
        '
        'gasListComp
        '
        Me.gasListComp.Location = New System.Drawing.Point(0, 0)
        Me.gasListComp.Name = "gasListComp"
        Me.gasListComp.Size = New System.Drawing.Size(100, 23)
        Me.gasListComp.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        '
        'delayH
        '
        Me.delayH.Location = New System.Drawing.Point(296, 35)
        Me.delayH.Name = "delayH"
        Me.delayH.Size = New System.Drawing.Size(40, 20)
        Me.delayH.TabIndex = 62
        '
        'delayM
        '
        Me.delayM.Location = New System.Drawing.Point(216, 35)
        Me.delayM.Name = "delayM"
        Me.delayM.Size = New System.Drawing.Size(40, 20)
        Me.delayM.TabIndex = 61
        '
        'delayS
        '
        Me.delayS.Location = New System.Drawing.Point(136, 35)
        Me.delayS.Name = "delayS"
        Me.delayS.Size = New System.Drawing.Size(40, 20)
        Me.delayS.TabIndex = 60
        '
        'durationS
        '
        Me.durationS.Location = New System.Drawing.Point(136, 57)
        Me.durationS.Name = "durationS"
        Me.durationS.Size = New System.Drawing.Size(40, 20)
        Me.durationS.TabIndex = 63
        '
        'durationM
        '
        Me.durationM.Location = New System.Drawing.Point(216, 57)
        Me.durationM.Name = "durationM"
        Me.durationM.Size = New System.Drawing.Size(40, 20)
        Me.durationM.TabIndex = 64
        '
        'durationH
        '
        Me.durationH.Location = New System.Drawing.Point(296, 57)
        Me.durationH.Name = "durationH"
        Me.durationH.Size = New System.Drawing.Size(40, 20)
        Me.durationH.TabIndex = 65
        '
        'dlgGagWizard
        '
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(373, 225)
        Me.Controls.Add(Me.durationH)
        Me.Controls.Add(Me.durationM)
        Me.Controls.Add(Me.durationS)
        Me.Controls.Add(Me.delayH)
        Me.Controls.Add(Me.delayM)
        Me.Controls.Add(Me.delayS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gasListComp)
        Me.Controls.Add(Me.lblUnitsTemperature)
        Me.Controls.Add(Me.lblUnitsQuantity)
        Me.Controls.Add(Me.nmTemperature)
        Me.Controls.Add(Me.nmQuantity)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdGasType2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbGasList1)
        Me.Name = "dlgGagWizard"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fresh Air Liberation"
        Me.TopMost = True
        CType(Me.nmQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmTemperature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbGasList1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdGasType2 As HyperLinkStyleLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nmQuantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmTemperature As System.Windows.Forms.NumericUpDown
    Public WithEvents lblUnitsQuantity As System.Windows.Forms.Label
    Public WithEvents lblUnitsTemperature As System.Windows.Forms.Label
    Friend WithEvents gasListComp As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents delayH As System.Windows.Forms.TextBox
    Friend WithEvents delayM As System.Windows.Forms.TextBox
    Friend WithEvents delayS As System.Windows.Forms.TextBox
    Friend WithEvents durationS As System.Windows.Forms.TextBox
    Friend WithEvents durationM As System.Windows.Forms.TextBox
    Friend WithEvents durationH As System.Windows.Forms.TextBox
End Class
