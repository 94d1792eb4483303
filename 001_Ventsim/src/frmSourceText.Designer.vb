<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSourceText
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bntMapMe = New System.Windows.Forms.Button()
        Me.btnTableSource = New System.Windows.Forms.Button()
        Me.btnTableFiltered = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblText = New System.Windows.Forms.Label()
        Me.btnFindTextFile = New System.Windows.Forms.Button()
        Me.txt_TextFileName = New System.Windows.Forms.TextBox()
        Me.chkFirstRow = New System.Windows.Forms.CheckBox()
        Me.chkOn = New System.Windows.Forms.CheckBox()
        Me.lblConnectionStatus = New System.Windows.Forms.Label()
        Me.pictOnOff = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDateFormat = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbEncode = New System.Windows.Forms.ComboBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = Global.Ventsim.My.Resources.Resources.violincapture
        Me.PictureBox2.Location = New System.Drawing.Point(456, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Capture parameters from cell")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Ventsim.My.Resources.Resources.clearcapture
        Me.PictureBox1.Location = New System.Drawing.Point(13, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'bntMapMe
        '
        Me.bntMapMe.Location = New System.Drawing.Point(15, 4)
        Me.bntMapMe.Name = "bntMapMe"
        Me.bntMapMe.Size = New System.Drawing.Size(55, 42)
        Me.bntMapMe.TabIndex = 16
        Me.bntMapMe.Text = "Map Me"
        Me.bntMapMe.UseVisualStyleBackColor = True
        '
        'btnTableSource
        '
        Me.btnTableSource.Location = New System.Drawing.Point(256, 4)
        Me.btnTableSource.Name = "btnTableSource"
        Me.btnTableSource.Size = New System.Drawing.Size(90, 42)
        Me.btnTableSource.TabIndex = 10
        Me.btnTableSource.Text = "Formatted Table of Data"
        Me.btnTableSource.UseVisualStyleBackColor = True
        '
        'btnTableFiltered
        '
        Me.btnTableFiltered.Location = New System.Drawing.Point(359, 4)
        Me.btnTableFiltered.Name = "btnTableFiltered"
        Me.btnTableFiltered.Size = New System.Drawing.Size(91, 42)
        Me.btnTableFiltered.TabIndex = 9
        Me.btnTableFiltered.Text = "Filtered Table of Data"
        Me.btnTableFiltered.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(446, 135)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(65, 29)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(359, 135)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(65, 29)
        Me.BtnOK.TabIndex = 7
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Name (blank)"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(108, 48)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(193, 20)
        Me.txtName.TabIndex = 5
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Location = New System.Drawing.Point(5, 112)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(77, 13)
        Me.lblText.TabIndex = 4
        Me.lblText.Text = "Text File Name"
        '
        'btnFindTextFile
        '
        Me.btnFindTextFile.Location = New System.Drawing.Point(88, 107)
        Me.btnFindTextFile.Name = "btnFindTextFile"
        Me.btnFindTextFile.Size = New System.Drawing.Size(28, 23)
        Me.btnFindTextFile.TabIndex = 3
        Me.btnFindTextFile.Text = "..."
        Me.btnFindTextFile.UseVisualStyleBackColor = True
        '
        'txt_TextFileName
        '
        Me.txt_TextFileName.Location = New System.Drawing.Point(122, 109)
        Me.txt_TextFileName.Name = "txt_TextFileName"
        Me.txt_TextFileName.Size = New System.Drawing.Size(379, 20)
        Me.txt_TextFileName.TabIndex = 2
        '
        'chkFirstRow
        '
        Me.chkFirstRow.AutoSize = True
        Me.chkFirstRow.Location = New System.Drawing.Point(108, 94)
        Me.chkFirstRow.Name = "chkFirstRow"
        Me.chkFirstRow.Size = New System.Drawing.Size(150, 17)
        Me.chkFirstRow.TabIndex = 18
        Me.chkFirstRow.Text = "First row is column heading"
        Me.chkFirstRow.UseVisualStyleBackColor = True
        '
        'chkOn
        '
        Me.chkOn.AutoSize = True
        Me.chkOn.Location = New System.Drawing.Point(308, 50)
        Me.chkOn.Name = "chkOn"
        Me.chkOn.Size = New System.Drawing.Size(111, 17)
        Me.chkOn.TabIndex = 19
        Me.chkOn.Text = "Connection is live"
        Me.chkOn.UseVisualStyleBackColor = True
        Me.chkOn.Visible = False
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.AutoSize = True
        Me.lblConnectionStatus.Location = New System.Drawing.Point(284, 52)
        Me.lblConnectionStatus.Name = "lblConnectionStatus"
        Me.lblConnectionStatus.Size = New System.Drawing.Size(16, 13)
        Me.lblConnectionStatus.TabIndex = 20
        Me.lblConnectionStatus.Text = "..."
        '
        'pictOnOff
        '
        Me.pictOnOff.Image = Global.Ventsim.My.Resources.Resources.connectionInactive
        Me.pictOnOff.Location = New System.Drawing.Point(311, 40)
        Me.pictOnOff.Name = "pictOnOff"
        Me.pictOnOff.Size = New System.Drawing.Size(39, 32)
        Me.pictOnOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pictOnOff.TabIndex = 21
        Me.pictOnOff.TabStop = False
        Me.pictOnOff.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Date/Time in"
        '
        'TxtDateFormat
        '
        Me.TxtDateFormat.Location = New System.Drawing.Point(108, 135)
        Me.TxtDateFormat.Name = "TxtDateFormat"
        Me.TxtDateFormat.Size = New System.Drawing.Size(193, 20)
        Me.TxtDateFormat.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Encoding System"
        '
        'cmbEncode
        '
        Me.cmbEncode.FormattingEnabled = True
        Me.cmbEncode.Location = New System.Drawing.Point(108, 74)
        Me.cmbEncode.Name = "cmbEncode"
        Me.cmbEncode.Size = New System.Drawing.Size(193, 21)
        Me.cmbEncode.TabIndex = 34
        '
        'frmSourceText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 171)
        Me.Controls.Add(Me.cmbEncode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtDateFormat)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pictOnOff)
        Me.Controls.Add(Me.lblConnectionStatus)
        Me.Controls.Add(Me.chkOn)
        Me.Controls.Add(Me.chkFirstRow)
        Me.Controls.Add(Me.txt_TextFileName)
        Me.Controls.Add(Me.btnFindTextFile)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bntMapMe)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.btnTableSource)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.btnTableFiltered)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSourceText"
        Me.Text = "Import Text File"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bntMapMe As System.Windows.Forms.Button
    Friend WithEvents btnTableSource As System.Windows.Forms.Button
    Friend WithEvents btnTableFiltered As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents btnFindTextFile As System.Windows.Forms.Button
    Friend WithEvents txt_TextFileName As System.Windows.Forms.TextBox
    Friend WithEvents chkFirstRow As System.Windows.Forms.CheckBox
    Friend WithEvents chkOn As System.Windows.Forms.CheckBox
    Friend WithEvents lblConnectionStatus As System.Windows.Forms.Label
    Friend WithEvents pictOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDateFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbEncode As System.Windows.Forms.ComboBox
End Class
