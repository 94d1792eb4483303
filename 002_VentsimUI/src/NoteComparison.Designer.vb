<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteComparison
    Inherits VentsimNoteForms.EditForms.VentsimNotesForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NoteComparison))
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.nmMinPercentage = New System.Windows.Forms.NumericUpDown()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.chkFilterDifference = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOtherStageCount = New DevExpress.XtraEditors.LabelControl()
        Me.OtherStageCount = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gridControl = New DevExpress.XtraGrid.GridControl()
        Me.gridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnLastWeek = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLastMonth = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLastYear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAllTime = New DevExpress.XtraEditors.SimpleButton()
        Me.btnByStation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnByRecordType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCopyAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAbsoluteForDP = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.nmMinPercentage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFilterDifference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAbsoluteForDP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(661, 393)
        '
        'dtpDateTo
        '
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateTo.Location = New System.Drawing.Point(169, 76)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(192, 20)
        Me.dtpDateTo.TabIndex = 92
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDateFrom.Location = New System.Drawing.Point(170, 48)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(191, 20)
        Me.dtpDateFrom.TabIndex = 91
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Date from:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Minimum percent:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Date to:"
        '
        'nmMinPercentage
        '
        Me.nmMinPercentage.DecimalPlaces = 2
        Me.nmMinPercentage.Location = New System.Drawing.Point(170, 18)
        Me.nmMinPercentage.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nmMinPercentage.Name = "nmMinPercentage"
        Me.nmMinPercentage.Size = New System.Drawing.Size(71, 20)
        Me.nmMinPercentage.TabIndex = 87
        Me.nmMinPercentage.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(15, 159)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(94, 22)
        Me.btnRefresh.TabIndex = 95
        Me.btnRefresh.Text = "Refresh"
        '
        'chkFilterDifference
        '
        Me.chkFilterDifference.Location = New System.Drawing.Point(15, 133)
        Me.chkFilterDifference.Name = "chkFilterDifference"
        Me.chkFilterDifference.Properties.Caption = "Show only Differences"
        Me.chkFilterDifference.Size = New System.Drawing.Size(150, 20)
        Me.chkFilterDifference.TabIndex = 97
        '
        'lblOtherStageCount
        '
        Me.lblOtherStageCount.Location = New System.Drawing.Point(15, 108)
        Me.lblOtherStageCount.Name = "lblOtherStageCount"
        Me.lblOtherStageCount.Size = New System.Drawing.Size(104, 13)
        Me.lblOtherStageCount.TabIndex = 98
        Me.lblOtherStageCount.Text = "Other Stage Count:"
        '
        'OtherStageCount
        '
        Me.OtherStageCount.Location = New System.Drawing.Point(125, 108)
        Me.OtherStageCount.Name = "OtherStageCount"
        Me.OtherStageCount.Size = New System.Drawing.Size(16, 13)
        Me.OtherStageCount.TabIndex = 99
        Me.OtherStageCount.Text = "200"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblOtherStageCount)
        Me.PanelControl1.Controls.Add(Me.OtherStageCount)
        Me.PanelControl1.Controls.Add(Me.chkAbsoluteForDP)
        Me.PanelControl1.Controls.Add(Me.btnReset)
        Me.PanelControl1.Controls.Add(Me.btnCopyAll)
        Me.PanelControl1.Controls.Add(Me.btnByRecordType)
        Me.PanelControl1.Controls.Add(Me.btnByStation)
        Me.PanelControl1.Controls.Add(Me.btnAllTime)
        Me.PanelControl1.Controls.Add(Me.btnLastYear)
        Me.PanelControl1.Controls.Add(Me.btnLastMonth)
        Me.PanelControl1.Controls.Add(Me.btnLastWeek)
        Me.PanelControl1.Controls.Add(Me.btnRefresh)
        Me.PanelControl1.Controls.Add(Me.chkFilterDifference)
        Me.PanelControl1.Controls.Add(Me.nmMinPercentage)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.dtpDateFrom)
        Me.PanelControl1.Controls.Add(Me.dtpDateTo)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(370, 518)
        Me.PanelControl1.TabIndex = 100
        '
        'gridControl
        '
        Me.gridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridControl.Location = New System.Drawing.Point(0, 0)
        Me.gridControl.MainView = Me.gridView
        Me.gridControl.Name = "gridControl"
        Me.gridControl.Size = New System.Drawing.Size(916, 518)
        Me.gridControl.TabIndex = 101
        Me.gridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridView})
        '
        'gridView
        '
        Me.gridView.GridControl = Me.gridControl
        Me.gridView.Name = "gridView"
        Me.gridView.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.gridView.OptionsView.ShowGroupPanel = False
        '
        'btnLastWeek
        '
        Me.btnLastWeek.Location = New System.Drawing.Point(15, 187)
        Me.btnLastWeek.Name = "btnLastWeek"
        Me.btnLastWeek.Size = New System.Drawing.Size(94, 22)
        Me.btnLastWeek.TabIndex = 96
        Me.btnLastWeek.Text = "Last Week"
        '
        'btnLastMonth
        '
        Me.btnLastMonth.Enabled = False
        Me.btnLastMonth.Location = New System.Drawing.Point(121, 187)
        Me.btnLastMonth.Name = "btnLastMonth"
        Me.btnLastMonth.Size = New System.Drawing.Size(94, 22)
        Me.btnLastMonth.TabIndex = 100
        Me.btnLastMonth.Text = "Last Month"
        '
        'btnLastYear
        '
        Me.btnLastYear.Enabled = False
        Me.btnLastYear.Location = New System.Drawing.Point(227, 187)
        Me.btnLastYear.Name = "btnLastYear"
        Me.btnLastYear.Size = New System.Drawing.Size(94, 22)
        Me.btnLastYear.TabIndex = 101
        Me.btnLastYear.Text = "Last Year"
        '
        'btnAllTime
        '
        Me.btnAllTime.Enabled = False
        Me.btnAllTime.Location = New System.Drawing.Point(227, 215)
        Me.btnAllTime.Name = "btnAllTime"
        Me.btnAllTime.Size = New System.Drawing.Size(94, 22)
        Me.btnAllTime.TabIndex = 102
        Me.btnAllTime.Text = "All Time"
        '
        'btnByStation
        '
        Me.btnByStation.Enabled = False
        Me.btnByStation.Location = New System.Drawing.Point(227, 243)
        Me.btnByStation.Name = "btnByStation"
        Me.btnByStation.Size = New System.Drawing.Size(94, 22)
        Me.btnByStation.TabIndex = 103
        Me.btnByStation.Text = "By Station"
        '
        'btnByRecordType
        '
        Me.btnByRecordType.Enabled = False
        Me.btnByRecordType.Location = New System.Drawing.Point(227, 271)
        Me.btnByRecordType.Name = "btnByRecordType"
        Me.btnByRecordType.Size = New System.Drawing.Size(94, 22)
        Me.btnByRecordType.TabIndex = 104
        Me.btnByRecordType.Text = "By Record Type"
        '
        'btnCopyAll
        '
        Me.btnCopyAll.Location = New System.Drawing.Point(227, 299)
        Me.btnCopyAll.Name = "btnCopyAll"
        Me.btnCopyAll.Size = New System.Drawing.Size(94, 22)
        Me.btnCopyAll.TabIndex = 105
        Me.btnCopyAll.Text = "Copy All"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(227, 327)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(94, 22)
        Me.btnReset.TabIndex = 106
        Me.btnReset.Text = "Reset"
        '
        'chkAbsoluteForDP
        '
        Me.chkAbsoluteForDP.Location = New System.Drawing.Point(15, 215)
        Me.chkAbsoluteForDP.Name = "chkAbsoluteForDP"
        Me.chkAbsoluteForDP.Properties.Caption = "Asolute Value for Differential Pressures"
        Me.chkAbsoluteForDP.Size = New System.Drawing.Size(190, 20)
        Me.chkAbsoluteForDP.TabIndex = 107
        '
        'NoteComparison
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 518)
        Me.Controls.Add(Me.gridControl)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NoteComparison"
        Me.Text = "Total Note Comparison"
        Me.Controls.SetChildIndex(Me.PanelControl1, 0)
        Me.Controls.SetChildIndex(Me.gridControl, 0)
        CType(Me.nmMinPercentage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFilterDifference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAbsoluteForDP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dtpDateTo As DateTimePicker
    Friend WithEvents dtpDateFrom As DateTimePicker
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nmMinPercentage As NumericUpDown
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkFilterDifference As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOtherStageCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OtherStageCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnLastWeek As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLastMonth As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLastYear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAllTime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnByStation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnByRecordType As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAbsoluteForDP As DevExpress.XtraEditors.CheckEdit
End Class
