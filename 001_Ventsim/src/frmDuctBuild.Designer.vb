<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDuctBuild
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDuctBuild))
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.LbuOffset = New System.Windows.Forms.Label()
        Me.TxtDOffsetZ = New System.Windows.Forms.TextBox()
        Me.TxtDOffsetY = New System.Windows.Forms.TextBox()
        Me.TxtDOffsetX = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtPathInterval = New System.Windows.Forms.TextBox()
        Me.LbuLeakInt = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.LbuDiam = New System.Windows.Forms.Label()
        Me.lblDiameter = New System.Windows.Forms.Label()
        Me.txtLeakageFactor = New System.Windows.Forms.TextBox()
        Me.LbuLeakR = New System.Windows.Forms.Label()
        Me.LbuK = New System.Windows.Forms.Label()
        Me.CmbKTypeDuct = New System.Windows.Forms.ComboBox()
        Me.txtDuctFriction = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSim = New System.Windows.Forms.Button()
        Me.CmbRTypeDuct = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(65, 379)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(57, 18)
        Me.btnRemove.TabIndex = 123
        Me.btnRemove.Text = "Remove"
        '
        'btnModify
        '
        Me.btnModify.Location = New System.Drawing.Point(12, 379)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(49, 18)
        Me.btnModify.TabIndex = 122
        Me.btnModify.Text = "Modify"
        '
        'LbuOffset
        '
        Me.LbuOffset.AutoSize = True
        Me.LbuOffset.BackColor = System.Drawing.Color.Transparent
        Me.LbuOffset.Location = New System.Drawing.Point(160, 271)
        Me.LbuOffset.Name = "LbuOffset"
        Me.LbuOffset.Size = New System.Drawing.Size(48, 13)
        Me.LbuOffset.TabIndex = 53
        Me.LbuOffset.Text = "Z Offset"
        Me.ToolTip1.SetToolTip(Me.LbuOffset, "Z value to offset linings from actual path on this duct only")
        '
        'TxtDOffsetZ
        '
        Me.TxtDOffsetZ.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDOffsetZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDOffsetZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDOffsetZ.Location = New System.Drawing.Point(162, 287)
        Me.TxtDOffsetZ.Name = "TxtDOffsetZ"
        Me.TxtDOffsetZ.Size = New System.Drawing.Size(46, 20)
        Me.TxtDOffsetZ.TabIndex = 14
        Me.TxtDOffsetZ.Text = "10"
        Me.TxtDOffsetZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtDOffsetZ, "Z value to offset linings from actual path on this duct only")
        '
        'TxtDOffsetY
        '
        Me.TxtDOffsetY.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDOffsetY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDOffsetY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDOffsetY.Location = New System.Drawing.Point(109, 287)
        Me.TxtDOffsetY.Name = "TxtDOffsetY"
        Me.TxtDOffsetY.Size = New System.Drawing.Size(46, 20)
        Me.TxtDOffsetY.TabIndex = 13
        Me.TxtDOffsetY.Text = "10"
        Me.TxtDOffsetY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtDOffsetY, "Y value to offset linings from actual path on this duct only")
        '
        'TxtDOffsetX
        '
        Me.TxtDOffsetX.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDOffsetX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDOffsetX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDOffsetX.Location = New System.Drawing.Point(56, 287)
        Me.TxtDOffsetX.Name = "TxtDOffsetX"
        Me.TxtDOffsetX.Size = New System.Drawing.Size(46, 20)
        Me.TxtDOffsetX.TabIndex = 12
        Me.TxtDOffsetX.Text = "20"
        Me.TxtDOffsetX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtDOffsetX, "X value to offset linings from actual path on this duct only")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(112, 271)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 13)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "Y Offset"
        Me.ToolTip1.SetToolTip(Me.Label49, "Y value to offset linings from actual path on this duct only")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(59, 271)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 49
        Me.Label38.Text = "X Offset"
        Me.ToolTip1.SetToolTip(Me.Label38, "X value to offset linings from actual path on this duct only")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(5, 289)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 13)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Offsets in:"
        Me.ToolTip1.SetToolTip(Me.Label25, "Offset lining pipes away from airway centreline by this value")
        '
        'txtPathInterval
        '
        Me.txtPathInterval.BackColor = System.Drawing.SystemColors.Window
        Me.txtPathInterval.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPathInterval.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPathInterval.Location = New System.Drawing.Point(56, 165)
        Me.txtPathInterval.Name = "txtPathInterval"
        Me.txtPathInterval.Size = New System.Drawing.Size(46, 20)
        Me.txtPathInterval.TabIndex = 0
        Me.txtPathInterval.Text = "10"
        Me.txtPathInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbuLeakInt
        '
        Me.LbuLeakInt.AutoSize = True
        Me.LbuLeakInt.BackColor = System.Drawing.Color.Transparent
        Me.LbuLeakInt.Location = New System.Drawing.Point(5, 168)
        Me.LbuLeakInt.Name = "LbuLeakInt"
        Me.LbuLeakInt.Size = New System.Drawing.Size(42, 13)
        Me.LbuLeakInt.TabIndex = 35
        Me.LbuLeakInt.Text = "Interval"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(5, 314)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Ducting Size:"
        Me.ToolTip1.SetToolTip(Me.Label44, "Size of ducting used")
        '
        'txtSize
        '
        Me.txtSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSize.Location = New System.Drawing.Point(56, 311)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(46, 20)
        Me.txtSize.TabIndex = 15
        Me.txtSize.Text = "15"
        Me.txtSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSize, "Size of ducting used")
        '
        'LbuDiam
        '
        Me.LbuDiam.AutoSize = True
        Me.LbuDiam.BackColor = System.Drawing.Color.Transparent
        Me.LbuDiam.Location = New System.Drawing.Point(5, 192)
        Me.LbuDiam.Name = "LbuDiam"
        Me.LbuDiam.Size = New System.Drawing.Size(45, 13)
        Me.LbuDiam.TabIndex = 27
        Me.LbuDiam.Text = "Diameter"
        '
        'lblDiameter
        '
        Me.lblDiameter.BackColor = System.Drawing.Color.Transparent
        Me.lblDiameter.Location = New System.Drawing.Point(53, 191)
        Me.lblDiameter.Name = "lblDiameter"
        Me.lblDiameter.Size = New System.Drawing.Size(46, 13)
        Me.lblDiameter.TabIndex = 26
        Me.lblDiameter.Text = "0.15"
        Me.lblDiameter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLeakageFactor
        '
        Me.txtLeakageFactor.BackColor = System.Drawing.SystemColors.Window
        Me.txtLeakageFactor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLeakageFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLeakageFactor.Location = New System.Drawing.Point(56, 216)
        Me.txtLeakageFactor.Name = "txtLeakageFactor"
        Me.txtLeakageFactor.Size = New System.Drawing.Size(46, 20)
        Me.txtLeakageFactor.TabIndex = 5
        Me.txtLeakageFactor.Text = "0.2"
        Me.txtLeakageFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbuLeakR
        '
        Me.LbuLeakR.AutoSize = True
        Me.LbuLeakR.BackColor = System.Drawing.Color.Transparent
        Me.LbuLeakR.Location = New System.Drawing.Point(5, 219)
        Me.LbuLeakR.Name = "LbuLeakR"
        Me.LbuLeakR.Size = New System.Drawing.Size(41, 13)
        Me.LbuLeakR.TabIndex = 23
        Me.LbuLeakR.Text = "Leakage"
        '
        'LbuK
        '
        Me.LbuK.AutoSize = True
        Me.LbuK.BackColor = System.Drawing.Color.Transparent
        Me.LbuK.Location = New System.Drawing.Point(5, 139)
        Me.LbuK.Name = "LbuK"
        Me.LbuK.Size = New System.Drawing.Size(15, 13)
        Me.LbuK.TabIndex = 21
        Me.LbuK.Text = "K:"
        Me.LbuK.Visible = False
        '
        'CmbKTypeDuct
        '
        Me.CmbKTypeDuct.FormattingEnabled = True
        Me.CmbKTypeDuct.Items.AddRange(New Object() {"Round HT 100%", "Round LT 100%", "Square HT 100%", "Square HT 100%", "Square LT 100%"})
        Me.CmbKTypeDuct.Location = New System.Drawing.Point(32, 135)
        Me.CmbKTypeDuct.Name = "CmbKTypeDuct"
        Me.CmbKTypeDuct.Size = New System.Drawing.Size(169, 21)
        Me.CmbKTypeDuct.TabIndex = 3
        Me.CmbKTypeDuct.Text = "Square LT 100%"
        Me.CmbKTypeDuct.Visible = False
        '
        'txtDuctFriction
        '
        Me.txtDuctFriction.BackColor = System.Drawing.SystemColors.Window
        Me.txtDuctFriction.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDuctFriction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDuctFriction.Location = New System.Drawing.Point(56, 135)
        Me.txtDuctFriction.Name = "txtDuctFriction"
        Me.txtDuctFriction.Size = New System.Drawing.Size(46, 20)
        Me.txtDuctFriction.TabIndex = 2
        Me.txtDuctFriction.Text = "200"
        Me.txtDuctFriction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(9, 344)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 22)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(104, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(103, 22)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        '
        'btnSim
        '
        Me.btnSim.Location = New System.Drawing.Point(154, 379)
        Me.btnSim.Name = "btnSim"
        Me.btnSim.Size = New System.Drawing.Size(49, 18)
        Me.btnSim.TabIndex = 124
        Me.btnSim.Text = "Sim"
        '
        'CmbRTypeDuct
        '
        Me.CmbRTypeDuct.FormattingEnabled = True
        Me.CmbRTypeDuct.Items.AddRange(New Object() {"Rigid", "Lay Flat", "Semi Rigid", "Canvas", "Canvas with Zip", "Lightweight Duct", "Collapsible Duct"})
        Me.CmbRTypeDuct.Location = New System.Drawing.Point(107, 216)
        Me.CmbRTypeDuct.Name = "CmbRTypeDuct"
        Me.CmbRTypeDuct.Size = New System.Drawing.Size(101, 21)
        Me.CmbRTypeDuct.TabIndex = 7
        Me.CmbRTypeDuct.Text = "Rigid"
        '
        'frmDuctBuild
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(214, 405)
        Me.Controls.Add(Me.CmbRTypeDuct)
        Me.Controls.Add(Me.btnSim)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnModify)
        Me.Controls.Add(Me.LbuOffset)
        Me.Controls.Add(Me.TxtDOffsetZ)
        Me.Controls.Add(Me.TxtDOffsetY)
        Me.Controls.Add(Me.TxtDOffsetX)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtPathInterval)
        Me.Controls.Add(Me.LbuLeakInt)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.LbuDiam)
        Me.Controls.Add(Me.lblDiameter)
        Me.Controls.Add(Me.txtLeakageFactor)
        Me.Controls.Add(Me.LbuLeakR)
        Me.Controls.Add(Me.LbuK)
        Me.Controls.Add(Me.CmbKTypeDuct)
        Me.Controls.Add(Me.txtDuctFriction)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDuctBuild"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Duct Properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Public WithEvents LbuOffset As System.Windows.Forms.Label
    Public WithEvents TxtDOffsetZ As System.Windows.Forms.TextBox
    Public WithEvents TxtDOffsetY As System.Windows.Forms.TextBox
    Public WithEvents TxtDOffsetX As System.Windows.Forms.TextBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents txtPathInterval As System.Windows.Forms.TextBox
    Public WithEvents LbuLeakInt As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents txtSize As System.Windows.Forms.TextBox
    Public WithEvents LbuDiam As System.Windows.Forms.Label
    Public WithEvents lblDiameter As System.Windows.Forms.Label
    Public WithEvents txtLeakageFactor As System.Windows.Forms.TextBox
    Public WithEvents LbuLeakR As System.Windows.Forms.Label
    Public WithEvents LbuK As System.Windows.Forms.Label
    Public WithEvents CmbKTypeDuct As System.Windows.Forms.ComboBox
    Public WithEvents txtDuctFriction As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnSim As System.Windows.Forms.Button
    Public WithEvents CmbRTypeDuct As System.Windows.Forms.ComboBox
End Class
