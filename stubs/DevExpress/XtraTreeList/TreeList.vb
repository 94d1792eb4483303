' Stands in for DevExpress.XtraTreeList.TreeList: a tree whose nodes hold one value per column,
' here a Windows Forms TreeView of TreeListNodes. A node's text shows its values; the style a
' NodeCellStyle handler gives a node's cells colours the node.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Class TreeListOptionsPrint
        Public Property AutoRowWidth As Boolean = True
        Public Property ExpandAllNodes As Boolean = True
        Public Property PrintPreview As Boolean
    End Class

    Public Class TreeListOptionsView
        Private ReadOnly _owner As TreeView

        Friend Sub New(owner As TreeView)
            _owner = owner
        End Sub

        ''' <summary>Whether each node shows a check box.</summary>
        Public Property ShowCheckBoxes As Boolean
            Get
                Return _owner.CheckBoxes
            End Get
            Set(value As Boolean)
                _owner.CheckBoxes = value
            End Set
        End Property
    End Class

    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize

        Private ReadOnly _columns As New TreeListColumnCollection()
        Private ReadOnly _optionsPrint As New TreeListOptionsPrint()
        Private _optionsView As TreeListOptionsView

        Public Event NodeCellStyle As EventHandler(Of GetCustomNodeCellStyleEventArgs)

        Public Sub New()
            HideSelection = False
            AddHandler _columns.CollectionChanged, Sub(s, e) RefreshAllNodes()
        End Sub

        Public ReadOnly Property Columns As TreeListColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property OptionsPrint As TreeListOptionsPrint
            Get
                Return _optionsPrint
            End Get
        End Property

        Public ReadOnly Property OptionsView As TreeListOptionsView
            Get
                If _optionsView Is Nothing Then _optionsView = New TreeListOptionsView(Me)
                Return _optionsView
            End Get
        End Property

        ''' <summary>The column chooser form; this tree list opens none.</summary>
        Public ReadOnly Property CustomizationForm As Form
            Get
                Return Nothing
            End Get
        End Property

        Public Sub SetFocusedNode(node As TreeListNode)
            SelectedNode = node
        End Sub

        ''' <summary>
        ''' Adds a node under parentNode (Nothing: at the root). nodeData is either the values in
        ''' column order, whose node keeps record as its data object, or a data object whose fields
        ''' fill the columns.
        ''' </summary>
        Public Function AppendNode(nodeData As Object, parentNode As TreeListNode, Optional record As Object = Nothing) As TreeListNode
            Dim node As New TreeListNode()
            Dim values = TryCast(nodeData, Object())
            If values IsNot Nothing Then
                node.DataRecord = record
                node.SetValues(values)
            ElseIf nodeData IsNot Nothing Then
                node.DataRecord = nodeData
                node.SetValues(_columns.Select(Function(c) TreeListNode.ReadRecordField(nodeData, c.FieldName)))
            End If
            If parentNode Is Nothing Then
                Nodes.Add(node)
            Else
                parentNode.Nodes.Add(node)
            End If
            RefreshNode(node)
            Return node
        End Function

        Public Sub ClearNodes()
            Nodes.Clear()
        End Sub

        ''' <summary>All nodes, each parent before its children.</summary>
        Public Function GetNodeList() As List(Of TreeListNode)
            Dim result As New List(Of TreeListNode)
            AddNodes(Nodes, result)
            Return result
        End Function

        Private Shared Sub AddNodes(nodes As TreeNodeCollection, result As List(Of TreeListNode))
            For Each node As TreeNode In nodes
                Dim listNode = TryCast(node, TreeListNode)
                If listNode IsNot Nothing Then result.Add(listNode)
                AddNodes(node.Nodes, result)
            Next
        End Sub

        ''' <summary>The data objects the nodes keep, in node order, each once.</summary>
        Public Function GetDataRecordsByNode() As List(Of Object)
            Return GetNodeList().Where(Function(n) n.DataRecord IsNot Nothing).Select(Function(n) n.DataRecord).Distinct().ToList()
        End Function

        Public Function GetDataRecordByNode(node As TreeListNode) As Object
            If node Is Nothing Then Return Nothing
            Return node.DataRecord
        End Function

        ''' <summary>Number of nodes shown: those whose parents are all expanded.</summary>
        Public Shadows ReadOnly Property VisibleCount As Integer
            Get
                Return CountShown(Nodes)
            End Get
        End Property

        Private Shared Function CountShown(nodes As TreeNodeCollection) As Integer
            Dim count = 0
            For Each node As TreeNode In nodes
                count += 1
                If node.IsExpanded Then count += CountShown(node.Nodes)
            Next
            Return count
        End Function

        ''' <summary>The first node whose value in the field equals the value, or Nothing.</summary>
        Public Function FindNodeByFieldValue(fieldName As String, value As Object) As TreeListNode
            For Each node In GetNodeList()
                If ValuesMatch(node.GetValue(fieldName), value) Then Return node
            Next
            Return Nothing
        End Function

        Private Shared Function ValuesMatch(a As Object, b As Object) As Boolean
            If Object.Equals(a, b) Then Return True
            If a Is Nothing OrElse b Is Nothing Then Return False
            Return String.Equals(a.ToString(), b.ToString(), StringComparison.Ordinal)
        End Function

        ''' <summary>All nodes the condition holds for.</summary>
        Public Function FindNodes(match As Predicate(Of TreeListNode)) As TreeListNode()
            Return GetNodeList().Where(Function(n) match(n)).ToArray()
        End Function

        ''' <summary>Sets a node's value in a column given by index, field name or column.</summary>
        Public Sub SetNodeCellData(node As TreeListNode, column As Object, value As Object)
            If node Is Nothing Then Throw New ArgumentNullException(NameOf(node))
            node.SetValue(column, value)
        End Sub

        ''' <summary>Ends the editing of a node's text, keeping what was typed.</summary>
        Public Sub CloseEditor()
            If SelectedNode IsNot Nothing AndAlso SelectedNode.IsEditing Then SelectedNode.EndEdit(False)
        End Sub

        ''' <summary>Shows the node's values as its text and applies the cell styles handlers give.</summary>
        Friend Sub RefreshNode(node As TreeListNode)
            node.Text = node.DisplayText(_columns)
            Dim backColor = Color.Empty, foreColor = Color.Empty
            Dim font As Font = Nothing
            Dim cellColumns As IEnumerable(Of TreeListColumn) = If(_columns.Count = 0, New TreeListColumn() {Nothing}, _columns.ToArray())
            For Each column In cellColumns
                Dim args As New GetCustomNodeCellStyleEventArgs(node, column, New AppearanceObject())
                RaiseEvent NodeCellStyle(Me, args)
                If args.Appearance.Options.UseBackColor Then backColor = args.Appearance.BackColor
                If args.Appearance.Options.UseForeColor Then foreColor = args.Appearance.ForeColor
                If args.Appearance.Options.UseFont Then font = args.Appearance.Font
            Next
            node.BackColor = backColor
            node.ForeColor = foreColor
            node.NodeFont = font
        End Sub

        Private Sub RefreshAllNodes()
            BeginUpdate()
            For Each node In GetNodeList()
                RefreshNode(node)
            Next
            EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
