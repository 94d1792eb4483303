' A WinForms user control that lists model items in a DevExpress TreeList, chosen either by a
' PresetType or by an ExplorerCategory. A public LoadList overload builds a list of
' ExplorerItemDescription entries through ExportList and GetPresetList. It then passes that list
' to the private LoadList, which saves the current tree through SaveTreeView, runs InitTreeView
' and fills the tree with PopulateTreeHeader. DisplayOptions flags are what GetText takes when it
' builds an item's text. The constructor subscribes the control to the application's IdleEvent.
Imports VentsimObjects
Imports System.Drawing.Drawing2D
Imports VentsimObjects.Presets
Imports Newtonsoft.Json
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports VentsimSimulation

Public Class ModelExplorer
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The second way to pick items, next to PresetType. ExportList and the public LoadList each
    ''' have one overload per enum, and the category path goes through GetPresetList(category),
    ''' GetCategoryItem and GetCategoryName.
    ''' </summary>
    Public Enum ExplorerCategory
        RefugeBay
        FixedFlow
        FixedPressure
        Orifice
        Contaminants
        HeatSources
        ConnectSensors
    End Enum

    ''' <summary>
    ''' Boolean flags handed to ExplorerItemDescription.GetText when it builds an item's display
    ''' string. Every field starts False.
    ''' </summary>
    Public Class DisplayOptions
        Public AirwayName As Boolean
        Public ItemName As Boolean
        Public Elevation As Boolean
        Public PrimaryLayer As Boolean
        Public SecondaryLayer As Boolean
    End Class

    ''' <summary>
    ''' One entry of the lists returned by ExportList and GetPresetList and passed on to
    ''' PopulateTreeHeader. Reference fields such as sensors and macro start as Nothing, so code
    ''' that reads them must allow for entries where they were never set.
    ''' </summary>
    Public Class ExplorerItemDescription
        Public Name As String
        Public Elevation As Single
        Public layerDescription As String
        Public sensors As List(Of Integer)
        Public sensorGuid As Guid
        Public Color As Color
        Public transferType As Integer
        Public macro As ConnectMacro
        Public RenameWithConnectDeviceName As Boolean = False
        Public Function GetText(options As DisplayOptions) As String

        End Function
    End Class

    ''' <summary>
    ''' The shape GetPresetInfo returns: a name plus two lists for sensors, one of strings and one
    ''' of integers.
    ''' </summary>
    Public Class PresetInfo
        Public name As String
        Public sensorNames As List(Of String)
        Public sensors As List(Of Integer)
    End Class

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls, including TreeList1,
    ''' exist before any idle callback can reach this control.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler MyApplication.application.IdleEvent, AddressOf OnApplicationIdle
    End Sub

    Protected Sub OnApplicationIdle(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub RefreshTreeList()

    End Sub

    Dim loaded As Boolean

    Private Sub ToolTipController1_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs)

    End Sub

    Private Sub TreeList1_CustomNodeCellEdit(sender As Object, e As DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs)

    End Sub

    ''' <summary>
    ''' The public way to get the raw item list without touching the tree. It hands the preset type
    ''' and model straight to the private GetPresetList overload for PresetType.
    ''' </summary>
    Public Function ExportList(presetType As PresetType, ByRef model As VentSimModel) As List(Of ExplorerItemDescription)
        'always export all presets
        Return Me.GetPresetList(presetType, model)
    End Function

    ''' <summary>
    ''' Same as the PresetType overload, but it resolves to the GetPresetList overload that takes an
    ''' ExplorerCategory. Overloads are chosen by which enum type the caller passes.
    ''' </summary>
    Public Function ExportList(category As ExplorerCategory, ByRef model As VentSimModel) As List(Of ExplorerItemDescription)
        'always export all presets
        Return Me.GetPresetList(category, model)
    End Function

    Public Sub LoadModel()

    End Sub

    Public Sub RaiseMacrosUpdated()

    End Sub

    Private Sub UpdateSorting(primaryLayer As Boolean, secondaryLayer As Boolean)

    End Sub

    Public Sub ExpandFirstItem()

    End Sub
    Private expandFirstItemClick As Boolean

    ''' <summary>
    ''' Builds the list from the given model. The private call is then given MyApplication.model and
    ''' Me.TreeList1, not the model and treeView arguments, so the tree that gets saved and
    ''' reinitialised is this control's TreeList1. connectedDevice is passed on unchanged.
    ''' </summary>
    Public Sub LoadList(description As String, presetType As PresetType, ByRef model As VentSimModel, ByRef treeView As TreeList, Optional ByVal connectedDevice As Boolean = False)
        Dim presetList = Me.ExportList(presetType, model)
        LoadList(description, presetList, MyApplication.model, Me.TreeList1, connectedDevice)
    End Sub

    ''' <summary>
    ''' Same flow as the PresetType overload, with the list built by category. The private call
    ''' again receives MyApplication.model and Me.TreeList1.
    ''' </summary>
    Public Sub LoadList(description As String, explorerCategory As ExplorerCategory, ByRef model As VentSimModel, ByRef treeView As TreeList, Optional ByVal connectedDevice As Boolean = False)
        Dim presetList = Me.ExportList(explorerCategory, model)
        LoadList(description, presetList, MyApplication.model, Me.TreeList1, connectedDevice)
    End Sub

    ''' <summary>
    ''' The order matters: the tree is saved before InitTreeView runs on it, so SaveTreeView sees
    ''' the tree as it was before this reload.
    ''' </summary>
    Private Sub LoadList(description As String, ByRef presetList As List(Of ExplorerItemDescription), ByRef model As VentSimModel, ByRef treeView As TreeList, connectedDevice As Boolean)
        SaveTreeView(MyApplication.model, Me.TreeList1)
        Me.InitTreeView(treeView)


        ' InitTreeView has already run at this point. A Nothing list therefore leaves the freshly
        ' initialised tree with PopulateTreeHeader skipped and the customization form left where
        ' it is.
        If presetList Is Nothing Then Exit Sub
        Me.PopulateTreeHeader(description, presetList, treeView)

        ' When the column customization form is open, it is placed against the right edge of the
        ' form hosting the tree, with the tops aligned. For example, a host form at X=100, Y=50
        ' that is 800 wide puts it at (900, 50).
        If Me.TreeList1.CustomizationForm Is Nothing = False Then
            Me.TreeList1.CustomizationForm.Location = New Point(Me.TreeList1.FindForm.Location.X + Me.TreeList1.FindForm.Width + 0, Me.TreeList1.FindForm.Location.Y)
        End If
    End Sub

    Dim headerNode As TreeListNode

    Private Sub PopulateTreeHeader(description As String, ByRef presetList As List(Of ExplorerItemDescription), ByRef treeView As TreeList)

    End Sub

    Private Sub AddItemNode(parentNode As TreeListNode, item As ExplorerItemDescription, ByRef treeView As TreeList)

    End Sub

    ''' <summary>
    ''' Friend, so other code in the same assembly can read and change it. It maps string keys to
    ''' tree nodes.
    ''' </summary>
    Friend sensorNodes As Dictionary(Of String, TreeListNode)


    Private Function _
        GetPresetList _
        (presetType As PresetType, ByRef model As VentSimModel) As List(Of ExplorerItemDescription)


    End Function

    Private Function _
        GetPresetList(category As ExplorerCategory, ByRef model As VentSimModel) As _
        List(Of ExplorerItemDescription)


    End Function

    Private treeEventHandler As EventHandler

    Private Function _
        GetAirwayPresetItems(presetType As PresetType, ByRef model As VentSimModel, ByRef airway As Airway) _
        As List(Of ExplorerItemDescription)


    End Function

    Private Function _
        GetCategoryItem(category As ExplorerCategory, ByRef model As VentSimModel, ByRef airway As Airway) _
        As ExplorerItemDescription

    End Function

    Private Function CreateItem(itemName As String, ByRef model As VentSimModel, ByRef airway As Airway) _
        As _
        ExplorerItemDescription


    End Function

    Private Function _
        GetPresetInfo(presetType As PresetType, ByRef model As VentSimModel, ByRef airway As Airway) _
        As PresetInfo

    End Function

    Private Function _
        GetCategoryName(category As ExplorerCategory, ByRef model As VentSimModel, ByRef airway As Airway) _
        As _
        String

    End Function

    Private Function GetSensorName(sensorGuid As Guid) As String

    End Function

