''' <summary>
''' The menus, toolbar images and panels that clsLicenseMenus shows, hides, enables and disables
''' by licence status.
''' </summary>
Partial Public Class frmMainForm

    ''' <summary>
    ''' Each item is created and placed by InitializeLicenceMenus, which the constructor runs right
    ''' after InitializeComponent, so these fields stay Nothing until then. Being WithEvents, any
    ''' Handles clause on them binds to whichever instance is assigned.
    ''' </summary>
    Friend WithEvents mnuFileNewFromADBD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNewLongWall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportWizard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportWizard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportSTL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinkedProjects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditPasteSpecial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditFindFire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuEditCAC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewDesignPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewEnvironmentPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSimulationPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewDuctSpacing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewCloud As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView3DInSeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView3DErrors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewInSituStress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInSituStressAdjust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGlobalEditor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLongwallStartEditor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CartsAndChains As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrimaryFans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSecondaryFans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHeaterSplitters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBooster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOniDirectionalRegulator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTwoDirectionalRegulator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAirDoor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolBar_Connect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolBar_AddFavourite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolBar_RemoveFavourite As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The acmnu items go into the designs tree context menu, not the main menus, so an entry can
    ''' appear twice (Export STL, Duct Spacing, Linked Project), once in each place, as separate
    ''' items that each need their own state set.
    ''' </summary>
    Friend WithEvents acmnuImportSurveys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuFileImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuFileImportMAP3D As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuFileImportCAD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuExportSTL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuLinkedProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuViewDuctSpacing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuAirIgnore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuLongwallHeadDropEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuInterpolateFan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuSubApproveSlidesDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents acmnuCreateVentRegPlan As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The designs tree and the context menu its items open.
    ''' </summary>
    Friend WithEvents trvDesigns As System.Windows.Forms.TreeView
    ''' <summary>
    ''' Built with the form's components container, so it registers itself there. It is not attached
    ''' to trvDesigns anywhere in this file.
    ''' </summary>
    Friend WithEvents acmnuDesignsTree As System.Windows.Forms.ContextMenuStrip

    ''' <summary>
    ''' The toolbar images clsLicenseMenus picks the connection image from.
    ''' </summary>
    Friend ilsToolbar As System.Windows.Forms.ImageList

    ''' <summary>
    ''' The toolbar by item index, and the index of its connect item.
    ''' </summary>
    Friend asToolbar As ToolbarImages
    ''' <summary>
    ''' Taken after the Connect item is appended, so it is that item's position behind whatever
    ''' InitializeComponent already put in SimStrip: with 5 items there first, Connect sits at 5.
    ''' The number is captured once and does not follow the item if others are later inserted before
    ''' it.
    ''' </summary>
    Friend idxConnect As Integer

    ''' <summary>
    ''' Created with only a name here; nothing in this file adds it to a parent control.
    ''' </summary>
    Friend WithEvents acmCompressToolBar As System.Windows.Forms.SplitContainer

    ''' <summary>
    ''' The accident items of the menu and of the insert context menu; each item's Tag holds the
    ''' VentsimBaseObject of its event.
    ''' </summary>
    Friend mnuAccident As New List(Of System.Windows.Forms.ToolStripMenuItem)
    ''' <summary>
    ''' Both lists start empty from their initializers. Nothing here fills them, so code that reads
    ''' an item's Tag as a VentsimBaseObject sees no items until something elsewhere adds them.
    ''' </summary>
    Friend acmnuInsertAccident As New List(Of System.Windows.Forms.ToolStripMenuItem)

    ''' <summary>
    ''' InitializeComponent must already have created _components, menuFile, menuEdit, menuView,
    ''' menuTools and SimStrip, or the first Add throws. Every item is appended after the designer's
    ''' items in the order written here. Nothing guards against a second call, which would create
    ''' and add a second set of items.
    ''' </summary>
    Private Sub InitializeLicenceMenus()
        ' A ContextMenuStrip given a container adds itself to it, so the menu's lifetime follows
        ' that container.
        Me.acmnuDesignsTree = New System.Windows.Forms.ContextMenuStrip(Me._components) With {.Name = "acmnuDesignsTree"}
        ' The tree is only created and named; it is not added to Me.Controls here.
        Me.trvDesigns = New System.Windows.Forms.TreeView() With {.Name = "trvDesigns"}
        ' The list starts with no images; the connection images it is meant to supply must be
        ' added before anything picks one by index.
        Me.ilsToolbar = New System.Windows.Forms.ImageList(Me._components)
        Me.acmCompressToolBar = New System.Windows.Forms.SplitContainer() With {.Name = "acmCompressToolBar"}
        ' Name is the key ToolStripItemCollection uses for lookup by string, so it matches the
        ' field name. Each item is created and added in adjacent steps, keeping creation order and
        ' menu order the same.
        Me.mnuFileNewFromADBD = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuFileNewFromADBD", .Text = "New From ADBD"}
        Me.menuFile.DropDownItems.Add(Me.mnuFileNewFromADBD)
        Me.mnuFileNewLongWall = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuFileNewLongWall", .Text = "New Long Wall"}
        Me.menuFile.DropDownItems.Add(Me.mnuFileNewLongWall)
        Me.mnuFileImportWizard = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuFileImportWizard", .Text = "Import Wizard"}
        Me.menuFile.DropDownItems.Add(Me.mnuFileImportWizard)
        Me.mnuFileExportWizard = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuFileExportWizard", .Text = "Export Wizard"}
        Me.menuFile.DropDownItems.Add(Me.mnuFileExportWizard)
        Me.mnuExportSTL = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuExportSTL", .Text = "Export STL"}
        Me.menuFile.DropDownItems.Add(Me.mnuExportSTL)
        Me.mnuLinkedProjects = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuLinkedProjects", .Text = "Linked Projects"}
        Me.menuFile.DropDownItems.Add(Me.mnuLinkedProjects)
        ' The Edit items follow the File items; each group goes to its own top-level menu.
        Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuEditCopy", .Text = "Copy"}
        Me.menuEdit.DropDownItems.Add(Me.mnuEditCopy)
        Me.mnuEditPasteSpecial = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuEditPasteSpecial", .Text = "Paste Special"}
        Me.menuEdit.DropDownItems.Add(Me.mnuEditPasteSpecial)
        Me.mnuEditFindFire = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuEditFindFire", .Text = "Find Fire"}
        Me.menuEdit.DropDownItems.Add(Me.mnuEditFindFire)
        Me.MnuEditCAC = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "MnuEditCAC", .Text = "CAC"}
        Me.menuEdit.DropDownItems.Add(Me.MnuEditCAC)
        ' These View items hold the ticks that CloseDesignPanel, CloseEnvironmentPanel and
        ' CloseFanPanel clear.
        Me.mnuViewDesignPanel = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewDesignPanel", .Text = "Design Panel"}
        Me.menuView.DropDownItems.Add(Me.mnuViewDesignPanel)
        Me.mnuViewEnvironmentPanel = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewEnvironmentPanel", .Text = "Environment Panel"}
        Me.menuView.DropDownItems.Add(Me.mnuViewEnvironmentPanel)
        Me.mnuViewSimulationPanel = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewSimulationPanel", .Text = "Simulation Panel"}
        Me.menuView.DropDownItems.Add(Me.mnuViewSimulationPanel)
        Me.mnuViewFan = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewFan", .Text = "Fan"}
        Me.menuView.DropDownItems.Add(Me.mnuViewFan)
        Me.mnuViewDuctSpacing = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewDuctSpacing", .Text = "Duct Spacing"}
        Me.menuView.DropDownItems.Add(Me.mnuViewDuctSpacing)
        Me.mnuViewCloud = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewCloud", .Text = "Cloud"}
        Me.menuView.DropDownItems.Add(Me.mnuViewCloud)
        Me.mnuView3DInSeam = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuView3DInSeam", .Text = "View3 D In Seam"}
        Me.menuView.DropDownItems.Add(Me.mnuView3DInSeam)
        Me.mnuView3DErrors = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuView3DErrors", .Text = "View3 D Errors"}
        Me.menuView.DropDownItems.Add(Me.mnuView3DErrors)
        Me.mnuViewInSituStress = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuViewInSituStress", .Text = "In Situ Stress"}
        Me.menuView.DropDownItems.Add(Me.mnuViewInSituStress)
        ' The In Situ Stress view item sits under View, while this adjust item goes under Tools.
        Me.mnuInSituStressAdjust = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuInSituStressAdjust", .Text = "In Situ Stress Adjust"}
        Me.menuTools.DropDownItems.Add(Me.mnuInSituStressAdjust)
        Me.mnuGlobalEditor = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuGlobalEditor", .Text = "Global Editor"}
        Me.menuTools.DropDownItems.Add(Me.mnuGlobalEditor)
        Me.mnuLongwallStartEditor = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuLongwallStartEditor", .Text = "Longwall Start Editor"}
        Me.menuTools.DropDownItems.Add(Me.mnuLongwallStartEditor)
        Me.CartsAndChains = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "CartsAndChains", .Text = "Carts And Chains"}
        Me.menuTools.DropDownItems.Add(Me.CartsAndChains)
        ' The fan and regulator items are all appended to Tools, one after another, in this order.
        Me.mnuPrimaryFans = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuPrimaryFans", .Text = "Primary Fans"}
        Me.menuTools.DropDownItems.Add(Me.mnuPrimaryFans)
        Me.mnuSecondaryFans = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuSecondaryFans", .Text = "Secondary Fans"}
        Me.menuTools.DropDownItems.Add(Me.mnuSecondaryFans)
        Me.mnuHeaterSplitters = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuHeaterSplitters", .Text = "Heater Splitters"}
        Me.menuTools.DropDownItems.Add(Me.mnuHeaterSplitters)
        Me.mnuBooster = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuBooster", .Text = "Booster"}
        Me.menuTools.DropDownItems.Add(Me.mnuBooster)
        Me.mnuOniDirectionalRegulator = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuOniDirectionalRegulator", .Text = "Oni Directional Regulator"}
        Me.menuTools.DropDownItems.Add(Me.mnuOniDirectionalRegulator)
        Me.mnuTwoDirectionalRegulator = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuTwoDirectionalRegulator", .Text = "Two Directional Regulator"}
        Me.menuTools.DropDownItems.Add(Me.mnuTwoDirectionalRegulator)
        Me.mnuAirDoor = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuAirDoor", .Text = "Air Door"}
        Me.menuTools.DropDownItems.Add(Me.mnuAirDoor)
        ' The three toolbar items go on SimStrip rather than a menu; Connect is the one whose
        ' index is recorded at the end.
        Me.mnuToolBar_Connect = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuToolBar_Connect", .Text = "Connect"}
        Me.SimStrip.Items.Add(Me.mnuToolBar_Connect)
        Me.mnuToolBar_AddFavourite = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuToolBar_AddFavourite", .Text = "Add Favourite"}
        Me.SimStrip.Items.Add(Me.mnuToolBar_AddFavourite)
        Me.mnuToolBar_RemoveFavourite = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "mnuToolBar_RemoveFavourite", .Text = "Remove Favourite"}
        Me.SimStrip.Items.Add(Me.mnuToolBar_RemoveFavourite)
        ' From here on, items are added to the designs tree context menu instead of the main
        ' menus.
        Me.acmnuImportSurveys = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuImportSurveys", .Text = "Import Surveys"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuImportSurveys)
        Me.acmnuFileImport = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuFileImport", .Text = "Import"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuFileImport)
        Me.acmnuFileImportMAP3D = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuFileImportMAP3D", .Text = "Import MAP3 D"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuFileImportMAP3D)
        Me.acmnuFileImportCAD = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuFileImportCAD", .Text = "Import CAD"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuFileImportCAD)
        Me.acmnuExportSTL = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuExportSTL", .Text = "Export STL"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuExportSTL)
        Me.acmnuLinkedProject = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuLinkedProject", .Text = "Linked Project"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuLinkedProject)
        Me.acmnuViewDuctSpacing = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuViewDuctSpacing", .Text = "Duct Spacing"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuViewDuctSpacing)
        Me.acmnuAirIgnore = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuAirIgnore", .Text = "Air Ignore"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuAirIgnore)
        Me.acmnuLongwallHeadDropEdit = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuLongwallHeadDropEdit", .Text = "Longwall Head Drop Edit"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuLongwallHeadDropEdit)
        Me.acmnuInterpolateFan = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuInterpolateFan", .Text = "Interpolate Fan"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuInterpolateFan)
        Me.acmnuSubApproveSlidesDelete = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuSubApproveSlidesDelete", .Text = "Sub Approve Slides Delete"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuSubApproveSlidesDelete)
        Me.acmnuCreateVentRegPlan = New System.Windows.Forms.ToolStripMenuItem() With {.Name = "acmnuCreateVentRegPlan", .Text = "Create Vent Reg Plan"}
        Me.acmnuDesignsTree.Items.Add(Me.acmnuCreateVentRegPlan)
        ' The wrapper keeps only a reference to SimStrip and reads its items when used, so it sees
        ' items added later too.
        Me.asToolbar = New ToolbarImages(Me.SimStrip)
        ' Must come after the Add above: before it, IndexOf finds no Connect item and returns -1,
        ' and any image lookup through asToolbar at that index would throw.
        Me.idxConnect = Me.SimStrip.Items.IndexOf(Me.mnuToolBar_Connect)
    End Sub

    ''' <summary>
    ''' Unticks the design panel's view item.
    ''' </summary>
    Public Sub CloseDesignPanel()
        ' Only the menu tick changes; this method does nothing to a panel itself.
        mnuViewDesignPanel.Checked = False
    End Sub

    ''' <summary>
    ''' Unticks the environment panel's view item.
    ''' </summary>
    Public Sub CloseEnvironmentPanel()
        ' As with the design panel, only the View item's check is cleared.
        mnuViewEnvironmentPanel.Checked = False
    End Sub

    ''' <summary>
    ''' Unticks the fan panel's view item.
    ''' </summary>
    Public Sub CloseFanPanel()
        ' Clears the Fan item under View; the panel's own state is left to its caller.
        mnuViewFan.Checked = False
    End Sub

End Class

''' <summary>
''' A toolbar's item images by item index.
''' </summary>
Public Class ToolbarImages
    ''' <summary>
    ''' Set once in the constructor, so the wrapper always points at the same toolbar.
    ''' </summary>
    Private ReadOnly _toolbar As ToolStrip

    ''' <summary>
    ''' The toolbar is not checked here; passing Nothing only fails later, with a
    ''' NullReferenceException on the first Image access.
    ''' </summary>
    Public Sub New(ByVal toolbar As ToolStrip)
        _toolbar = toolbar
    End Sub

    ''' <summary>
    ''' Index is a position in the toolbar's Items collection; a value outside 0 to Count - 1 throws
    ''' from the collection's indexer, in both get and set.
    ''' </summary>
    Public Property Image(ByVal index As Integer) As Image
        Get
            ' Reads the current collection each time, so after an item is inserted or removed the
            ' same index can name a different item.
            Return _toolbar.Items(index).Image
        End Get
        Set(ByVal value As Image)
            ' The Image object is assigned to the item as given, so the toolbar item and the
            ' caller refer to the same Image instance.
            _toolbar.Items(index).Image = value
        End Set
    End Property
End Class
