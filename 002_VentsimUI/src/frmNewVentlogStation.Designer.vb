Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewVentlogStation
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
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewVentlogStation))
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NewGroup = New System.Windows.Forms.ComboBox()
        Me.NewLevel = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NewLocation = New System.Windows.Forms.TextBox()
        Me.NewDescription = New System.Windows.Forms.TextBox()
        Me.NewStationName = New System.Windows.Forms.TextBox()
        Me.cmdCANCEL = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.StopeVal = New System.Windows.Forms.TextBox()
        Me.GridVal = New System.Windows.Forms.TextBox()
        Me.DriveVal = New System.Windows.Forms.TextBox()
        Me.TempVal = New System.Windows.Forms.CheckBox()
        Me.ComboAreaUnits = New System.Windows.Forms.ComboBox()
        Me.AreaTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RecordedByCombo = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Location:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Station Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Level:"
        '
        'NewGroup
        '
        Me.NewGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NewGroup.FormattingEnabled = True
        Me.NewGroup.Location = New System.Drawing.Point(116, 103)
        Me.NewGroup.Name = "NewGroup"
        Me.NewGroup.Size = New System.Drawing.Size(161, 24)
        Me.NewGroup.Sorted = True
        Me.NewGroup.TabIndex = 7
        '
        'NewLevel
        '
        Me.NewLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NewLevel.FormattingEnabled = True
        Me.NewLevel.Location = New System.Drawing.Point(116, 131)
        Me.NewLevel.Name = "NewLevel"
        Me.NewLevel.Size = New System.Drawing.Size(161, 24)
        Me.NewLevel.Sorted = True
        Me.NewLevel.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Group:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 17)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Description:"
        '
        'NewLocation
        '
        Me.NewLocation.Location = New System.Drawing.Point(116, 75)
        Me.NewLocation.Name = "NewLocation"
        Me.NewLocation.Size = New System.Drawing.Size(161, 21)
        Me.NewLocation.TabIndex = 2
        '
        'NewDescription
        '
        Me.NewDescription.Location = New System.Drawing.Point(116, 19)
        Me.NewDescription.Name = "NewDescription"
        Me.NewDescription.Size = New System.Drawing.Size(161, 21)
        Me.NewDescription.TabIndex = 0
        '
        'NewStationName
        '
        Me.NewStationName.Location = New System.Drawing.Point(116, 47)
        Me.NewStationName.Name = "NewStationName"
        Me.NewStationName.Size = New System.Drawing.Size(161, 21)
        Me.NewStationName.TabIndex = 1
        '
        'cmdCANCEL
        '
        Me.cmdCANCEL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCANCEL.Location = New System.Drawing.Point(269, 338)
        Me.cmdCANCEL.Name = "cmdCANCEL"
        Me.cmdCANCEL.Size = New System.Drawing.Size(82, 29)
        Me.cmdCANCEL.TabIndex = 16
        Me.cmdCANCEL.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(159, 338)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(83, 29)
        Me.cmdOK.TabIndex = 15
        Me.cmdOK.Text = "OK"
        '
        'StopeVal
        '
        Me.StopeVal.Location = New System.Drawing.Point(116, 159)
        Me.StopeVal.Name = "StopeVal"
        Me.StopeVal.Size = New System.Drawing.Size(161, 21)
        Me.StopeVal.TabIndex = 3
        '
        'GridVal
        '
        Me.GridVal.Location = New System.Drawing.Point(116, 187)
        Me.GridVal.Name = "GridVal"
        Me.GridVal.Size = New System.Drawing.Size(161, 21)
        Me.GridVal.TabIndex = 4
        '
        'DriveVal
        '
        Me.DriveVal.Location = New System.Drawing.Point(116, 215)
        Me.DriveVal.Name = "DriveVal"
        Me.DriveVal.Size = New System.Drawing.Size(161, 21)
        Me.DriveVal.TabIndex = 5
        '
        'TempVal
        '
        Me.TempVal.Location = New System.Drawing.Point(21, 277)
        Me.TempVal.Name = "TempVal"
        Me.TempVal.Size = New System.Drawing.Size(130, 20)
        Me.TempVal.TabIndex = 13
        Me.TempVal.Text = "Temporary"
        '
        'ComboAreaUnits
        '
        Me.ComboAreaUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAreaUnits.FormattingEnabled = True
        Me.ComboAreaUnits.Location = New System.Drawing.Point(157, 250)
        Me.ComboAreaUnits.Name = "ComboAreaUnits"
        Me.ComboAreaUnits.Size = New System.Drawing.Size(89, 24)
        Me.ComboAreaUnits.TabIndex = 11
        '
        'AreaTextBox
        '
        Me.AreaTextBox.Location = New System.Drawing.Point(114, 253)
        Me.AreaTextBox.Name = "AreaTextBox"
        Me.AreaTextBox.ReadOnly = True
        Me.AreaTextBox.Size = New System.Drawing.Size(42, 21)
        Me.AreaTextBox.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Image = Global.VentsimUI.My.Resources.Resources.Create
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(21, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button1.Size = New System.Drawing.Size(86, 28)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Area:"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 17)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Stope:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 17)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Grid:"
        '
        'RecordedByCombo
        '
        Me.RecordedByCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RecordedByCombo.FormattingEnabled = True
        Me.RecordedByCombo.Location = New System.Drawing.Point(116, 305)
        Me.RecordedByCombo.Name = "RecordedByCombo"
        Me.RecordedByCombo.Size = New System.Drawing.Size(161, 24)
        Me.RecordedByCombo.Sorted = True
        Me.RecordedByCombo.TabIndex = 14
        '
        'frmNewVentlogStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 380)
        Me.Controls.Add(Me.RecordedByCombo)
        Me.Controls.Add(Me.TempVal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmdCANCEL)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NewStationName)
        Me.Controls.Add(Me.NewDescription)
        Me.Controls.Add(Me.ComboAreaUnits)
        Me.Controls.Add(Me.AreaTextBox)
        Me.Controls.Add(Me.NewLevel)
        Me.Controls.Add(Me.NewGroup)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NewLocation)
        Me.Controls.Add(Me.StopeVal)
        Me.Controls.Add(Me.GridVal)
        Me.Controls.Add(Me.DriveVal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewVentlogStation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddNewVentlogStation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NewGroup As ComboBox
    Friend WithEvents NewLevel As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NewLocation As TextBox
    Friend WithEvents NewDescription As TextBox
    Friend WithEvents NewStationName As TextBox
    Friend WithEvents cmdCANCEL As Button
    Friend WithEvents cmdOK As Button
    Friend WithEvents StopeVal As TextBox
    Friend WithEvents GridVal As TextBox
    Friend WithEvents DriveVal As TextBox
    Friend WithEvents TempVal As CheckBox
    Friend WithEvents ComboAreaUnits As ComboBox
    Friend WithEvents AreaTextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents RecordedByCombo As ComboBox
End Class