#Region "FilterEvents"



    Dim filterPending As Boolean
    Dim lastFilterChange As DateTime

    Private Sub OnFilterChanged(sender As Object, e As EventArgs)

    End Sub

    Public Sub InitTreeView(ByRef treeView As TreeList)


    End Sub

    Private Sub ConfigureTreeView(ByRef treeView As TreeList)


    End Sub

    Private Sub OnFilterTimerTick(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Maps a Guid to a String, the same key and result types as GetSensorName.
    ''' </summary>
    Dim sensorNameCache As Dictionary(Of Guid, String)

    Private treeColumn1 As TreeListColumn
    Private treeColumn2 As TreeListColumn
    Private treeColumn3 As TreeListColumn
    Private treeColumn4 As TreeListColumn

    Private Sub SelectAirway(selectedAirway As VentsimObjects.Airway)

    End Sub

    Private Sub ExpandAll_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub CollapseAll_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SortByPrimaryLayer_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SortBySecondaryLayer_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub AirwayNameOption_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ItemNameOption_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ElevationOption_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LayerOption_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ConnectedDevicesOnly_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub OpenDeviceMonitor_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ShowOptions_Changed(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Starts as Nothing until something assigns it, so code that reads it must handle the unset
    ''' case.
    ''' </summary>
    Private currentDisplayOptions As DisplayOptions

    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As FocusedNodeChangedEventArgs)

    End Sub

#End Region

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub RunMacro_Click(sender As Object, e As EventArgs)


    End Sub

    Public Event MacrosUpdated As EventHandler

    Private configureMacroForm As ConfigureMacro

    Private Function GetConfigureMacroForm() As ConfigureMacro


    End Function

    Private Sub ConfigureMacro_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub NewMacro_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub DeleteMacro_Click(sender As Object, e As EventArgs)

    End Sub
End Class
