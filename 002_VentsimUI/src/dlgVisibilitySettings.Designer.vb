<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgVisibilitySettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgVisibilitySettings))
        Me.IconsListBox = New System.Windows.Forms.CheckedListBox()
        Me.LimitListBox = New System.Windows.Forms.CheckedListBox()
        Me.ABCListBox = New System.Windows.Forms.CheckedListBox()
        Me.TransparencyListBox = New System.Windows.Forms.CheckedListBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.IconsIcon = New System.Windows.Forms.PictureBox()
        Me.LimitIcon = New System.Windows.Forms.PictureBox()
        Me.TextIcon = New System.Windows.Forms.PictureBox()
        Me.TransparentIcon = New System.Windows.Forms.PictureBox()
        Me.btnAutoLimit = New System.Windows.Forms.Button()
        Me.showTextToggle = New DevExpress.XtraEditors.ToggleSwitch()
        Me.limitDisplayItemsToggle = New DevExpress.XtraEditors.ToggleSwitch()
        Me.showIconsToggle = New DevExpress.XtraEditors.ToggleSwitch()
        Me.transparencyOnToggle = New DevExpress.XtraEditors.ToggleSwitch()
        Me.SquareButton = New System.Windows.Forms.Button()
        Me.VerticalButton = New System.Windows.Forms.Button()
        Me.horizontalButton = New System.Windows.Forms.Button()
        CType(Me.IconsIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransparentIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.showTextToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.limitDisplayItemsToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.showIconsToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.transparencyOnToggle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IconsListBox
        '
        Me.IconsListBox.CheckOnClick = True
        Me.IconsListBox.FormattingEnabled = True
        Me.IconsListBox.Location = New System.Drawing.Point(412, 50)
        Me.IconsListBox.Name = "IconsListBox"
        Me.IconsListBox.Size = New System.Drawing.Size(38, 89)
        Me.IconsListBox.TabIndex = 4
        '
        'LimitListBox
        '
        Me.LimitListBox.CheckOnClick = True
        Me.LimitListBox.FormattingEnabled = True
        Me.LimitListBox.Location = New System.Drawing.Point(452, 50)
        Me.LimitListBox.Name = "LimitListBox"
        Me.LimitListBox.Size = New System.Drawing.Size(38, 89)
        Me.LimitListBox.TabIndex = 9
        '
        'ABCListBox
        '
        Me.ABCListBox.CheckOnClick = True
        Me.ABCListBox.FormattingEnabled = True
        Me.ABCListBox.Location = New System.Drawing.Point(492, 50)
        Me.ABCListBox.Name = "ABCListBox"
        Me.ABCListBox.Size = New System.Drawing.Size(38, 89)
        Me.ABCListBox.TabIndex = 9
        '
        'TransparencyListBox
        '
        Me.TransparencyListBox.CheckOnClick = True
        Me.TransparencyListBox.FormattingEnabled = True
        Me.TransparencyListBox.Location = New System.Drawing.Point(576, 48)
        Me.TransparencyListBox.Name = "TransparencyListBox"
        Me.TransparencyListBox.Size = New System.Drawing.Size(38, 89)
        Me.TransparencyListBox.TabIndex = 9
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "smallRoute20.png")
        Me.ImageList1.Images.SetKeyName(1, "smallIcon20 2.png")
        Me.ImageList1.Images.SetKeyName(2, "mineMorrisonSmall.png")
        Me.ImageList1.Images.SetKeyName(3, "transparent.bmp")
        '
        'IconsIcon
        '
        Me.IconsIcon.Location = New System.Drawing.Point(412, 14)
        Me.IconsIcon.Name = "IconsIcon"
        Me.IconsIcon.Size = New System.Drawing.Size(34, 31)
        Me.IconsIcon.TabIndex = 10
        Me.IconsIcon.TabStop = False
        '
        'LimitIcon
        '
        Me.LimitIcon.Location = New System.Drawing.Point(452, 14)
        Me.LimitIcon.Name = "LimitIcon"
        Me.LimitIcon.Size = New System.Drawing.Size(34, 31)
        Me.LimitIcon.TabIndex = 10
        Me.LimitIcon.TabStop = False
        '
        'TextIcon
        '
        Me.TextIcon.Location = New System.Drawing.Point(492, 14)
        Me.TextIcon.Name = "TextIcon"
        Me.TextIcon.Size = New System.Drawing.Size(34, 31)
        Me.TextIcon.TabIndex = 10
        Me.TextIcon.TabStop = False
        '
        'TransparentIcon
        '
        Me.TransparentIcon.Location = New System.Drawing.Point(576, 12)
        Me.TransparentIcon.Name = "TransparentIcon"
        Me.TransparentIcon.Size = New System.Drawing.Size(34, 31)
        Me.TransparentIcon.TabIndex = 10
        Me.TransparentIcon.TabStop = False
        '
        'btnAutoLimit
        '
        Me.btnAutoLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.btnAutoLimit.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnAutoLimit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnAutoLimit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.btnAutoLimit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoLimit.ForeColor = System.Drawing.SystemColors.Control
        Me.btnAutoLimit.Location = New System.Drawing.Point(460, 174)
        Me.btnAutoLimit.Name = "btnAutoLimit"
        Me.btnAutoLimit.Size = New System.Drawing.Size(110, 31)
        Me.btnAutoLimit.TabIndex = 65
        Me.btnAutoLimit.Text = "Auto Limit"
        Me.btnAutoLimit.UseVisualStyleBackColor = False
        '
        'showTextToggle
        '
        Me.showTextToggle.BackColor = System.Drawing.Color.Transparent
        Me.showTextToggle.EditValue = True
        Me.showTextToggle.Location = New System.Drawing.Point(408, 217)
        Me.showTextToggle.Name = "showTextToggle"
        Me.showTextToggle.Properties.OffText = "Off"
        Me.showTextToggle.Properties.OnText = "On"
        Me.showTextToggle.Size = New System.Drawing.Size(112, 24)
        Me.showTextToggle.TabIndex = 66
        '
        'limitDisplayItemsToggle
        '
        Me.limitDisplayItemsToggle.BackColor = System.Drawing.Color.Transparent
        Me.limitDisplayItemsToggle.IsOn = True
        Me.limitDisplayItemsToggle.Location = New System.Drawing.Point(408, 247)
        Me.limitDisplayItemsToggle.Name = "limitDisplayItemsToggle"
        Me.limitDisplayItemsToggle.Properties.OffText = "Off"
        Me.limitDisplayItemsToggle.Properties.OnText = "On"
        Me.limitDisplayItemsToggle.Size = New System.Drawing.Size(112, 24)
        Me.limitDisplayItemsToggle.TabIndex = 67
        '
        'showIconsToggle
        '
        Me.showIconsToggle.BackColor = System.Drawing.Color.Transparent
        Me.showIconsToggle.EditValue = Global.DevExpress.Utils.DefaultBoolean.True
        Me.showIconsToggle.Location = New System.Drawing.Point(408, 277)
        Me.showIconsToggle.Name = "showIconsToggle"
        Me.showIconsToggle.Properties.OffText = "Off"
        Me.showIconsToggle.Properties.OnText = "On"
        Me.showIconsToggle.Size = New System.Drawing.Size(112, 24)
        Me.showIconsToggle.TabIndex = 68
        '
        'transparencyOnToggle
        '
        Me.transparencyOnToggle.BackColor = System.Drawing.Color.Transparent
        Me.transparencyOnToggle.EditValue = Global.DevExpress.Utils.DefaultBoolean.True
        Me.transparencyOnToggle.Location = New System.Drawing.Point(572, 144)
        Me.transparencyOnToggle.Name = "transparencyOnToggle"
        Me.transparencyOnToggle.Properties.OffText = "Off"
        Me.transparencyOnToggle.Properties.OnText = "On"
        Me.transparencyOnToggle.Size = New System.Drawing.Size(112, 24)
        Me.transparencyOnToggle.TabIndex = 69
        '
        'SquareButton
        '
        Me.SquareButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.SquareButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.SquareButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.SquareButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.SquareButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SquareButton.ForeColor = System.Drawing.SystemColors.Control
        Me.SquareButton.Location = New System.Drawing.Point(576, 193)
        Me.SquareButton.Name = "SquareButton"
        Me.SquareButton.Size = New System.Drawing.Size(110, 31)
        Me.SquareButton.TabIndex = 65
        Me.SquareButton.Text = "Square"
        Me.SquareButton.UseVisualStyleBackColor = False
        '
        'VerticalButton
        '
        Me.VerticalButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.VerticalButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.VerticalButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.VerticalButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.VerticalButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VerticalButton.ForeColor = System.Drawing.SystemColors.Control
        Me.VerticalButton.Location = New System.Drawing.Point(708, 159)
        Me.VerticalButton.Name = "VerticalButton"
        Me.VerticalButton.Size = New System.Drawing.Size(120, 31)
        Me.VerticalButton.TabIndex = 65
        Me.VerticalButton.Text = "Vertical"
        Me.VerticalButton.UseVisualStyleBackColor = False
        '
        'horizontalButton
        '
        Me.horizontalButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.horizontalButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.horizontalButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.horizontalButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.horizontalButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.horizontalButton.ForeColor = System.Drawing.SystemColors.Control
        Me.horizontalButton.Location = New System.Drawing.Point(708, 122)
        Me.horizontalButton.Name = "horizontalButton"
        Me.horizontalButton.Size = New System.Drawing.Size(120, 31)
        Me.horizontalButton.TabIndex = 65
        Me.horizontalButton.Text = "Horizontal"
        Me.horizontalButton.UseVisualStyleBackColor = False
        '
        'dlgVisibilitySettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(840, 373)
        Me.Controls.Add(Me.SquareButton)
        Me.Controls.Add(Me.horizontalButton)
        Me.Controls.Add(Me.btnAutoLimit)
        Me.Controls.Add(Me.TransparencyListBox)
        Me.Controls.Add(Me.LimitListBox)
        Me.Controls.Add(Me.ABCListBox)
        Me.Controls.Add(Me.IconsListBox)
        Me.Controls.Add(Me.transparencyOnToggle)
        Me.Controls.Add(Me.VerticalButton)
        Me.Controls.Add(Me.showIconsToggle)
        Me.Controls.Add(Me.limitDisplayItemsToggle)
        Me.Controls.Add(Me.showTextToggle)
        Me.Controls.Add(Me.TransparentIcon)
        Me.Controls.Add(Me.TextIcon)
        Me.Controls.Add(Me.LimitIcon)
        Me.Controls.Add(Me.IconsIcon)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "dlgVisibilitySettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Visibility Settings"
        CType(Me.IconsIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransparentIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.showTextToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.limitDisplayItemsToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.showIconsToggle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.transparencyOnToggle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents IconsListBox As CheckedListBox
    Friend WithEvents LimitListBox As CheckedListBox
    Friend WithEvents ABCListBox As CheckedListBox
    Friend WithEvents TransparencyListBox As CheckedListBox
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents IconsIcon As PictureBox
    Friend WithEvents LimitIcon As PictureBox
    Friend WithEvents TextIcon As PictureBox
    Friend WithEvents TransparentIcon As PictureBox
    Friend WithEvents btnAutoLimit As Button
    Private WithEvents showTextToggle As DevExpress.XtraEditors.ToggleSwitch
    Private WithEvents limitDisplayItemsToggle As DevExpress.XtraEditors.ToggleSwitch
    Private WithEvents showIconsToggle As DevExpress.XtraEditors.ToggleSwitch
    Private WithEvents transparencyOnToggle As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SquareButton As Button
    Friend WithEvents VerticalButton As Button
    Friend WithEvents horizontalButton As Button
End Class
