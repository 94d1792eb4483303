<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSourceAccess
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblExcel = New System.Windows.Forms.Label()
        Me.btnAccessTables = New System.Windows.Forms.Button()
        Me.lblWorksheet = New System.Windows.Forms.Label()
        Me.cmbAccessTables = New System.Windows.Forms.ComboBox()
        Me.btnFindAccessFile = New System.Windows.Forms.Button()
        Me.txt_ExcelFileName = New System.Windows.Forms.TextBox()
        Me.lblConnectionStatus = New System.Windows.Forms.Label()
        Me.pictOnOff = New System.Windows.Forms.PictureBox()
        Me.chkOn = New System.Windows.Forms.CheckBox()
        Me.TxtDateFormat = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictOnOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = Global.Ventsim.My.Resources.Resources.OpenConnect
        Me.PictureBox2.Location = New System.Drawing.Point(368, 163)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 54
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Reconnect to Database File")
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.Ventsim.My.Resources.Resources.Link
        Me.PictureBox1.Location = New System.Drawing.Point(572, 163)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Sync Location Data")
        '
        'bntMapMe
        '
        Me.bntMapMe.BackColor = System.Drawing.Color.Gainsboro
        Me.bntMapMe.Enabled = False
        Me.bntMapMe.Location = New System.Drawing.Point(536, 75)
        Me.bntMapMe.Name = "bntMapMe"
        Me.bntMapMe.Size = New System.Drawing.Size(136, 66)
        Me.bntMapMe.TabIndex = 55
        Me.bntMapMe.Text = "Co-Locate Source Tables"
        Me.bntMapMe.UseVisualStyleBackColor = False
        '
        'btnTableSource
        '
        Me.btnTableSource.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTableSource.Enabled = False
        Me.btnTableSource.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTableSource.Location = New System.Drawing.Point(292, 75)
        Me.btnTableSource.Name = "btnTableSource"
        Me.btnTableSource.Size = New System.Drawing.Size(120, 65)
        Me.btnTableSource.TabIndex = 51
        Me.btnTableSource.Text = "Source Table"
        Me.btnTableSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTableSource.UseVisualStyleBackColor = False
        '
        'btnTableFiltered
        '
        Me.btnTableFiltered.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnTableFiltered.Enabled = False
        Me.btnTableFiltered.Location = New System.Drawing.Point(155, 75)
        Me.btnTableFiltered.Name = "btnTableFiltered"
        Me.btnTableFiltered.Size = New System.Drawing.Size(128, 65)
        Me.btnTableFiltered.TabIndex = 52
        Me.btnTableFiltered.Text = "Filtered-View Table"
        Me.btnTableFiltered.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(657, 279)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 49
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(536, 279)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 50
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 24)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Database Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(155, 17)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(233, 20)
        Me.txtName.TabIndex = 42
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 23)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Password:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(155, 45)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(233, 20)
        Me.txtPassword.TabIndex = 39
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'lblExcel
        '
        Me.lblExcel.Location = New System.Drawing.Point(10, 207)
        Me.lblExcel.Name = "lblExcel"
        Me.lblExcel.Size = New System.Drawing.Size(122, 23)
        Me.lblExcel.TabIndex = 29
        Me.lblExcel.Text = "File Name:"
        Me.lblExcel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAccessTables
        '
        Me.btnAccessTables.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAccessTables.Location = New System.Drawing.Point(395, 226)
        Me.btnAccessTables.Name = "btnAccessTables"
        Me.btnAccessTables.Size = New System.Drawing.Size(32, 45)
        Me.btnAccessTables.TabIndex = 38
        Me.btnAccessTables.Text = "..."
        Me.btnAccessTables.UseVisualStyleBackColor = False
        '
        'lblWorksheet
        '
        Me.lblWorksheet.Location = New System.Drawing.Point(19, 235)
        Me.lblWorksheet.Name = "lblWorksheet"
        Me.lblWorksheet.Size = New System.Drawing.Size(122, 23)
        Me.lblWorksheet.TabIndex = 37
        Me.lblWorksheet.Text = "Access Tables:"
        Me.lblWorksheet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbAccessTables
        '
        Me.cmbAccessTables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccessTables.Location = New System.Drawing.Point(155, 235)
        Me.cmbAccessTables.Name = "cmbAccessTables"
        Me.cmbAccessTables.Size = New System.Drawing.Size(233, 21)
        Me.cmbAccessTables.TabIndex = 36
        '
        'btnFindAccessFile
        '
        Me.btnFindAccessFile.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFindAccessFile.Location = New System.Drawing.Point(395, 194)
        Me.btnFindAccessFile.Name = "btnFindAccessFile"
        Me.btnFindAccessFile.Size = New System.Drawing.Size(32, 23)
        Me.btnFindAccessFile.TabIndex = 34
        Me.btnFindAccessFile.Text = "..."
        Me.btnFindAccessFile.UseVisualStyleBackColor = False
        '
        'txt_ExcelFileName
        '
        Me.txt_ExcelFileName.Location = New System.Drawing.Point(155, 207)
        Me.txt_ExcelFileName.Name = "txt_ExcelFileName"
        Me.txt_ExcelFileName.ReadOnly = True
        Me.txt_ExcelFileName.Size = New System.Drawing.Size(233, 20)
        Me.txt_ExcelFileName.TabIndex = 28
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectionStatus.Location = New System.Drawing.Point(458, 246)
        Me.lblConnectionStatus.Name = "lblConnectionStatus"
        Me.lblConnectionStatus.Size = New System.Drawing.Size(178, 26)
        Me.lblConnectionStatus.TabIndex = 55
        Me.lblConnectionStatus.Text = "New Data Source:"
        Me.lblConnectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pictOnOff
        '
        Me.pictOnOff.Location = New System.Drawing.Point(647, 247)
        Me.pictOnOff.Name = "pictOnOff"
        Me.pictOnOff.Size = New System.Drawing.Size(26, 24)
        Me.pictOnOff.TabIndex = 54
        Me.pictOnOff.TabStop = False
        '
        'chkOn
        '
        Me.chkOn.AutoSize = True
        Me.chkOn.Location = New System.Drawing.Point(692, 250)
        Me.chkOn.Name = "chkOn"
        Me.chkOn.Size = New System.Drawing.Size(40, 17)
        Me.chkOn.TabIndex = 53
        Me.chkOn.Text = "On"
        Me.chkOn.UseVisualStyleBackColor = True
        '
        'TxtDateFormat
        '
        Me.TxtDateFormat.BackColor = System.Drawing.SystemColors.Info
        Me.TxtDateFormat.Location = New System.Drawing.Point(155, 111)
        Me.TxtDateFormat.Name = "TxtDateFormat"
        Me.TxtDateFormat.Size = New System.Drawing.Size(111, 20)
        Me.TxtDateFormat.TabIndex = 56
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 23)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Date Format:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSourceAccess
        '
        Me.AcceptButton = Me.BtnOK
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(744, 311)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtDateFormat)
        Me.Controls.Add(Me.bntMapMe)
        Me.Controls.Add(Me.btnTableSource)
        Me.Controls.Add(Me.btnTableFiltered)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblExcel)
        Me.Controls.Add(Me.btnAccessTables)
        Me.Controls.Add(Me.lblWorksheet)
        Me.Controls.Add(Me.cmbAccessTables)
        Me.Controls.Add(Me.btnFindAccessFile)
        Me.Controls.Add(Me.txt_ExcelFileName)
        Me.Controls.Add(Me.lblConnectionStatus)
        Me.Controls.Add(Me.pictOnOff)
        Me.Controls.Add(Me.chkOn)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSourceAccess"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Edit Source Database Connection"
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
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblExcel As System.Windows.Forms.Label
    Friend WithEvents btnAccessTables As System.Windows.Forms.Button
    Friend WithEvents lblWorksheet As System.Windows.Forms.Label
    Friend WithEvents cmbAccessTables As System.Windows.Forms.ComboBox
    Friend WithEvents btnFindAccessFile As System.Windows.Forms.Button
    Friend WithEvents txt_ExcelFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblConnectionStatus As System.Windows.Forms.Label
    Friend WithEvents pictOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents chkOn As System.Windows.Forms.CheckBox
    Friend WithEvents TxtDateFormat As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
