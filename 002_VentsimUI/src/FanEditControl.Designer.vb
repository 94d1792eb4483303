<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FanEditControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabFans = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GraphPressure = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GraphEfficiency = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GraphPower = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmbSingleCombined = New System.Windows.Forms.ComboBox()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TabFans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFans.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GraphPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.GraphEfficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.GraphPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1326, 615)
        Me.SplitContainerControl2.SplitterPosition = 94
        Me.SplitContainerControl2.TabIndex = 4
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabFans)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1326, 610)
        Me.Panel2.TabIndex = 0
        '
        'TabFans
        '
        Me.TabFans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabFans.Location = New System.Drawing.Point(0, 0)
        Me.TabFans.Name = "TabFans"
        Me.TabFans.Pages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.TabFans.Size = New System.Drawing.Size(1326, 610)
        Me.TabFans.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GraphPressure)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1324, 584)
        Me.TabPage1.Text = "Pressure"
        '
        'GraphPressure
        '
        Me.GraphPressure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphPressure.Location = New System.Drawing.Point(0, 0)
        Me.GraphPressure.Name = "GraphPressure"
        Me.GraphPressure.Size = New System.Drawing.Size(1324, 584)
        Me.GraphPressure.TabIndex = 0
        Me.GraphPressure.Text = "Chart1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GraphEfficiency)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1324, 584)
        Me.TabPage2.Text = "Efficiency"
        '
        'GraphEfficiency
        '
        Me.GraphEfficiency.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphEfficiency.Location = New System.Drawing.Point(0, 0)
        Me.GraphEfficiency.Name = "GraphEfficiency"
        Me.GraphEfficiency.Size = New System.Drawing.Size(1324, 584)
        Me.GraphEfficiency.TabIndex = 0
        Me.GraphEfficiency.Text = "Chart2"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GraphPower)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1324, 584)
        Me.TabPage3.Text = "Power"
        '
        'GraphPower
        '
        Me.GraphPower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphPower.Location = New System.Drawing.Point(0, 0)
        Me.GraphPower.Name = "GraphPower"
        Me.GraphPower.Size = New System.Drawing.Size(1324, 584)
        Me.GraphPower.TabIndex = 0
        Me.GraphPower.Text = "Chart1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cmbSingleCombined)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1326, 615)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'Root
        '
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(1308, 203)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1308, 187)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 187)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1308, 16)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'cmbSingleCombined
        '
        Me.cmbSingleCombined.FormattingEnabled = True
        Me.cmbSingleCombined.Location = New System.Drawing.Point(12, 12)
        Me.cmbSingleCombined.Name = "cmbSingleCombined"
        Me.cmbSingleCombined.Size = New System.Drawing.Size(121, 21)
        Me.cmbSingleCombined.TabIndex = 0
        '
        'FanEditControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Name = "FanEditControl"
        Me.Size = New System.Drawing.Size(1326, 615)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.TabFans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFans.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GraphPressure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.GraphEfficiency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GraphPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents PropertyGridControl_Fan As DevExpress.XtraVerticalGrid.PropertyGridControl
    Friend WithEvents lblFanInfo1 As System.Windows.Forms.TextBox
    Friend WithEvents LblFanInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabFans As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GraphPressure As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GraphEfficiency As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GraphPower As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbSingleCombined As System.Windows.Forms.ComboBox
End Class
