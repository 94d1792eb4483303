<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModelExplorer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExpandAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollapseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByPrimaryLayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoryBySecondaryLayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirwayNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElevationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectedDevicesOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenDeviceMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RunMacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigureMacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteMacroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DefaultToolTipController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeList1
        '
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Location = New System.Drawing.Point(0, 25)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.Size = New System.Drawing.Size(191, 453)
        Me.TreeList1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(191, 25)
        Me.ToolStrip1.TabIndex = 1
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDown = Me.ContextMenuStrip1
        Me.ToolStripButton1.Image = Global.VentsimUI.My.Resources.Resources._1482902314_lines
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButton1.Text = "Sort Options"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExpandAllToolStripMenuItem, Me.CollapseAllToolStripMenuItem, Me.SortByPrimaryLayerToolStripMenuItem, Me.SoryBySecondaryLayerToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenDeviceMonitorToolStripMenuItem, Me.DisplayOptionsToolStripMenuItem, Me.ToolStripSeparator4, Me.RunMacroToolStripMenuItem, Me.ToolStripSeparator5, Me.ConfigureMacroToolStripMenuItem, Me.NewMacroToolStripMenuItem, Me.ToolStripSeparator6, Me.DeleteMacroToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(223, 248)
        '
        'ExpandAllToolStripMenuItem
        '
        Me.ExpandAllToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.plus
        Me.ExpandAllToolStripMenuItem.Name = "ExpandAllToolStripMenuItem"
        Me.ExpandAllToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ExpandAllToolStripMenuItem.Text = "Expand All"
        '
        'CollapseAllToolStripMenuItem
        '
        Me.CollapseAllToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.minus
        Me.CollapseAllToolStripMenuItem.Name = "CollapseAllToolStripMenuItem"
        Me.CollapseAllToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CollapseAllToolStripMenuItem.Text = "Collapse All"
        '
        'SortByPrimaryLayerToolStripMenuItem
        '
        Me.SortByPrimaryLayerToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.arrow_up
        Me.SortByPrimaryLayerToolStripMenuItem.Name = "SortByPrimaryLayerToolStripMenuItem"
        Me.SortByPrimaryLayerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SortByPrimaryLayerToolStripMenuItem.Text = "Sort by Primary Layer"
        '
        'SoryBySecondaryLayerToolStripMenuItem
        '
        Me.SoryBySecondaryLayerToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.arrow_up
        Me.SoryBySecondaryLayerToolStripMenuItem.Name = "SoryBySecondaryLayerToolStripMenuItem"
        Me.SoryBySecondaryLayerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.SoryBySecondaryLayerToolStripMenuItem.Text = "Sort by Secondary Layer"
        '
        'DisplayOptionsToolStripMenuItem
        '
        Me.DisplayOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AirwayNameToolStripMenuItem, Me.ItemNameToolStripMenuItem, Me.ElevationToolStripMenuItem, Me.LayerToolStripMenuItem})
        Me.DisplayOptionsToolStripMenuItem.Name = "DisplayOptionsToolStripMenuItem"
        Me.DisplayOptionsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DisplayOptionsToolStripMenuItem.Text = "Display Options"
        '
        'AirwayNameToolStripMenuItem
        '
        Me.AirwayNameToolStripMenuItem.CheckOnClick = True
        Me.AirwayNameToolStripMenuItem.Name = "AirwayNameToolStripMenuItem"
        Me.AirwayNameToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.AirwayNameToolStripMenuItem.Text = "Airway Name"
        '
        'ItemNameToolStripMenuItem
        '
        Me.ItemNameToolStripMenuItem.CheckOnClick = True
        Me.ItemNameToolStripMenuItem.Name = "ItemNameToolStripMenuItem"
        Me.ItemNameToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ItemNameToolStripMenuItem.Text = "Item Name"
        '
        'ElevationToolStripMenuItem
        '
        Me.ElevationToolStripMenuItem.CheckOnClick = True
        Me.ElevationToolStripMenuItem.Name = "ElevationToolStripMenuItem"
        Me.ElevationToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ElevationToolStripMenuItem.Text = "Elevation"
        '
        'LayerToolStripMenuItem
        '
        Me.LayerToolStripMenuItem.CheckOnClick = True
        Me.LayerToolStripMenuItem.Name = "LayerToolStripMenuItem"
        Me.LayerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.LayerToolStripMenuItem.Text = "Layer"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectedDevicesOnlyToolStripMenuItem})
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'ConnectedDevicesOnlyToolStripMenuItem
        '
        Me.ConnectedDevicesOnlyToolStripMenuItem.CheckOnClick = True
        Me.ConnectedDevicesOnlyToolStripMenuItem.Name = "ConnectedDevicesOnlyToolStripMenuItem"
        Me.ConnectedDevicesOnlyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ConnectedDevicesOnlyToolStripMenuItem.Text = "Connect Devices Only"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ShowShadow = True
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(219, 6)
        '
        'OpenDeviceMonitorToolStripMenuItem
        '
        Me.OpenDeviceMonitorToolStripMenuItem.Name = "OpenDeviceMonitorToolStripMenuItem"
        Me.OpenDeviceMonitorToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OpenDeviceMonitorToolStripMenuItem.Text = "Open Device Monitor"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(219, 6)
        '
        'RunMacroToolStripMenuItem
        '
        Me.RunMacroToolStripMenuItem.Name = "RunMacroToolStripMenuItem"
        Me.RunMacroToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.RunMacroToolStripMenuItem.Text = "Run Macros"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(219, 6)
        '
        'ConfigureMacroToolStripMenuItem
        '
        Me.ConfigureMacroToolStripMenuItem.Name = "ConfigureMacroToolStripMenuItem"
        Me.ConfigureMacroToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigureMacroToolStripMenuItem.Text = "Configure Macros"
        '
        'NewMacroToolStripMenuItem
        '
        Me.NewMacroToolStripMenuItem.Name = "NewMacroToolStripMenuItem"
        Me.NewMacroToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.NewMacroToolStripMenuItem.Text = "New Macros"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(219, 6)
        '
        'DeleteMacroToolStripMenuItem
        '
        Me.DeleteMacroToolStripMenuItem.Name = "DeleteMacroToolStripMenuItem"
        Me.DeleteMacroToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.DeleteMacroToolStripMenuItem.Text = "Delete Macros"
        '
        'ModelExplorer
        '
        Me.AllowDrop = True
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "ModelExplorer"
        Me.Size = New System.Drawing.Size(191, 478)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DefaultToolTipController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExpandAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollapseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByPrimaryLayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoryBySecondaryLayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirwayNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElevationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectedDevicesOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents OpenDeviceMonitorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents RunMacroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ConfigureMacroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewMacroToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents DeleteMacroToolStripMenuItem As ToolStripMenuItem
End Class
