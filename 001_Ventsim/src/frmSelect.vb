' Keeps a tree of check boxes that chooses which values, air types and levels the scene shows, and
' keeps its check states in ArrTreeViewData. Load builds the groups in enum t order and fills the
' level entries from MapWin.ModelFile. It then sets the name strings in setNames and reads saved
' states in LoadTreeData, with the AfterCheck handler detached. After that, each check goes
' through TreeView_AfterCheck, which spreads it to related nodes, calls SaveTreeData and redraws
' the scene. updateGraphics turns the checked combinations into the public string arrays, using
' the names setNames stored.
Imports System.Drawing

Public Class frmSelect
    ''' <summary>
    ''' updateGraphics and copyPasteToArray fill the arrays, and setNames fills the strings.
    ''' </summary>
    Public graphicString() As String, textString() As String, viewString() As String, copyString() As String, _
           levelString As String, primaryString As String, secondaryString As String, colourString As String
    ''' <summary>
    ''' Member values are also the positions of the group nodes under the root and the indexes into
    ''' ArrTreeViewData, so reordering the members changes both.
    ''' </summary>
    Public Enum t
        ROOT = 0
        Values = 1
        Node = 2
        Airway = 3
        Free = 4
    End Enum
    Public Enum v
        ROOT = 0
        Plan = 1
        Iso = 2
        SectionEW = 3
        SectionNS = 4
    End Enum
    Public Enum cp
        ROOT = 0
        Size = 1
        FrictionFactor = 2
        Resistance = 3
        ShockFactor = 4
        Length = 5
        PrimaryLayer = 6
        SecondaryLayer = 7
        AirType = 8
        Datadisplay = 9
        HeatType = 10
        RockProperties = 11
        TextAirway = 12
        TextNodeEntry = 13
        TextNodeExit = 14
        TunnelType = 15
    End Enum
    ''' <summary>
    ''' Load adds nodes for ROOT, airType and level only, in that order, so those values are child
    ''' positions. airType and level also serve as block multipliers in the saved layout.
    ''' </summary>
    Public Enum c
        ROOT = 0
        airType = 1
        level = 2
        number = 3
        quantity = 4
        velocity = 5
        pressureLoss = 6
        Cost = 7
        resistance = 8
        resistanceType = 9
        shockvalue = 10
        shocktype = 11
        friction = 12
        frictionType = 13
        contaminantValue = 14
        contaminantTime = 15
    End Enum
    Public Enum g
        ROOT = 0
        Solids = 1
        Wireframe = 2
        Nodes = 3
        Icons = 4
        Grid = 5
        Arrows = 6
        References = 7

    End Enum
    ''' <summary>
    ''' Set to the node that raised AfterCheck, before any spreading to other nodes begins.
    ''' </summary>
    Public previousNode As TreeNode
    ''' <summary>
    ''' Read by updateGraphics, where it controls whether copyString is filled, and by setNames,
    ''' where it selects colourString.
    ''' </summary>
    Public showCopyPaste As Boolean
    Public treeCollapseStatus() As Boolean
    ''' <summary>
    ''' Builds the tree the window addresses: under the root, a group for each member of enum t in
    ''' its order; under Node and Airway, a group for each member of enum c up to level. The
    ''' model's levels are the level group's children (the model holds no air types here). Then
    ''' the names and the saved check states are read into it.
    ''' </summary>
    Private Sub frmSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim root As TreeNode = TreeView.Nodes.Add(Me.Text)
        For Each group As String In [Enum].GetNames(GetType(t))
            ' Each group gets its name as both key and text. Adding them in enum order makes
            ' root.Nodes(t.Node) and the like address the right group.
            root.Nodes.Add(group, group)
        Next
        ' Node and Airway get identical subtrees, so each group's level list holds one entry per
        ' model level.
        For Each n As TreeNode In {root.Nodes(t.Node), root.Nodes(t.Airway)}
            For Each group As c In {c.ROOT, c.airType, c.level}
                n.Nodes.Add(group.ToString, group.ToString)
            Next
            For i As Integer = 0 To MapWin.ModelFile.Levels.Length - 1
                n.Nodes(c.level).Nodes.Add(New TreeNodeEx(MapWin.ModelFile.Levels(i).name, MapWin.ModelFile.Levels(i).name, i + 1))
            Next
        Next
        ' Both calls read the finished tree, so they must follow its construction.
        setNames()
        LoadTreeData()
    End Sub
    ''' <summary>
    ''' Copies saved check states into the tree; each group's own state is read from Values(0),
    ''' where SaveTreeData writes it. For Node and Airway, a child with UIndex k under
    ''' airType is stored at airType * maxLevels + k, and under level at level * maxLevels + k. For
    ''' example, with maxLevels = 10, level child 3 maps to 2 * 10 + 3 = 23. UIndex must stay below
    ''' maxLevels or the blocks overlap.
    ''' </summary>
    Public Sub LoadTreeData()
        Dim i As Integer = 0
        ' Each check set here would otherwise save the half-loaded tree over the states still to
        ' be read.
        RemoveHandler TreeView.AfterCheck, AddressOf TreeView_AfterCheck
        ' Each root child is matched by its position, so a group out of enum order would load
        ' another group's states.
        For Each n As TreeNode In TreeView.Nodes(0).Nodes
            If n.Index = t.Values Then
                n.Checked = ArrTreeViewData(t.Values).Values(0)
                For Each j As TreeNodeEx In n.Nodes
                    j.Checked = ArrTreeViewData(t.Values).Values(j.UIndex)
                Next
            ElseIf n.Index = t.Node Then
                n.Checked = ArrTreeViewData(t.Node).Values(0)
                For Each j As TreeNodeEx In n.Nodes(c.airType).Nodes
                    j.Checked = ArrTreeViewData(t.Node).Values(c.airType * maxLevels + j.UIndex)
                Next
                For Each j As TreeNodeEx In n.Nodes(c.level).Nodes
                    j.Checked = ArrTreeViewData(t.Node).Values(c.level * maxLevels + j.UIndex)
                Next
            ElseIf n.Index = t.Airway Then
                n.Checked = ArrTreeViewData(t.Airway).Values(0)
                For Each j As TreeNodeEx In n.Nodes(c.airType).Nodes
                    j.Checked = ArrTreeViewData(t.Airway).Values(c.airType * maxLevels + j.UIndex)
                Next
                For Each j As TreeNodeEx In n.Nodes(c.level).Nodes
                    j.Checked = ArrTreeViewData(t.Airway).Values(c.level * maxLevels + j.UIndex)
                Next
            ElseIf n.Index = t.Free Then
                ' Free has no children here, so only its own flag is restored.
                n.Checked = ArrTreeViewData(t.Free).Values(0)
            End If
            i += 1
        Next
        AddHandler TreeView.AfterCheck, AddressOf TreeView_AfterCheck
    End Sub
    ''' <summary>
    ''' Mirrors LoadTreeData. A group's own state goes to Values(0), a Values child to
    ''' Values(UIndex), and Node or Airway children to blocks of maxLevels. For example, with
    ''' maxLevels = 10 an airType child with UIndex 4 lands at 1 * 10 + 4 = 14. The root's own check
    ''' box is not stored.
    ''' </summary>
    Public Sub SaveTreeData()
        Dim n0 As TreeNode = TreeView.Nodes(0)
        For i As Integer = 0 To n0.Nodes.Count - 1 Step 1
            Dim x As TreeNode = n0.Nodes(i)
            ' x is the i-th child, so y equals i.
            Dim y As Integer = x.Index
            If y = t.Values Then
                ArrTreeViewData(t.Values).Values(0) = n0.Nodes(t.Values).Checked
                For Each k As TreeNodeEx In x.Nodes
                    ArrTreeViewData(t.Values).Values(k.UIndex) = k.Checked
                Next
            ElseIf y = t.Node Then
                ArrTreeViewData(t.Node).Values(0) = n0.Nodes(t.Node).Checked
                For Each k As TreeNodeEx In x.Nodes(c.airType).Nodes
                    ArrTreeViewData(t.Node).Values(c.airType * maxLevels + k.UIndex) = k.Checked
                Next
                For Each k As TreeNodeEx In x.Nodes(c.level).Nodes
                    ArrTreeViewData(t.Node).Values(c.level * maxLevels + k.UIndex) = k.Checked
                Next
            ElseIf y = t.Airway Then
                ArrTreeViewData(t.Airway).Values(0) = n0.Nodes(t.Airway).Checked
                For Each k As TreeNodeEx In x.Nodes(c.airType).Nodes
                    ArrTreeViewData(t.Airway).Values(c.airType * maxLevels + k.UIndex) = k.Checked
                Next
                For Each k As TreeNodeEx In x.Nodes(c.level).Nodes
                    ArrTreeViewData(t.Airway).Values(c.level * maxLevels + k.UIndex) = k.Checked
                Next
            ElseIf y = t.Free Then
                ArrTreeViewData(t.Free).Values(0) = n0.Nodes(t.Free).Checked
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Rebuilds the four public arrays from the tree. Otherwise each checked level of the Node
    ''' group pairs with each checked air type: every pair adds one graphicString entry, plus one
    ''' textString entry per checked value. For example, 2 levels, 3 air types and 1 value give 6
    ''' entries in each array.
    ''' </summary>
    Public Sub updateGraphics()
        Dim init As Boolean, numchanged As Integer, r As Integer
        With TreeView
            If TreeView Is Nothing Then Exit Sub
            ' ReDim to -1 leaves a zero-length array, so UBound returns -1 below and appends start
            ' at slot 0.
            ReDim graphicString(-1)
            ReDim textString(-1)
            ReDim viewString(-1)
            ReDim copyString(-1)
            If TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Free).Checked = True Then
                ' With Free checked, graphicString gets one slot holding Nothing and the other
                ' three arrays stay empty.
                ReDim Preserve graphicString(0)
            Else
                For Each level As TreeNodeEx In TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).Nodes(c.level).Nodes
                    If level.Checked Then
                        For Each airtype As TreeNodeEx In TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).Nodes(c.airType).Nodes
                            If airtype.Checked Then
                                For Each value As TreeNodeEx In TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Nodes
                                    If value.Checked Then
                                        ReDim Preserve textString(r)
                                        ' Text entries join the value, air type and level names
                                        ' with c1, value first.
                                        textString(r) = value.Name & c1 & airtype.Name & c1 & level.Name
                                        r += 1
                                    End If
                                Next
                                ReDim Preserve graphicString(numchanged)
                                ' This key starts with levelString where the text entries start
                                ' with the value name.
                                graphicString(numchanged) = GraphicItem(levelString & c1 & airtype.Name & c1 & level.Name)
                                numchanged += 1
                            End If
                        Next
                    End If
                Next
                For Each value As TreeNodeEx In TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Nodes
                    If value.Checked Then
                        ' value.Parent is the Values group for every child looped here, so
                        ' viewString receives at most one entry.
                        If Not IsStringInArray(value.Parent.Name, viewString) Then
                            ' numchanged now holds viewString's new length rather than the
                            ' graphicString count. On an empty array UBound is -1, so the first
                            ' append gives length 1 and fills slot 0.
                            numchanged = UBound(viewString) + 2
                            ReDim Preserve viewString(numchanged - 1)
                            viewString(numchanged - 1) = value.Parent.Name
                        End If
                    End If
                Next
                ' copyString is emptied again and gets the checked value names only when
                ' showCopyPaste is set.
                ReDim Preserve copyString(-1)
                If showCopyPaste Then
                    For Each value As TreeNodeEx In TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Nodes
                        If value.Checked Then
                            numchanged = UBound(copyString) + 2
                            ReDim Preserve copyString(numchanged - 1)
                            copyString(numchanged - 1) = value.Name
                        End If
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Copies textString into copyString, growing it by one slot per element. updateGraphics must
    ''' have run first, because until then textString is Nothing and a For Each over Nothing throws.
    ''' </summary>
    Public Sub copyPasteToArray()
        ReDim copyString(-1)
        Dim ii As Integer
        For Each a In textString
            ii += 1
            ReDim Preserve copyString(ii - 1)
            copyString(ii - 1) = a
        Next
    End Sub
    ''' <summary>
    ''' Disabling the tree makes WinForms move focus off it, and re-enabling restores input without
    ''' giving focus back.
    ''' </summary>
    Public Sub removeFocus()
        TreeView.Enabled = False
        TreeView.Enabled = True
    End Sub
    Private Sub OnTreeViewNodeEvent(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub
    Private Sub TreeView_AfterCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterCheck
        previousNode = e.Node
        With TreeView
            Dim n As TreeNode = Nothing
            If Not previousNode Is Nothing Then
                If Not previousNode.Parent Is Nothing Then
                    ' A group directly under the root. Only Free acts here, setting the whole Node
                    ' group from the root's GetAllCheckStatus: 2 checks it all, 0 unchecks it, and
                    ' other results leave it.
                    If previousNode.Parent.Parent Is Nothing Then
                        Select Case previousNode.Index
                            Case t.Free
                                TreeViewData = TreeViewDataM
                                Dim tt As Integer = previousNode.Parent.GetAllCheckStatus
                                SuspendDrawing(TreeView)
                                If tt = 2 Then
                                    TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).CheckAll()
                                ElseIf tt = 0 Then
                                    TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).UncheckAll()
                                End If
                                ResumeDrawing(TreeView, True)
                        End Select
                    Else


                        ' For deeper nodes the case follows the parent's position among its
                        ' siblings. A level entry's parent is the level group at position 2, so it
                        ' takes Case t.Node. An air type entry's parent sits at position 1, so it
                        ' takes Case t.Values.
                        Dim tParent As TreeNode = previousNode.Parent
                        Select Case tParent.Index
                            Case t.Values
                                ' Looks for a twin node whose key joins levelString, primaryString
                                ' and the trimmed text with c1.
                                n = TreeView.FindNode(levelString & c1 & primaryString & c1 & (previousNode.Text).Trim)
                                TreeViewData = TreeViewDataM
                            Case t.Node
                                n = TreeView.FindNode(previousNode.Name)
                                TreeView.FindNode(levelString & c1 & primaryString & c1 & (previousNode.Parent.Parent.Text & c1 & previousNode.Name).Trim)
                            Case t.Airway
                                TreeView.FindNode(levelString & c1 & (previousNode.Parent.Parent.Text & c1 & previousNode.Name).Trim)
                                TreeViewData = TreeViewDataM
                        End Select
                        ' Assigning n.Checked raises AfterCheck again for n. Comparing first
                        ' leaves a node that already agrees alone, which ends the chain, including
                        ' when FindNode returns the node itself.
                        If Not n Is Nothing Then
                            If n.Checked <> previousNode.Checked Then
                                n.Checked = previousNode.Checked
                            End If
                        End If
                    End If
                    ' Each check below the root, including each one set by the code above, saves
                    ' all states before the redraw.
                    SaveTreeData()
                    _scene.drawView()
                Else


                    ' root has changed select all / none
                    Select Case previousNode.Index
                        Case t.ROOT
                            SuspendDrawing(Me.TreeView)
                            ' Every child of every group follows the root, and each changed child
                            ' re-enters this handler with its own save and redraw. The Values
                            ' group's own box is left as it was, though its children follow the
                            ' root.
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes
                                For Each ty As TreeNode In tn.Nodes
                                    ty.SelectedImageIndex = ty.ImageIndex
                                    ty.Checked = previousNode.Checked
                                Next
                                If tn.Index <> t.Values Then
                                    tn.Checked = previousNode.Checked
                                End If
                            Next
                            ResumeDrawing(Me.TreeView, False)
                            ArrTreeViewData = TreeViewDataM
                        Case t.Node
                            ' The Node group's state is copied to its air type and level entries;
                            ' the Airway case below does the same for its own group.
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Node).Nodes(c.airType).Nodes
                                tn.Checked = TreeView.Nodes(0).Nodes(t.Node).Checked
                            Next
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Node).Nodes(c.level).Nodes
                                tn.Checked = TreeView.Nodes(0).Nodes(t.Node).Checked
                            Next
                            ArrTreeViewData = TreeViewDataM
                        Case t.Airway
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Airway).Nodes(c.airType).Nodes
                                tn.Checked = TreeView.Nodes(0).Nodes(t.Airway).Checked
                            Next
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Airway).Nodes(c.level).Nodes
                                tn.Checked = TreeView.Nodes(0).Nodes(t.Airway).Checked
                            Next
                            ArrTreeViewData = TreeViewDataM
                        Case t.Free
                            SuspendDrawing(TreeView)
                            ' Each level and air type entry of the Node group gets CheckAll,
                            ' whatever the new state of the Free box.
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Node).Nodes(c.level).Nodes
                                tn.CheckAll()
                            Next
                            For Each tn As TreeNode In TreeView.Nodes(0).Nodes(t.Node).Nodes(c.airType).Nodes
                                tn.CheckAll()
                            Next
                            ResumeDrawing(TreeView, False)
                            ArrTreeViewData = TreeViewDataM
                    End Select
                    SaveTreeData()
                    _scene.drawView()
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Toggles the whole tree: a GetAllCheckStatus of 2 leads to UncheckAll, any other to CheckAll.
    ''' One redraw follows, besides any that AfterCheck causes.
    ''' </summary>
    Private Sub ShowAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllToolStripMenuItem.Click
        Dim activeTreeView As TreeView = Me.TreeView
        Dim i As Integer = activeTreeView.Nodes(0).GetAllCheckStatus
        Select Case i
            Case 2
                activeTreeView.Nodes(0).UncheckAll()
            Case Else
                activeTreeView.Nodes(0).CheckAll()
        End Select
        _scene.drawView()
    End Sub
    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        resetView()
    End Sub
    Private Sub OnTreeNodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs)
    End Sub
    ''' <summary>
    ''' Reads group names from the built tree, so frmSelect_Load must have built it first. IIf
    ''' evaluates both arguments, so the Values lookup runs even when showCopyPaste is off. In that
    ''' case colourString is "c" and secondaryString becomes strTreeMissing; otherwise both hold the
    ''' Values group's name.
    ''' </summary>
    Public Sub setNames()
        Me.levelString = TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).Nodes(c.level).Name
        Me.colourString = IIf(showCopyPaste, TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Name, "c")
        Me.primaryString = TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Node).Nodes(c.airType).Name
        Me.secondaryString = IIf(Me.colourString = "c", strTreeMissing, Me.colourString)
    End Sub
    Private Sub OnTreeViewKey(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub OnNamesChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        setNames()
    End Sub
    ''' <summary>
    ''' Collapsing first, then expanding Values, leaves only that group open; quickUpdate below does
    ''' the same and also redraws.
    ''' </summary>
    Private Sub CollapseToValues(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TreeView.CollapseAll()
        TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Expand()
    End Sub

    Public Sub quickUpdate()
        TreeView.CollapseAll()
        TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Expand()
        _scene.drawView()
    End Sub
    Private Sub CheckValues(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When this changes the box, AfterCheck runs the group branch, which saves the states and
        ' redraws the scene.
        TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Checked = True
    End Sub
    Private Sub ExpandValues(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TreeView.FindNodeByIndex(TreeView.Nodes(0), t.Values).Expand()
    End Sub
End Class
