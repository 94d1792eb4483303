<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class dlgAirflowConfidence
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        TableLayoutPanel1 = New TableLayoutPanel()
        btnFinish = New Button()
        btnCancel = New Button()
        ProgressBar1 = New ProgressBar()
        txtTrialCount = New TextBox()
        lblNumberOfTrials = New Label()
        txtNumberOfTrials = New TextBox()
        lblOf = New Label()
        txtMaxStandardError = New TextBox()
        Label2 = New Label()
        Label1 = New Label()
        txtAverageStandardError = New TextBox()
        Label3 = New Label()
        txtIndexOfMaxStandardError = New TextBox()
        btnContinue = New Button()
        TableLayoutPanel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.ColumnCount = 3
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.3333321F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.3333321F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.3333321F))
        TableLayoutPanel1.Controls.Add(btnFinish, 0, 11)
        TableLayoutPanel1.Controls.Add(btnCancel, 2, 11)
        TableLayoutPanel1.Controls.Add(ProgressBar1, 0, 10)
        TableLayoutPanel1.Controls.Add(txtTrialCount, 2, 8)
        TableLayoutPanel1.Controls.Add(lblNumberOfTrials, 0, 8)
        TableLayoutPanel1.Controls.Add(txtNumberOfTrials, 0, 9)
        TableLayoutPanel1.Controls.Add(lblOf, 1, 8)
        TableLayoutPanel1.Controls.Add(txtMaxStandardError, 1, 6)
        TableLayoutPanel1.Controls.Add(Label2, 1, 5)
        TableLayoutPanel1.Controls.Add(Label1, 0, 5)
        TableLayoutPanel1.Controls.Add(txtAverageStandardError, 0, 6)
        TableLayoutPanel1.Controls.Add(Label3, 2, 5)
        TableLayoutPanel1.Controls.Add(txtIndexOfMaxStandardError, 2, 6)
        TableLayoutPanel1.Controls.Add(btnContinue, 1, 11)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(0, 0)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 12
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 8.33333F))
        TableLayoutPanel1.Size = New Size(448, 234)
        TableLayoutPanel1.TabIndex = 0
        ' 
        ' btnFinish
        ' 
        TableLayoutPanel1.SetColumnSpan(btnFinish, 2)
        btnFinish.Dock = DockStyle.Fill
        btnFinish.Location = New Point(3, 210)
        btnFinish.Name = "btnFinish"
        btnFinish.Size = New Size(298, 21)
        btnFinish.TabIndex = 6
        btnFinish.Text = "Finish"
        btnFinish.UseVisualStyleBackColor = True
        ' 
        ' btnCancel
        ' 
        btnCancel.Dock = DockStyle.Fill
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.Location = New Point(307, 210)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(138, 21)
        btnCancel.TabIndex = 7
        btnCancel.Text = "Cancel"
        btnCancel.UseVisualStyleBackColor = True
        ' 
        ' ProgressBar1
        ' 
        TableLayoutPanel1.SetColumnSpan(ProgressBar1, 3)
        ProgressBar1.Dock = DockStyle.Fill
        ProgressBar1.Location = New Point(3, 184)
        ProgressBar1.Maximum = 1
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New Size(442, 20)
        ProgressBar1.TabIndex = 4
        ' 
        ' txtTrialCount
        ' 
        TableLayoutPanel1.SetColumnSpan(txtTrialCount, 3)
        txtTrialCount.Dock = DockStyle.Fill
        txtTrialCount.Location = New Point(3, 167)
        txtTrialCount.Name = "txtTrialCount"
        txtTrialCount.ReadOnly = True
        txtTrialCount.Size = New Size(1, 23)
        txtTrialCount.TabIndex = 13
        ' 
        ' lblNumberOfTrials
        ' 
        TableLayoutPanel1.SetColumnSpan(lblNumberOfTrials, 2)
        lblNumberOfTrials.AutoSize = True
        lblNumberOfTrials.Dock = DockStyle.Right
        lblNumberOfTrials.Location = New Point(277, 167)
        lblNumberOfTrials.Name = "lblNumberOfTrials"
        lblNumberOfTrials.Size = New Size(111, 15)
        lblNumberOfTrials.TabIndex = 12
        lblNumberOfTrials.Text = "Number of trials"
        lblNumberOfTrials.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' txtNumberOfTrials
        ' 
        txtNumberOfTrials.Dock = DockStyle.Fill
        txtNumberOfTrials.Location = New Point(3, 143)
        txtNumberOfTrials.Name = "txtNumberOfTrials"
        txtNumberOfTrials.ReadOnly = True
        txtNumberOfTrials.Size = New Size(143, 23)
        txtNumberOfTrials.TabIndex = 11
        txtNumberOfTrials.TextAlign = HorizontalAlignment.Center
        ' 
        ' lblOf
        ' 
        lblOf.Anchor = AnchorStyles.Left
        lblOf.AutoSize = True
        lblOf.Dock = DockStyle.Fill
        lblOf.Location = New Point(158, 167)
        lblOf.Name = "lblOf"
        lblOf.Size = New Size(113, 15)
        lblOf.TabIndex = 10
        lblOf.Text = "of"
        lblOf.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' txtMaxStandardError
        ' 
        txtMaxStandardError.Dock = DockStyle.Fill
        txtMaxStandardError.Location = New Point(157, 106)
        txtMaxStandardError.Name = "txtMaxStandardError"
        txtMaxStandardError.ReadOnly = True
        txtMaxStandardError.Size = New Size(143, 23)
        txtMaxStandardError.TabIndex = 9
        txtMaxStandardError.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label2
        ' 
        Label2.Dock = DockStyle.Fill
        Label2.Location = New Point(157, 80)
        Label2.Name = "Label2"
        Label2.Size = New Size(143, 23)
        Label2.TabIndex = 8
        Label2.Text = "Max standard error (as % of average)"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        TableLayoutPanel1.SetColumnSpan(Label1, 2)
        Label1.Dock = DockStyle.Fill
        Label1.Location = New Point(3, 80)
        Label1.Name = "Label1"
        Label1.Size = New Size(298, 23)
        Label1.TabIndex = 7
        Label1.Text = "Airflow standard error (as % of average)"
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' txtAverageStandardError
        ' 
        TableLayoutPanel1.SetColumnSpan(txtAverageStandardError, 2)
        txtAverageStandardError.Dock = DockStyle.Fill
        txtAverageStandardError.Location = New Point(3, 106)
        txtAverageStandardError.Name = "txtAverageStandardError"
        txtAverageStandardError.ReadOnly = True
        txtAverageStandardError.Size = New Size(298, 23)
        txtAverageStandardError.TabIndex = 2
        txtAverageStandardError.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label3
        ' 
        Label3.Dock = DockStyle.Fill
        Label3.Location = New Point(307, 80)
        Label3.Name = "Label3"
        Label3.Size = New Size(138, 23)
        Label3.TabIndex = 15
        Label3.Text = "Max standard error is on trial:"
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' txtIndexOfMaxStandardError
        ' 
        txtIndexOfMaxStandardError.Dock = DockStyle.Fill
        txtIndexOfMaxStandardError.Location = New Point(307, 106)
        txtIndexOfMaxStandardError.Name = "txtIndexOfMaxStandardError"
        txtIndexOfMaxStandardError.ReadOnly = True
        txtIndexOfMaxStandardError.Size = New Size(138, 23)
        txtIndexOfMaxStandardError.TabIndex = 14
        txtIndexOfMaxStandardError.TextAlign = HorizontalAlignment.Center
        ' 
        ' btnContinue
        ' 
        TableLayoutPanel1.SetColumnSpan(btnContinue, 2)
        btnContinue.Dock = DockStyle.Fill
        btnContinue.Location = New Point(157, 210)
        btnContinue.Name = "btnContinue"
        btnContinue.Size = New Size(144, 21)
        btnContinue.TabIndex = 16
        btnContinue.Text = "Continue"
        btnContinue.UseVisualStyleBackColor = True
        ' 
        ' dlgAirflowConfidence
        ' 
        AcceptButton = btnFinish
        CancelButton = btnCancel
        ClientSize = New Size(448, 234)
        Controls.Add(TableLayoutPanel1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Name = "dlgAirflowConfidence"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Airflow Confidence"
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnFinish As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents txtTrialCount As TextBox
    Public WithEvents lblNumberOfTrials As Label
    Friend WithEvents txtNumberOfTrials As TextBox
    Public WithEvents lblOf As Label
    Friend WithEvents txtMaxStandardError As TextBox
    Public WithEvents Label2 As Label
    Public WithEvents Label1 As Label
    Friend WithEvents txtAverageStandardError As TextBox
    Public WithEvents Label3 As Label
    Friend WithEvents txtIndexOfMaxStandardError As TextBox
    Friend WithEvents btnContinue As Button
End Class
