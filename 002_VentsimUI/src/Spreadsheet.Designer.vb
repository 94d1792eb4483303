<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Spreadsheet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Spreadsheet))
        Me.SheetContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAirwayContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gridControl = New DevExpress.XtraGrid.GridControl()
        Me.gridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CopySelectedContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuPrintSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshSelectedAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAirwayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu = New VentsimUI.MenuStripEx()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.cmbSavedViews = New System.Windows.Forms.ToolStripComboBox()
        Me.btnSaveSavedView = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshSpreadSheet = New System.Windows.Forms.ToolStripButton()
        Me.btnTakeAPicture = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnDeleteSavedView = New System.Windows.Forms.ToolStripButton()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllAirwaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuExportToExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFilterByFan = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFilterByResistance = New System.Windows.Forms.ToolStripMenuItem()
        Me.SheetContextMenu.SuspendLayout()
        CType(Me.gridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMenu.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SheetContextMenu
        '
        Me.SheetContextMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SheetContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditContextMenuItem, Me.ShowContextMenuItem, Me.ToolStripMenuItem2, Me.CopyContextMenuItem, Me.ToolStripMenuItem3, Me.SelectAllContextMenuItem, Me.SelectAirwayContextMenuItem})
        Me.SheetContextMenu.Name = "SheetContextMenu"
        resources.ApplyResources(Me.SheetContextMenu, "SheetContextMenu")
        '
        'EditContextMenuItem
        '
        Me.EditContextMenuItem.Image = Global.VentsimUI.My.Resources.Resources.edit_fan1
        Me.EditContextMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditContextMenuItem.Name = "EditContextMenuItem"
        resources.ApplyResources(Me.EditContextMenuItem, "EditContextMenuItem")
        '
        'ShowContextMenuItem
        '
        Me.ShowContextMenuItem.Name = "ShowContextMenuItem"
        resources.ApplyResources(Me.ShowContextMenuItem, "ShowContextMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'CopyContextMenuItem
        '
        Me.CopyContextMenuItem.Image = Global.VentsimUI.My.Resources.Resources.Copy
        Me.CopyContextMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyContextMenuItem.Name = "CopyContextMenuItem"
        Me.CopyContextMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        resources.ApplyResources(Me.CopyContextMenuItem, "CopyContextMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'SelectAllContextMenuItem
        '
        Me.SelectAllContextMenuItem.Name = "SelectAllContextMenuItem"
        resources.ApplyResources(Me.SelectAllContextMenuItem, "SelectAllContextMenuItem")
        '
        'SelectAirwayContextMenuItem
        '
        Me.SelectAirwayContextMenuItem.Name = "SelectAirwayContextMenuItem"
        resources.ApplyResources(Me.SelectAirwayContextMenuItem, "SelectAirwayContextMenuItem")
        '
        'gridControl
        '
        resources.ApplyResources(Me.gridControl, "gridControl")
        Me.gridControl.MainView = Me.gridView
        Me.gridControl.Name = "gridControl"
        Me.gridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridView})
        '
        'gridView
        '
        Me.gridView.GridControl = Me.gridControl
        Me.gridView.Name = "gridView"
        '
        'CopySelectedContextMenuItem
        '
        Me.CopySelectedContextMenuItem.Image = Global.VentsimUI.My.Resources.Resources.Copy
        Me.CopySelectedContextMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopySelectedContextMenuItem.Name = "CopySelectedContextMenuItem"
        resources.ApplyResources(Me.CopySelectedContextMenuItem, "CopySelectedContextMenuItem")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem, Me.ToolStripMenuItem7, Me.MenuPrintSetup, Me.MenuPrintPreview, Me.MenuPrint, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'MenuPrintSetup
        '
        Me.MenuPrintSetup.Name = "MenuPrintSetup"
        resources.ApplyResources(Me.MenuPrintSetup, "MenuPrintSetup")
        '
        'MenuPrintPreview
        '
        Me.MenuPrintPreview.Name = "MenuPrintPreview"
        resources.ApplyResources(Me.MenuPrintPreview, "MenuPrintPreview")
        '
        'MenuPrint
        '
        Me.MenuPrint.Name = "MenuPrint"
        resources.ApplyResources(Me.MenuPrint, "MenuPrint")
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        resources.ApplyResources(Me.toolStripSeparator2, "toolStripSeparator2")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Image = Global.VentsimUI.My.Resources.Resources.EditFanProperties
        Me.EditMenuItem.Name = "EditMenuItem"
        resources.ApplyResources(Me.EditMenuItem, "EditMenuItem")
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.refresh
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        resources.ApplyResources(Me.RefreshToolStripMenuItem, "RefreshToolStripMenuItem")
        '
        'RefreshSelectedAirwaysToolStripMenuItem
        '
        Me.RefreshSelectedAirwaysToolStripMenuItem.Name = "RefreshSelectedAirwaysToolStripMenuItem"
        resources.ApplyResources(Me.RefreshSelectedAirwaysToolStripMenuItem, "RefreshSelectedAirwaysToolStripMenuItem")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.Image = Global.VentsimUI.My.Resources.Resources.edit_fan1
        Me.EditToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        resources.ApplyResources(Me.EditToolStripMenuItem1, "EditToolStripMenuItem1")
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        resources.ApplyResources(Me.ShowToolStripMenuItem, "ShowToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'CopyAllToolStripMenuItem
        '
        Me.CopyAllToolStripMenuItem.Image = Global.VentsimUI.My.Resources.Resources.Copy
        Me.CopyAllToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        resources.ApplyResources(Me.CopyAllToolStripMenuItem, "CopyAllToolStripMenuItem")
        Me.CopyAllToolStripMenuItem.Name = "CopyAllToolStripMenuItem"
        '
        'CopyToolStripMenuItem
        '
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        '
        'CopyImageToolStripMenuItem
        '
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        resources.ApplyResources(Me.CopyImageToolStripMenuItem, "CopyImageToolStripMenuItem")
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        resources.ApplyResources(Me.toolStripSeparator4, "toolStripSeparator4")
        '
        'SelectAirwayToolStripMenuItem
        '
        Me.SelectAirwayToolStripMenuItem.Name = "SelectAirwayToolStripMenuItem"
        resources.ApplyResources(Me.SelectAirwayToolStripMenuItem, "SelectAirwayToolStripMenuItem")
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        resources.ApplyResources(Me.SelectToolStripMenuItem, "SelectToolStripMenuItem")
        '
        'DataOptionsToolStripMenuItem
        '
        Me.DataOptionsToolStripMenuItem.Name = "DataOptionsToolStripMenuItem"
        resources.ApplyResources(Me.DataOptionsToolStripMenuItem, "DataOptionsToolStripMenuItem")
        '
        'ToolStripMenu
        '
        Me.ToolStripMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripMenu, "ToolStripMenu")
        Me.ToolStripMenu.Name = "ToolStripMenu"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbSavedViews, Me.btnSaveSavedView, Me.btnRefreshSpreadSheet, Me.btnTakeAPicture, Me.ToolStripLabel1, Me.btnDeleteSavedView})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'cmbSavedViews
        '
        Me.cmbSavedViews.Items.AddRange(New Object() {resources.GetString("cmbSavedViews.Items")})
        Me.cmbSavedViews.Name = "cmbSavedViews"
        resources.ApplyResources(Me.cmbSavedViews, "cmbSavedViews")
        '
        'btnSaveSavedView
        '
        Me.btnSaveSavedView.Image = Global.VentsimUI.My.Resources.Resources.disk_blue
        Me.btnSaveSavedView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveSavedView.Name = "btnSaveSavedView"
        resources.ApplyResources(Me.btnSaveSavedView, "btnSaveSavedView")
        '
        'btnRefreshSpreadSheet
        '
        Me.btnRefreshSpreadSheet.Image = Global.VentsimUI.My.Resources.Resources.refresh
        Me.btnRefreshSpreadSheet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefreshSpreadSheet.Name = "btnRefreshSpreadSheet"
        resources.ApplyResources(Me.btnRefreshSpreadSheet, "btnRefreshSpreadSheet")
        '
        'btnTakeAPicture
        '
        Me.btnTakeAPicture.Image = Global.VentsimUI.My.Resources.Resources.Copy
        Me.btnTakeAPicture.Name = "btnTakeAPicture"
        resources.ApplyResources(Me.btnTakeAPicture, "btnTakeAPicture")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'btnDeleteSavedView
        '
        Me.btnDeleteSavedView.Image = Global.VentsimUI.My.Resources.Resources.remove2
        Me.btnDeleteSavedView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteSavedView.Name = "btnDeleteSavedView"
        resources.ApplyResources(Me.btnDeleteSavedView, "btnDeleteSavedView")
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        resources.ApplyResources(Me.SelectAllToolStripMenuItem1, "SelectAllToolStripMenuItem1")
        '
        'SelectAllAirwaysToolStripMenuItem
        '
        Me.SelectAllAirwaysToolStripMenuItem.Name = "SelectAllAirwaysToolStripMenuItem"
        resources.ApplyResources(Me.SelectAllAirwaysToolStripMenuItem, "SelectAllAirwaysToolStripMenuItem")
        '
        'ToolStripMenuExportToExcel
        '
        Me.ToolStripMenuExportToExcel.Image = Global.VentsimUI.My.Resources.Resources.Excel
        Me.ToolStripMenuExportToExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuExportToExcel.Name = "ToolStripMenuExportToExcel"
        Me.ToolStripMenuExportToExcel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        resources.ApplyResources(Me.ToolStripMenuExportToExcel, "ToolStripMenuExportToExcel")
        '
        'menuFilterByFan
        '
        Me.menuFilterByFan.Name = "menuFilterByFan"
        resources.ApplyResources(Me.menuFilterByFan, "menuFilterByFan")
        '
        'menuFilterByResistance
        '
        Me.menuFilterByResistance.Name = "menuFilterByResistance"
        resources.ApplyResources(Me.menuFilterByResistance, "menuFilterByResistance")
        '
        'Spreadsheet
        '
        resources.ApplyResources(Me, "$this")
        Me.ContextMenuStrip = Me.SheetContextMenu
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.gridControl)
        Me.Name = "Spreadsheet"
        Me.SheetContextMenu.ResumeLayout(False)
        CType(Me.gridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SheetContextMenu As ContextMenuStrip
    Friend WithEvents EditContextMenuItem As ToolStripMenuItem
    Friend WithEvents ShowContextMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents CopyContextMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents SelectAllContextMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAirwayContextMenuItem As ToolStripMenuItem
    Friend WithEvents gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CopySelectedContextMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripSeparator
    Friend WithEvents MenuPrintSetup As ToolStripMenuItem
    Friend WithEvents MenuPrintPreview As ToolStripMenuItem
    Friend WithEvents MenuPrint As ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EditMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshSelectedAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripSeparator
    Friend WithEvents EditToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents CopyAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As ToolStripSeparator
    Friend WithEvents SelectAirwayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataOptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenu As MenuStripEx
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents cmbSavedViews As ToolStripComboBox
    Friend WithEvents btnSaveSavedView As ToolStripButton
    Friend WithEvents btnRefreshSpreadSheet As ToolStripButton
    Friend WithEvents btnTakeAPicture As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents btnDeleteSavedView As ToolStripButton
    Friend WithEvents SelectAllToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SelectAllAirwaysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuExportToExcel As ToolStripMenuItem
    Friend WithEvents menuFilterByFan As ToolStripMenuItem
    Friend WithEvents menuFilterByResistance As ToolStripMenuItem
End Class
