' Lets the user browse mining fans in a tree list and merges fan data into it beneath a root node
' chosen by region. The constructor stores the region and API helper, builds a per-instance tag,
' and hides the region picker. PopulateTreeViewAsync fetches the fans, finds the root node for the
' region, then updates the rows that match each fan or appends a new child row. A cell-style
' handler bolds non-numeric Model, DuctSize and Wheel cells. LookupMiningFanAsync logs a failed
' call and moves on, except for stack-overflow and access-violation errors, which it rethrows.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports RecommendFan


Public Class AddDefinedMibeviaFan
    ''' <summary>
    ''' One logger per class, shared by all instances; LookupMiningFanAsync writes API errors to it.
    ''' </summary>
    Private Shared ReadOnly Logger As NLog.Logger = NLog.LogManager.GetCurrentClassLogger()

    ''' <summary>
    ''' The API implementation used to import fans
    ''' </summary>
    Private ReadOnly _FanApi As ApiFanImportUtility

    ''' <summary>
    ''' Set if the fan was added successfully
    ''' </summary>
    Public Property FanAdded As Boolean = True

    Private ReadOnly _tag As String
    Private ReadOnly _syncRoot = New Object
    Private ReadOnly _globalLock As Object
    ''' <summary>
    ''' While True, cmbRegion_SelectedIndexChanged does not call MarkAsChanged, so changes the code
    ''' makes itself are not counted as user edits.
    ''' </summary>
    Private _isLoading As Boolean
    Private ReadOnly _parentStatusMessageSource As String
    Private ReadOnly _region As String
    Private ReadOnly _condition As String
    Private _isChanged As Boolean
    Private ReadOnly _productCodes As String()
    Private ReadOnly _productRanges As String()

    ''' <summary>
    ''' The two fonts are shared, so the style handler reuses them on every paint instead of
    ''' creating new ones.
    ''' </summary>
    Private Shared ReadOnly _boldCellFont As New Font("Tahoma", 10, FontStyle.Bold)
    Private Shared ReadOnly _regularCellFont As New Font("Tahoma", 10, FontStyle.Regular)

    Public Sub New(region As String)

        ' This call is required.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Icon = My.Resources.VentsimIcon
        _FanApi = New ApiFanImportUtility()

        ' The tag joins the form's full type name with the Id from ToolBox.GetProcessor().
        Me._tag = Me.GetType().FullName + ToolBox.GetProcessor().Id
        Me._globalLock = New Object

        Me._parentStatusMessageSource = "Connect to API"

        Me._region = region
        Me._condition = "Import New"

        Me.Text = "Fan Library Explorer"
        Me.cmbRegion.Visible = False
        Me.lblRegion.Visible = False
        Me.lblSpecifyFan.Text = "Specify the conditions to recommend improved fans."
    End Sub

    Private Async Sub Fetch_Click(sender As Object, e As EventArgs) Handles OK_button.Click
    End Sub
    Private Async Sub Clear_Click(sender As Object, e As EventArgs) Handles btn_Clear.Click
        Await Reset_TreeView()
    End Sub

    Private Async Function Reset_TreeView() As Task
    End Function

    Private Async Function PopulateTreeViewAsync() As Task
        ' The fans are fetched before the root is looked up, so a region with no root still waits
        ' for the fetch and then exits.
        Dim miningFans = Await GetMiningFansAsync()

        Dim rootNode As TreeListNode

        ' A region that matches no case leaves rootNode as Nothing, and the guard below then ends
        ' the method.
        Select Case Me._region
            Case "Australia"
                rootNode = Me.TreeList.FindNodeByFieldValue("model", "Capella")
            Case "UK"
                rootNode = Me.TreeList.FindNodeByFieldValue("model", "Aquila")
            Case "South Africa"
                rootNode = Me.TreeList.FindNodeByFieldValue("model", "Amitruk")
            Case "USA"
                rootNode = Me.TreeList.FindNodeByFieldValue("model", "Aerodyne")
            Case "Canada"
                rootNode = Me.TreeList.FindNodeByFieldValue("model", "Vortec")
        End Select

        ' Exit if there is nothing to do 
        If miningFans Is Nothing OrElse rootNode Is Nothing Then Return

        ' Fans are handled in ascending wheel diameter, so new rows are appended in that order.
        ' For example, a 1.2 wheel comes before a 1.8 wheel.
        For Each f In miningFans.OrderBy(Function(fan) fan.WheelDiametre)
            Dim existingNodes As TreeListNode() =
                Me.TreeList.FindNodes(Function(n)
                                          ' A node matches only when all six cells equal the fan's
                                          ' values. Speed is compared after CInt rounding, so a
                                          ' speed of 1480.6 matches a cell holding 1481.
                                          Return (
                                              GetNodeCellData(n, "Model") = f.Model AndAlso
                                              GetNodeCellData(n, "Wheel") = f.WheelDiametre AndAlso
                                              GetNodeCellData(n, "Performance") = f.Performance AndAlso
                                              GetNodeCellData(n, "Speed") = CInt(f.Speed) AndAlso
                                              GetNodeCellData(n, "Power") = f.PowerCategory AndAlso
                                              GetNodeCellData(n, "Efficiency") = f.Efficiency
                                          )
                                      End Function)

            If existingNodes IsNot Nothing Then
                For Each existingNode As TreeListNode In existingNodes
                    Me.TreeList.SetNodeCellData(existingNode, "SpeedReverse", f.ReverseSpeed)
                    Me.TreeList.SetNodeCellData(existingNode, "Volume", f.Speed)

                    Me.TreeList.SetNodeCellData(existingNode, "DuctSize", f.Model)
                Next

                ' If no node matched, FindNodes gives an empty array and the fan is appended. If
                ' any node matched, those nodes were updated and no new row is added, so the fan
                ' is not listed twice.
                If existingNodes.Count <> 0 Then
                    Continue For
                End If
            End If

            ' A data-less child is appended under the region root, and its cells are filled one by
            ' one below.
            Dim newRow = Me.TreeList.AppendNode(Nothing, rootNode)

            Me.TreeList.SetNodeCellData(newRow, "Model", f.Model)
            Me.TreeList.SetNodeCellData(newRow, "Wheel", f.WheelDiametre)
            Me.TreeList.SetNodeCellData(newRow, "Performance", f.Performance)
            Me.TreeList.SetNodeCellData(newRow, "Volume", f.Speed)
            Me.TreeList.SetNodeCellData(newRow, "Speed", f.Speed)
            Me.TreeList.SetNodeCellData(newRow, "SpeedReverse", f.ReverseSpeed)
            Me.TreeList.SetNodeCellData(newRow, "Efficiency", f.Efficiency)
            Me.TreeList.SetNodeCellData(newRow, "Power", f.PowerCategory)
        Next
    End Function


    Private Async Function GetMiningFansAsync() As Task(Of List(Of MiningFan))
        Return Nothing
    End Function

    Private Function GetNodeCellData(node As TreeListNode, fieldName As String) As Object
        Return Nothing
    End Function


    ''' <summary>
    ''' Each cell is styled as it paints. Both branches set a font, so every cell in these columns
    ''' gets one explicitly. For example, a Wheel of "450" shows regular and "n/a" shows bold.
    ''' </summary>
    Private Sub TreeList_GetCustomNodeCellStyle(sender As Object, e As GetCustomNodeCellStyleEventArgs) Handles TreeList.NodeCellStyle
        Dim node As TreeListNode = e.Node

        Select Case e.Column.FieldName
            Case "Model"
                If Not IsNumeric(node.GetValue("Model")) Then
                    e.Appearance.Font = _boldCellFont
                Else
                    ' Resetting to normal font if not bold
                    e.Appearance.Font = _regularCellFont
                End If
            Case "DuctSize"
                If Not IsNumeric(node.GetValue("DuctSize")) Then
                    e.Appearance.Font = _boldCellFont
                Else
                    ' Resetting to normal font if not bold
                    e.Appearance.Font = _regularCellFont
                End If
            Case "Wheel"
                If Not IsNumeric(node.GetValue("Wheel")) Then
                    e.Appearance.Font = _boldCellFont
                Else
                    ' Resetting to normal font if not bold
                    e.Appearance.Font = _regularCellFont
                End If
        End Select
    End Sub


    Private Sub UpdateFanView()
        ' CloseEditor ends any active in-place cell edit in the tree list.
        Me.TreeList.CloseEditor()
    End Sub

    Private Function ParseFloatArray(text As String) As Single()
        Return Nothing
    End Function

    Private Function CreateFloatArray(value As Single) As Single()
        Return Nothing
    End Function

    Private Async Sub cmbRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRegion.SelectedIndexChanged
        ' Only changes the user makes, outside loading, flag the form as changed.
        If Not Me._isLoading Then
            MarkAsChanged()
        End If
    End Sub

    ''' <summary>
    ''' Each tuple pairs an API with one request, the same pair LookupMiningFanAsync takes.
    ''' </summary>
    Private Function ListMiningFans() As List(Of Tuple(Of IFanApi, ISingleFanRequest))
        Dim requests As New List(Of Tuple(Of IFanApi, ISingleFanRequest))

        Return requests

    End Function

    Private Async Function LoadMiningFansAsync() As Task
    End Function

    Private Async Function LookupMiningFanAsync(api As IFanApi, request As ISingleFanRequest) As Task

        Dim response As ISingleFanResponse
        ' Stack-overflow and access-violation errors are rethrown by the first filter. Every other
        ' exception is logged and the method returns without using a response.
        Try
            response = Await api.GetSingleFanPerformanceAsync(request)
        Catch _
            ex As Exception When TypeOf (ex) Is StackOverflowException OrElse
                                   TypeOf (ex) Is AccessViolationException
            Throw
        Catch ex As Exception
            Logger.Error(ex)
            Return
        End Try
    End Function

    Private Sub Callback_Clicked(sender As Object, e As EventArgs)
        ' The model name is taken from the sender's ToString result, and the helper checks whether
        ' it names an existing imported folder.
        Dim selectedModel As String = sender.ToString

        If _FanApi.IsExistingImportedFolder(selectedModel) Then
        End If
    End Sub


    Private Sub ShowLoading(sender As Object, e As EventArgs)
        ' Showing the loading state also flags the form as changed.
        MarkAsChanged()
    End Sub

    Private Sub OnClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

End Class
