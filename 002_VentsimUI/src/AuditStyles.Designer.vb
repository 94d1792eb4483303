<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AuditStyles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.btnFontDialog = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.lblTopic = New DevExpress.XtraEditors.LabelControl()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.lblComment = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbeLineSpacingType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeAlignment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbeIndentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLineIndent = New DevExpress.XtraEditors.TextEdit()
        Me.txtLeftIndent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeLineSpacingType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeAlignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeIndentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineIndent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeftIndent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFontDialog
        '
        Me.btnFontDialog.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnFontDialog.Appearance.Options.UseBorderColor = True
        Me.btnFontDialog.Location = New System.Drawing.Point(12, 260)
        Me.btnFontDialog.Name = "btnFontDialog"
        Me.btnFontDialog.Size = New System.Drawing.Size(98, 30)
        Me.btnFontDialog.TabIndex = 1
        Me.btnFontDialog.Text = "Font Dialog"
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnOK.Location = New System.Drawing.Point(0, 397)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(536, 31)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnCancel.Location = New System.Drawing.Point(0, 428)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(536, 30)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "Cancel"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = "Normal"
        Me.RadioGroup1.Location = New System.Drawing.Point(116, 9)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.AllowFocused = False
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.BorderColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Columns = 3
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Normal", "Normal"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Heading 1", "Heading 1"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Heading 2", "Heading 2")})
        Me.RadioGroup1.Size = New System.Drawing.Size(402, 85)
        Me.RadioGroup1.TabIndex = 0
        '
        'lblTopic
        '
        Me.lblTopic.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTopic.Appearance.Options.UseBackColor = True
        Me.lblTopic.Appearance.Options.UseTextOptions = True
        Me.lblTopic.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTopic.Location = New System.Drawing.Point(7, 144)
        Me.lblTopic.Name = "lblTopic"
        Me.lblTopic.Size = New System.Drawing.Size(106, 13)
        Me.lblTopic.TabIndex = 4
        Me.lblTopic.Text = "Topic Title and Comment"
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.Appearance.Options.UseTextOptions = True
        Me.lblTitle.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.None
        Me.lblTitle.Location = New System.Drawing.Point(116, 103)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(270, 17)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Topic Title goes here."
        '
        'lblComment
        '
        Me.lblComment.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.lblComment.Appearance.Options.UseFont = True
        Me.lblComment.Appearance.Options.UseTextOptions = True
        Me.lblComment.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.None
        Me.lblComment.Location = New System.Drawing.Point(116, 141)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(400, 50)
        Me.lblComment.TabIndex = 3
        Me.lblComment.Text = "Comment goes here. Suitable furthermore would be for the creation of different lay" &
    "outs of the new courses, to help discover how a completed layout would look."
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Location = New System.Drawing.Point(7, 103)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Title Paragraph"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(7, 181)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "Font"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(7, 223)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Paragraph style"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(7, 262)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl4.TabIndex = 17
        Me.LabelControl4.Text = "Paragraph spacing"
        '
        'cbeLineSpacingType
        '
        Me.cbeLineSpacingType.Location = New System.Drawing.Point(116, 260)
        Me.cbeLineSpacingType.Name = "cbeLineSpacingType"
        Me.cbeLineSpacingType.Properties.AllowFocused = False
        Me.cbeLineSpacingType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbeLineSpacingType.Properties.Appearance.Options.UseBackColor = True
        Me.cbeLineSpacingType.Properties.BorderColor = System.Drawing.Color.Transparent
        Me.cbeLineSpacingType.Properties.DropDownRows = 10
        Me.cbeLineSpacingType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeLineSpacingType.Size = New System.Drawing.Size(126, 20)
        Me.cbeLineSpacingType.TabIndex = 8
        '
        'cbeAlignment
        '
        Me.cbeAlignment.Location = New System.Drawing.Point(116, 220)
        Me.cbeAlignment.Name = "cbeAlignment"
        Me.cbeAlignment.Properties.AllowFocused = False
        Me.cbeAlignment.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbeAlignment.Properties.Appearance.Options.UseBackColor = True
        Me.cbeAlignment.Properties.BorderColor = System.Drawing.Color.Transparent
        Me.cbeAlignment.Properties.DropDownRows = 10
        Me.cbeAlignment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeAlignment.Size = New System.Drawing.Size(126, 20)
        Me.cbeAlignment.TabIndex = 2
        '
        'cbeIndentType
        '
        Me.cbeIndentType.Location = New System.Drawing.Point(116, 300)
        Me.cbeIndentType.Name = "cbeIndentType"
        Me.cbeIndentType.Properties.AllowFocused = False
        Me.cbeIndentType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbeIndentType.Properties.Appearance.Options.UseBackColor = True
        Me.cbeIndentType.Properties.BorderColor = System.Drawing.Color.Transparent
        Me.cbeIndentType.Properties.DropDownRows = 10
        Me.cbeIndentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeIndentType.Size = New System.Drawing.Size(126, 20)
        Me.cbeIndentType.TabIndex = 12
        '
        'BehaviorManager1
        '
        Me.BehaviorManager1.ContainerControl = Me
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(7, 301)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl5.TabIndex = 18
        Me.LabelControl5.Text = "Indentation"
        '
        'txtLineIndent
        '
        Me.txtLineIndent.Location = New System.Drawing.Point(406, 299)
        Me.txtLineIndent.Name = "txtLineIndent"
        Me.txtLineIndent.Properties.AllowFocused = False
        Me.txtLineIndent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtLineIndent.Size = New System.Drawing.Size(80, 20)
        Me.txtLineIndent.TabIndex = 13
        '
        'txtLeftIndent
        '
        Me.txtLeftIndent.Location = New System.Drawing.Point(406, 259)
        Me.txtLeftIndent.Name = "txtLeftIndent"
        Me.txtLeftIndent.Properties.AllowFocused = False
        Me.txtLeftIndent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtLeftIndent.Size = New System.Drawing.Size(80, 20)
        Me.txtLeftIndent.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Location = New System.Drawing.Point(251, 304)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(147, 13)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "First line indent (in): (><0 hangingindent)"
        '
        'AuditStyles
        '
        Me.ClientSize = New System.Drawing.Size(536, 458)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtLeftIndent)
        Me.Controls.Add(Me.txtLineIndent)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cbeIndentType)
        Me.Controls.Add(Me.cbeAlignment)
        Me.Controls.Add(Me.cbeLineSpacingType)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblTopic)
        Me.Controls.Add(Me.btnFontDialog)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "AuditStyles"
        Me.Text = "Styles"
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeLineSpacingType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeAlignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeIndentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineIndent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeftIndent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnFontDialog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblTopic As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblComment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeLineSpacingType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeAlignment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeIndentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLineIndent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLeftIndent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
