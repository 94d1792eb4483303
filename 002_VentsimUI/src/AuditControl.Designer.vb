Imports VentsimGraph
Imports DevExpress.XtraWizard
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditControl
    Inherits DevExpress.XtraWizard.WizardPage

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents rtbComment As System.Windows.Forms.RichTextBox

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.rtbComment = New System.Windows.Forms.RichTextBox()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EditPanel = New System.Windows.Forms.Panel()
        Me.AddPanel = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.cboTopic = New System.Windows.Forms.ComboBox()
        Me.btnSubmit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPageNumber = New System.Windows.Forms.Label()
        Me.btnColour = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSummary = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSettings = New DevExpress.XtraEditors.SimpleButton()
        Me.lblQuestion = New DevExpress.XtraEditors.LabelControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStart = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImage = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditPanel.SuspendLayout()
        Me.AddPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtbComment
        '
        Me.rtbComment.Location = New System.Drawing.Point(491, 14)
        Me.rtbComment.Name = "rtbComment"
        Me.rtbComment.Size = New System.Drawing.Size(341, 170)
        Me.rtbComment.TabIndex = 1
        Me.ToolTipController1.SetToolTip(Me.rtbComment, "Enter a comment for this information. Comments are added to the relevant page sec" & _
        "tion and will show in the summary")
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = "No"
        Me.RadioGroup1.Location = New System.Drawing.Point(144, 4)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Columns = 3
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Yes"), New DevExpress.XtraEditors.Controls.RadioGroupItem("No"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Not Applicable"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Tickbox")})
        Me.RadioGroup1.Size = New System.Drawing.Size(339, 33)
        Me.RadioGroup1.TabIndex = 0
        Me.ToolTipController1.SetToolTip(Me.RadioGroup1, "Choose how you want to respond to the question:-")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Does this conform to the site?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(488, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "Comment"
        '
        'EditPanel
        '
        Me.EditPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditPanel.Controls.Add(Me.AddPanel)
        Me.EditPanel.Controls.Add(Me.lblQuestion)
        Me.EditPanel.Controls.Add(Me.Label5)
        Me.EditPanel.Controls.Add(Me.tbxDescription)
        Me.EditPanel.Controls.Add(Me.btnEdit)
        Me.EditPanel.Controls.Add(Me.btnStart)
        Me.EditPanel.Controls.Add(Me.btnImage)
        Me.EditPanel.Location = New System.Drawing.Point(165, 35)
        Me.EditPanel.Name = "EditPanel"
        Me.EditPanel.Size = New System.Drawing.Size(316, 225)
        Me.EditPanel.TabIndex = 158
        '
        'AddPanel
        '
        Me.AddPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddPanel.Controls.Add(Me.Label4)
        Me.AddPanel.Controls.Add(Me.Label3)
        Me.AddPanel.Controls.Add(Me.txtTitle)
        Me.AddPanel.Controls.Add(Me.cboTopic)
        Me.AddPanel.Controls.Add(Me.btnSubmit)
        Me.AddPanel.Controls.Add(Me.btnRemove)
        Me.AddPanel.Controls.Add(Me.btnAdd)
        Me.AddPanel.Controls.Add(Me.lblPageNumber)
        Me.AddPanel.Controls.Add(Me.btnColour)
        Me.AddPanel.Controls.Add(Me.btnSummary)
        Me.AddPanel.Controls.Add(Me.btnSettings)
        Me.AddPanel.Location = New System.Drawing.Point(482, 66)
        Me.AddPanel.Name = "AddPanel"
        Me.AddPanel.Size = New System.Drawing.Size(286, 201)
        Me.AddPanel.TabIndex = 181
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 178
        Me.Label4.Text = "Question"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 177
        Me.Label3.Text = "Topic"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(114, 30)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(168, 20)
        Me.txtTitle.TabIndex = 173
        Me.ToolTipController1.SetToolTip(Me.txtTitle, "Enter your question")
        '
        'cboTopic
        '
        Me.cboTopic.FormattingEnabled = True
        Me.cboTopic.Location = New System.Drawing.Point(114, 1)
        Me.cboTopic.Name = "cboTopic"
        Me.cboTopic.Size = New System.Drawing.Size(168, 21)
        Me.cboTopic.Sorted = True
        Me.cboTopic.TabIndex = 175
        Me.ToolTipController1.SetToolTip(Me.cboTopic, "When you type in the textbox, existing similar topics will appear in this list. S" & _
        "elect one to group your question with it.")
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(161, 100)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(64, 23)
        Me.btnSubmit.TabIndex = 172
        Me.btnSubmit.Text = "Submit"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(66, 100)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(64, 23)
        Me.btnRemove.TabIndex = 171
        Me.btnRemove.Text = "Remove"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(114, 58)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(71, 23)
        Me.btnAdd.TabIndex = 170
        Me.btnAdd.Text = "Add"
        '
        'lblPageNumber
        '
        Me.lblPageNumber.Location = New System.Drawing.Point(68, -1)
        Me.lblPageNumber.Name = "lblPageNumber"
        Me.lblPageNumber.Size = New System.Drawing.Size(38, 18)
        Me.lblPageNumber.TabIndex = 176
        Me.lblPageNumber.Text = "1.1"
        Me.lblPageNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnColour
        '
        Me.btnColour.Location = New System.Drawing.Point(194, 174)
        Me.btnColour.Name = "btnColour"
        Me.btnColour.Size = New System.Drawing.Size(88, 23)
        Me.btnColour.TabIndex = 174
        Me.btnColour.Text = "Column Details"
        '
        'btnSummary
        '
        Me.btnSummary.Location = New System.Drawing.Point(98, 174)
        Me.btnSummary.Name = "btnSummary"
        Me.btnSummary.Size = New System.Drawing.Size(90, 23)
        Me.btnSummary.TabIndex = 188
        Me.btnSummary.Text = "Page Summary"
        '
        'btnSettings
        '
        Me.btnSettings.Location = New System.Drawing.Point(114, 145)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(168, 23)
        Me.btnSettings.TabIndex = 171
        Me.btnSettings.Text = "Audit Settings"
        '
        'lblQuestion
        '
        Me.lblQuestion.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblQuestion.Appearance.Options.UseFont = True
        Me.lblQuestion.Location = New System.Drawing.Point(4, 5)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(0, 16)
        Me.lblQuestion.TabIndex = 181
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(306, 20)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "Page"
        '
        'tbxDescription
        '
        Me.tbxDescription.BackColor = System.Drawing.SystemColors.Window
        Me.tbxDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbxDescription.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbxDescription.Location = New System.Drawing.Point(4, 23)
        Me.tbxDescription.Multiline = True
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.ReadOnly = True
        Me.tbxDescription.Size = New System.Drawing.Size(306, 54)
        Me.tbxDescription.TabIndex = 179
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(12, 165)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(70, 23)
        Me.btnEdit.TabIndex = 188
        Me.btnEdit.Text = "Edit Topic"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(125, 137)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(63, 23)
        Me.btnStart.TabIndex = 174
        Me.btnStart.Text = "Start"
        '
        'btnImage
        '
        Me.btnImage.Location = New System.Drawing.Point(11, 136)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(70, 23)
        Me.btnImage.TabIndex = 189
        Me.btnImage.Text = "Add Image"
        '
        'AuditControl
        '
        Me.Controls.Add(Me.EditPanel)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtbComment)
        Me.Name = "AuditControl"
        Me.Size = New System.Drawing.Size(832, 310)
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditPanel.ResumeLayout(False)
        Me.EditPanel.PerformLayout()
        Me.AddPanel.ResumeLayout(False)
        Me.AddPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditPanel As System.Windows.Forms.Panel
    Friend WithEvents AddPanel As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents cboTopic As System.Windows.Forms.ComboBox
    Friend WithEvents btnSubmit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPageNumber As System.Windows.Forms.Label
    Friend WithEvents btnColour As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSummary As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSettings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblQuestion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbxDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController

End Class
